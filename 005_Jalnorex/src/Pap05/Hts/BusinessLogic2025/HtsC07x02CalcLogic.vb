' Fills the M_HtsC07x02 main row and its detail tables with the prefectural (Jodan) and municipal
' (Gedan) amounts for crediting foreign corporate tax, working only inside the DataSet it is given
' and returning it. Calc first derives the limit and excess figures from the M_HtsC07x02x01 row
' and forms two pools, othetsu_ue and othetsu_shita, from the current-period amount plus the
' carried balance. It then writes employee counts into the split detail tables. Each pool is
' shared out by employee count to rows whose municipality code does not start with '131', and the
' rest goes to a special portion capped by a rate times TokyoSpecialKazeiGaku. Finally a capped
' budget is used up row by row against the carried balances in M_HtsC07x02Meisai, which gives the
' current deductions and next-period carry-forwards. CalcBeppyo runs four other logic classes
' before Calc; CalcControl runs Calc alone.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Math
Imports Jalnorex.Pap05.Framework.BusinessLogic

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    '''  HtsC07x02CalcLogicの実装です。
    ''' </summary>
    <ClassVersionAttribute("11.4.11")> _
    Public Class HtsC07x02CalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 全テーブル情報に対する処理を行う。
        ''' </summary>
        Public Function CalcControl(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Runs Calc on the DataSet exactly as given; CalcBeppyo is the entry point that first
            ' runs the four other logic classes.
            Return Me.Calc(userContext, ds)

        End Function


        ''' <summary>
        ''' 帳票出力時の計算処理
        ''' </summary>
        Public Function CalcBeppyo(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' The order is fixed: each logic's returned DataSet is handed to the next, and Calc
            ' runs last, so Calc reads whatever the earlier steps left in the tables.
            Dim b06x03_logic As New HtsB06x03CalcLogic
            ds = b06x03_logic.Calc(userContext, ds)

            Dim sho_logic As New HtsC07x02x02CalcLogic
            ds = sho_logic.Calc(userContext, ds)

            Dim c20x04x02_logic As New HtsC20x04x02CalcLogic
            ds = c20x04x02_logic.Calc(userContext, ds)

            Dim otsu_logic As New HtsC07x02x01CalcLogic
            ds = otsu_logic.Calc(userContext, ds)

            ds = Me.Calc(userContext, ds)

            Return ds

        End Function


        ''' <summary>
        ''' 論理計算を行う
        ''' </summary>
        Public Function Calc(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Calc expects M_HtsC07x02, M_HtsC07x02x01, M_HtsChihoBasicInfo and M_HtsBasicInfo to
            ' hold at least one row each, because Rows(0) throws on an empty collection; rows and
            ' rows2 are scratch arrays reused by every lookup below.
            Dim rows() As DataRow
            Dim rows2() As DataRow

            'メインテーブル（M_7x02）取得
            Dim m7x02dr As DataRow = ds.Tables("M_HtsC07x02").Rows(0)
            'メインテーブル（M_7x02x01）取得
            Dim m7x02x01dr As DataRow = ds.Tables("M_HtsC07x02x01").Rows(0)
            '東京都データの取得
            Dim r06Tokyo() As DataRow = ds.Tables("M_HtsC06").Select("TodofukenCode = '13'")
            ' Filters M_HtsC06 on InyoShurui '0' rather than on prefecture code; only its first
            ' row is read, in the TokiHojinzeiWarigakuJodan fallback near the end.
            Dim r2101Tokyo() As DataRow = ds.Tables("M_HtsC06").Select("InyoShurui = '0'")
            ' Only the first row is read, in the TokiHojinzeiWarigakuGedan fallback, which yields
            ' 0 when that row's municipality code starts with '131'.
            Dim r2004Tokyo() As DataRow = ds.Tables("M_HtsC20Meisai").Select("InyoShurui = '0'")
            ' Read instead of r06Tokyo whenever JigyoYoshikiKbn is not '0', as the
            ' TokyoSpecialKazeiGaku base for the special corporate-tax amounts.
            Dim r2101Sono2Tokyo() As DataRow = ds.Tables("M_HtsC06Sono2").Select("TodofukenCode = '13'")
            Dim r2101Sono2() As DataRow = ds.Tables("M_HtsC06Sono2").Select("InyoShurui = '0'")
            ' Counts JimushoID values whose ShichosonCode begins with '131'; a count of 0 zeroes
            ' the special counts and the special KojoSubeki amounts on the main row.
            Dim JigyoshoCount As Integer = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '131%'"))

            '【テーブル情報】道府県費分分割取得
            Dim strDofukenBunkatsu As String = NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TodofukenBunkatukbn"))
            ' These two flags gate most of what follows: with boolDofukenBunkatsu False,
            ' prefectural counts and shares are not recomputed and the main row's special figures
            ' are zeroed; with boolShichosonBunkatsu False, municipal counts and per-row municipal
            ' shares are not recomputed.
            Dim boolDofukenBunkatsu As Boolean = True
            '道府県費分分割区分が「0：分割なし」または「4：東京都」の場合、False
            If strDofukenBunkatsu.Equals("0") OrElse strDofukenBunkatsu.Equals("4") Then
                boolDofukenBunkatsu = False
            End If
            '【テーブル情報】市町村民税分分割
            Dim strShichosonBunkatsu As String = NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShichosonBunkatukbn"))
            Dim boolShichosonBunkatsu As Boolean = True
            '市町村民税分分割区分が「0：分割なし」または「2：東京23区」の場合、False
            If strShichosonBunkatsu.Equals("0") OrElse strShichosonBunkatsu.Equals("2") Then
                boolShichosonBunkatsu = False
            End If

            ' Same count as JigyoshoCount but leaving out rows whose Shurui matches '3'; a result
            ' of 0 zeroes the special figures exactly as JigyoshoCount = 0 does.
            Dim specialvalueJigyoshoCount As Integer = NInt(ds.Tables("M_HtsJigyoshoInfo").Compute("COUNT(JimushoID)", "ShichosonCode LIKE '131%' AND Shurui NOT LIKE '3'"))
            Dim boolSpecialJigyosho As Boolean = True
            If specialvalueJigyoshoCount = 0 Then
                boolSpecialJigyosho = False
            End If

            Dim specialTokyoZeiritsu() As Decimal

            Dim zre As New HtsZeiritsuInyo
            ' The returned array needs at least two elements before any special branch runs:
            ' element 0 is used for the prefectural special cap and element 1 for the municipal
            ' one, each divided by 100 as a percentage.
            specialTokyoZeiritsu = zre.GetTokyoSpecialZeiritsuList(userContext, ds)
            zre = Nothing

            ' 控除対象計
            m7x02dr("KojoTaishoTokiKojoForeignZei") = m7x02x01dr("KojoForeignZeigaku")
            ' The eligible total is the current foreign tax plus TotalYoyugakuZenkikurikoshigaku,
            ' both copied from M_HtsC07x02x01.
            m7x02dr("KojoTaishoGendoChokaForeignZei") = m7x02x01dr("TotalYoyugakuZenkikurikoshigaku")
            m7x02dr("KojoTaishoKei") = NDec(m7x02dr("KojoTaishoTokiKojoForeignZei")) + NDec(m7x02dr("KojoTaishoGendoChokaForeignZei"))
            ' 当期国税控除限度額
            If NDec(m7x02x01dr("KojoForeignZeigaku")) <= NDec(m7x02x01dr("KojoGendogakuHojinzei")) Then
                m7x02dr("TokiKokuzeiKojoGendogaku") = m7x02x01dr("KojoGendogakuHojinzei")
            Else
                ' This branch is reached only when the foreign tax exceeds KojoGendogakuHojinzei.
                ' With limits 80 and 30 (sum 110), a tax of 100 is used as is, 150 is cut to 110,
                ' and a tax of 70 would have taken 80 in the branch above.
                Dim sumGendogaku As Decimal = NDec(m7x02x01dr("KojoGendogakuHojinzei")) + NDec(m7x02x01dr("KojoGendogakuChihoHojinzei"))
                If NDec(m7x02x01dr("KojoGendogakuHojinzei")) < NDec(m7x02x01dr("KojoForeignZeigaku")) AndAlso NDec(m7x02x01dr("KojoForeignZeigaku")) <= sumGendogaku Then
                    m7x02dr("TokiKokuzeiKojoGendogaku") = m7x02x01dr("KojoForeignZeigaku")
                Else
                    m7x02dr("TokiKokuzeiKojoGendogaku") = sumGendogaku
                End If
            End If
            'M_7x02行「20.当期超過額(上段)」
            m7x02dr("TokiChokaForeignZeiJodan") = NDec(m7x02dr("KojoTaishoKei")) - NDec(m7x02dr("TokiKokuzeiKojoGendogaku"))
            ' The excess is floored at 0: KojoTaishoKei 130 against a national limit of 150 gives
            ' -20, which becomes 0, while 130 against 100 stays 30.
            If NDec(m7x02dr("TokiChokaForeignZeiJodan")) < 0 Then
                m7x02dr("TokiChokaForeignZeiJodan") = 0D
            End If
            'M_7x02行「21.当期都道府県民税控除限度額」
            m7x02dr("TokiDofukenKojoGendogaku") = m7x02x01dr("KojoGendogakuDofukenZei")
            'M_7x02行「22.当期超過額(下段)」
            m7x02dr("TokiChokaForeignZeiGedan") = NDec(m7x02dr("KojoTaishoKei")) - (NDec(m7x02dr("TokiKokuzeiKojoGendogaku")) + NDec(m7x02dr("TokiDofukenKojoGendogaku")))
            ' The lower excess subtracts both the national limit and the prefectural limit, for
            ' example 130 - (100 + 20) = 10, and is floored at 0 like the upper one.
            If NDec(m7x02dr("TokiChokaForeignZeiGedan")) < 0 Then
                m7x02dr("TokiChokaForeignZeiGedan") = 0D
            End If
            'M_7x02行「23.当期市町村民税控除限度額」
            m7x02dr("TokiShichosonKojoGendogaku") = m7x02x01dr("KojoGendogakuShichosonZei")
            'M_7x02行「24.前３年内の事業年度において控除未済の控除余裕額(上段)」
            m7x02dr("TokiKojoYoyugakuJodan") = m7x02x01dr("Zen3nenKojoYoyuGakuDofukenZei")
            'M_7x02行「24.前３年内の事業年度において控除未済の控除余裕額(下段)」
            m7x02dr("TokiKojoYoyugakuGedan") = m7x02x01dr("Zen3nenKojoYoyuGakuShichosonZei")
            '当期計
            m7x02dr("TokiKeiJodan") = NDec(m7x02dr("TokiDofukenKojoGendogaku")) + NDec(m7x02dr("TokiKojoYoyugakuJodan"))
            ' Each current-period sum adds the current limit to the prior three years' unused
            ' margin; the current amounts below cap each excess at this sum, so an excess of 30
            ' with a sum of 25 gives 25.
            m7x02dr("TokiKeiGedan") = NDec(m7x02dr("TokiShichosonKojoGendogaku")) + NDec(m7x02dr("TokiKojoYoyugakuGedan"))

            'M_7x02行「29.当期分控除対象外国法人税の額(上段)」
            m7x02dr("TokibunKojoForeignZeiJodan") = System.Math.Min(NDec(m7x02dr("TokiChokaForeignZeiJodan")), NDec(m7x02dr("TokiKeiJodan")))
            'M_7x02行「29.当期分控除対象外国法人税の額(下段)」
            m7x02dr("TokibunKojoForeignZeiGedan") = System.Math.Min(NDec(m7x02dr("TokiChokaForeignZeiGedan")), NDec(m7x02dr("TokiKeiGedan")))
            ' The ToshoShinkokuZei columns mirror the capped current amounts unchanged.
            m7x02dr("ToshoShinkokuZeiJodan") = m7x02dr("TokibunKojoForeignZeiJodan")
            m7x02dr("ToshoShinkokuZeiGedan") = m7x02dr("TokibunKojoForeignZeiGedan")
            '控除未済残高
            m7x02dr("KojoMisaiForeignZeiKeiJodan") = NDec(ds.Tables("M_HtsC07x02Meisai").Compute("SUM(DofukenKojoMisaiGaikokuzei)", String.Empty))
            ' Both balances sum every M_HtsC07x02Meisai row and are then copied to the
            ' KojoMisaiForeignZei columns that form the pools.
            m7x02dr("KojoMisaiForeignZeiKeiGedan") = NDec(ds.Tables("M_HtsC07x02Meisai").Compute("SUM(ShichosonKojoMisaiGaikokuzei)", String.Empty))
            '前期繰越額
            m7x02dr("KojoMisaiForeignZeiJodan") = m7x02dr("KojoMisaiForeignZeiKeiJodan")
            m7x02dr("KojoMisaiForeignZeiGedan") = m7x02dr("KojoMisaiForeignZeiKeiGedan")

            ' These two pools drive all the sharing out below. Each is the capped current amount
            ' plus the carried balance, for example 40 + 60 = 100, and neither is reassigned
            ' afterwards.
            Dim othetsu_ue As Decimal = NDec(m7x02dr("TokibunKojoForeignZeiJodan")) + NDec(m7x02dr("KojoMisaiForeignZeiJodan"))
            Dim othetsu_shita As Decimal = NDec(m7x02dr("TokibunKojoForeignZeiGedan")) + NDec(m7x02dr("KojoMisaiForeignZeiGedan"))

            '========================
            ' 従業者数の設定
            '========================
            Dim strTodofukenCode As String = String.Empty
            For Each row As DataRow In ds.Tables("M_HtsC07x02Sono2Meisai").Rows
                '「8.都道府県事業所数」
                If Not strTodofukenCode.Equals(row("TodofukenCode")) Then
                    If boolDofukenBunkatsu Then
                        ' Rows whose municipality code starts with '131' keep whatever prefectural
                        ' count they already hold.
                        If Not NStr(row("ShikuchosonCode")).StartsWith("131") Then
                            ' For prefecture code '13' the count is matched by municipality code,
                            ' and for any other prefecture by prefecture code. Only the first
                            ' matching M_HtsC07x02x02Meisai row is used, and no match gives 0.
                            If "13".Equals(NStr(row("TodofukenCode"))) Then
                                rows = ds.Tables("M_HtsC07x02x02Meisai").Select(String.Format("ShikuchosonCode = '{0}'", NStr(row("ShikuchosonCode"))))
                            Else
                                rows = ds.Tables("M_HtsC07x02x02Meisai").Select(String.Format("TodofukenCode = '{0}'", NStr(row("TodofukenCode"))))
                            End If

                            If 0 < rows.Length Then
                                ' SeireiDofukenTekiyoUmu chooses HoseigoJugyoshaSu over
                                ' JugyoshaSu; the same switch, with SeireiShichosonTekiyoUmu for
                                ' municipal figures, recurs in every count lookup below.
                                If NBool(m7x02dr("SeireiDofukenTekiyoUmu")) Then
                                    row("TodofukenJugyoshaSu") = rows(0)("HoseigoJugyoshaSu")
                                Else
                                    row("TodofukenJugyoshaSu") = rows(0)("JugyoshaSu")
                                End If
                            Else
                                row("TodofukenJugyoshaSu") = 0D
                            End If
                        End If
                    End If
                End If

                '市町村が東京23区の場合は、計算をスキップする
                If boolShichosonBunkatsu Then
                    ' Unlike the prefectural count, the municipal count is set on every row, not
                    ' just the first of a run, from the first M_HtsC20x04x02Meisai row with the
                    ' same municipality code.
                    If Not NStr(row("ShikuchosonCode")).StartsWith("131") Then
                        rows = ds.Tables("M_HtsC20x04x02Meisai").Select(String.Format("ShikuchosonCode = '{0}'", NStr(row("ShikuchosonCode"))))

                        If 0 < rows.Length Then
                            If NBool(m7x02dr("SeireiShichosonTekiyoUmu")) Then
                                row("ShichosonJugyoshaSu") = rows(0)("HoseigoJugyoshaSu")
                            Else
                                row("ShichosonJugyoshaSu") = rows(0)("JugyoshaSu")
                            End If
                        Else
                            row("ShichosonJugyoshaSu") = 0D
                        End If
                    End If
                End If

                ' Storing the code after both parts lets the next row tell whether it starts a new
                ' prefecture run.
                strTodofukenCode = NStr(row("TodofukenCode"))

            Next

            ' Sono1 rows are matched purely by prefecture code on every row, with no run check;
            ' their JugyoshaSu later feeds their own prefectural share.
            For Each row As DataRow In ds.Tables("M_HtsC07x02Sono1Meisai").Rows
                If boolDofukenBunkatsu AndAlso Not NStr(row("ShikuchosonCode")).StartsWith("131") Then
                    rows = ds.Tables("M_HtsC07x02x02Meisai").Select(String.Format("TodofukenCode = '{0}'", NStr(row("TodofukenCode"))))
                    If 0 < rows.Length Then
                        If NBool(m7x02dr("SeireiDofukenTekiyoUmu")) Then
                            row("JugyoshaSu") = rows(0)("HoseigoJugyoshaSu")
                        Else
                            row("JugyoshaSu") = rows(0)("JugyoshaSu")
                        End If
                    Else
                        row("JugyoshaSu") = 0D
                    End If
                End If
            Next

            ' Every M_HtsC20x04Meisai row gets its municipal count here when the municipal split
            ' is on, including rows whose code starts with '131'.
            For Each row As DataRow In ds.Tables("M_HtsC20x04Meisai").Rows
                If boolShichosonBunkatsu Then
                    rows = ds.Tables("M_HtsC20x04x02Meisai").Select(String.Format("ShikuchosonCode = '{0}'", NStr(row("ShikuchosonCode"))))
                    If 0 < rows.Length Then
                        If NBool(m7x02dr("SeireiShichosonTekiyoUmu")) Then
                            row("JugyoshaSu") = rows(0)("HoseigoJugyoshaSu")
                        Else
                            row("JugyoshaSu") = rows(0)("JugyoshaSu")
                        End If
                    Else
                        row("JugyoshaSu") = 0D
                    End If
                End If
            Next

            '特例対象（東京23区）の従業者数
            If Not boolDofukenBunkatsu OrElse JigyoshoCount = 0 OrElse Not boolSpecialJigyosho Then
                ' With the prefecture split off or no qualifying office counted, both special
                ' counts are 0, so the totals below cover only the non-special rows.
                m7x02dr("SpecialTodofukenJugyoshaSu") = 0D
                m7x02dr("SpecialShichosonJugyoshaSu") = 0D
            Else
                ' Each special count comes from the first detail row whose municipality code
                ' starts with '131'; any further such rows are not added.
                rows = ds.Tables("M_HtsC07x02x02Meisai").Select("ShikuchosonCode LIKE '131%'")
                If 0 < rows.Length Then
                    If NBool(m7x02dr("SeireiDofukenTekiyoUmu")) Then
                        m7x02dr("SpecialTodofukenJugyoshaSu") = rows(0)("HoseigoJugyoshaSu")
                    Else
                        m7x02dr("SpecialTodofukenJugyoshaSu") = rows(0)("JugyoshaSu")
                    End If
                Else
                    m7x02dr("SpecialTodofukenJugyoshaSu") = 0D
                End If
                rows = ds.Tables("M_HtsC20x04x02Meisai").Select("ShikuchosonCode LIKE '131%'")
                If 0 < rows.Length Then
                    If NBool(m7x02dr("SeireiShichosonTekiyoUmu")) Then
                        m7x02dr("SpecialShichosonJugyoshaSu") = rows(0)("HoseigoJugyoshaSu")
                    Else
                        m7x02dr("SpecialShichosonJugyoshaSu") = rows(0)("JugyoshaSu")
                    End If
                Else
                    m7x02dr("SpecialShichosonJugyoshaSu") = 0D
                End If
            End If

            '従業者数合計
            m7x02dr("TotalTodofukenJugyoshaSu") = NDec(ds.Tables("M_HtsC07x02Sono2Meisai").Compute("SUM(TodofukenJugyoshaSu)", String.Empty)) + NDec(m7x02dr("SpecialTodofukenJugyoshaSu"))
            ' Each total is the Sono2 sum plus the special count. These totals are the divisors of
            ' every share below, and a total of 0 makes each share 0 instead of dividing.
            m7x02dr("TotalShichosonJugyoshaSu") = NDec(ds.Tables("M_HtsC07x02Sono2Meisai").Compute("SUM(ShichosonJugyoshaSu)", String.Empty)) + NDec(m7x02dr("SpecialShichosonJugyoshaSu"))

            '========================
            ' 特例対象外分の計算
            '========================
            strTodofukenCode = String.Empty
            For Each row As DataRow In ds.Tables("M_HtsC07x02Sono2Meisai").Rows
                If Not strTodofukenCode.Equals(row("TodofukenCode")) Then
                    If boolDofukenBunkatsu AndAlso Not NStr(row("ShikuchosonCode")).StartsWith("131") Then
                        If NDec(m7x02dr("TotalTodofukenJugyoshaSu")) = 0 Then
                            row("TodofukenKojoSubekiForeignZei") = 0D
                        Else
                            ' The pool is divided by the total count, multiplied by the row's
                            ' count and passed to RoundDown with 0 digits: a pool of 1000, a total
                            ' of 40 and a row count of 10 give 250. Whatever these rows do not
                            ' receive later becomes the special portion.
                            row("TodofukenKojoSubekiForeignZei") = RoundDown((othetsu_ue / NDec(m7x02dr("TotalTodofukenJugyoshaSu"))) * NDec(row("TodofukenJugyoshaSu")), 0)
                        End If

                        If Not NBool(row("TodofukenHojinzeiWarigakuKbn")) Then
                            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                                rows = ds.Tables("M_HtsC06").Select(String.Format("TodofukenCode = '{0}'", row("TodofukenCode")))
                                If 0 < rows.Length Then
                                    ' A prefecture code not starting with '13' takes
                                    ' HojinZeiwariGaku less both deductions, floored at 0 (500 -
                                    ' 80 - 30 = 390). A '13' code takes TokyoshichosonlKazeiZei
                                    ' only when the municipality code also starts with '13';
                                    ' otherwise the column is left unchanged.
                                    If Not NStr(row("TodofukenCode")).StartsWith("13") Then
                                        row("TodofukenHojinzeiWarigaku") = NDec(rows(0)("HojinZeiwariGaku")) _
                                            - NDec(rows(0)("TokuteiKifuKojoGaku")) _
                                            - NDec(rows(0)("ForeignShotokuKojoGaku"))
                                        If NDec(row("TodofukenHojinzeiWarigaku")) < 0 Then
                                            row("TodofukenHojinzeiWarigaku") = 0D
                                        End If
                                    ElseIf NStr(row("ShikuchosonCode")).StartsWith("13") Then
                                        row("TodofukenHojinzeiWarigaku") = rows(0)("TokyoshichosonlKazeiZei")
                                    End If
                                Else
                                    row("TodofukenHojinzeiWarigaku") = 0D
                                End If
                            Else
                                ' The same rules as the M_HtsC06 branch, read from the first
                                ' matching M_HtsC06Sono2 row.
                                rows2 = ds.Tables("M_HtsC06Sono2").Select(String.Format("TodofukenCode = '{0}'", row("TodofukenCode")))
                                If 0 < rows2.Length Then
                                    If Not NStr(row("TodofukenCode")).StartsWith("13") Then
                                        row("TodofukenHojinzeiWarigaku") = NDec(rows2(0)("HojinZeiwariGaku")) _
                                            - NDec(rows2(0)("TokuteiKifuKojoGaku")) _
                                            - NDec(rows2(0)("ForeignShotokuKojoGaku"))
                                        If NDec(row("TodofukenHojinzeiWarigaku")) < 0 Then
                                            row("TodofukenHojinzeiWarigaku") = 0D
                                        End If
                                    ElseIf NStr(row("ShikuchosonCode")).StartsWith("13") Then
                                        row("TodofukenHojinzeiWarigaku") = rows2(0)("TokyoshichosonlKazeiZei")
                                    End If
                                Else
                                    row("TodofukenHojinzeiWarigaku") = 0D
                                End If
                            End If
                        End If
                    End If
                    ' The creditable amount is the smaller of the share and the corporate-tax
                    ' amount, for example min(250, 200) = 200. It is computed on the first row of
                    ' each run even when the prefecture split is off, from the values the row
                    ' already holds.
                    row("TodofukenKojoForeignZei") = System.Math.Min(NDec(row("TodofukenKojoSubekiForeignZei")), NDec(row("TodofukenHojinzeiWarigaku")))
                ElseIf "13".Equals(NStr(row("TodofukenCode"))) AndAlso Not NBool(row("TodofukenHojinzeiWarigakuKbn")) Then
                    row("TodofukenHojinzeiWarigaku") = DBNull.Value
                End If

                ' Municipal shares use the municipal pool and total and skip codes starting with
                ' '131'; those codes get the special remainder in the M_HtsC20x04Meisai pass.
                If boolShichosonBunkatsu AndAlso Not NStr(row("ShikuchosonCode")).StartsWith("131") Then
                    If NDec(m7x02dr("TotalShichosonJugyoshaSu")) = 0 Then
                        row("ShichosonKojoSubekiForeignZei") = 0D
                    Else
                        row("ShichosonKojoSubekiForeignZei") = RoundDown((othetsu_shita / NDec(m7x02dr("TotalShichosonJugyoshaSu"))) * NDec(row("ShichosonJugyoshaSu")), 0)
                    End If

                    ' The cap comes from the first M_HtsC20Meisai row with the same municipality
                    ' code: KazeiStandardHojinZeiwariGakuMulti less both deductions, floored at 0,
                    ' or 0 when no row matches.
                    If Not NBool(row("ShichosonHojinzeiWarigakuKbn")) Then
                        rows = ds.Tables("M_HtsC20Meisai").Select(String.Format("ShikuchosonCode = '{0}'", row("ShikuchosonCode")))
                        If 0 < rows.Length Then
                            row("ShichosonHojinzeiWarigaku") = NDec(rows(0)("KazeiStandardHojinZeiwariGakuMulti")) _
                                - NDec(rows(0)("ShichosonTokuteiKifuKojoGaku")) _
                                - NDec(rows(0)("ForeignShotokuKojoGaku"))
                            If NDec(row("ShichosonHojinzeiWarigaku")) < 0 Then
                                row("ShichosonHojinzeiWarigaku") = 0D
                            End If
                        Else
                            row("ShichosonHojinzeiWarigaku") = 0D
                        End If
                    End If
                End If

                ' This runs on every row, including '131' rows and rows processed while the split
                ' is off, using the values already present.
                row("ShichosonKojoForeignZei") = System.Math.Min(NDec(row("ShichosonKojoSubekiForeignZei")), NDec(row("ShichosonHojinzeiWarigaku")))

                strTodofukenCode = NStr(row("TodofukenCode"))
            Next

            ' Each Sono1 row gets its prefectural share from its own JugyoshaSu. It then looks for
            ' a Sono2 row with prefecture '13' and the same municipality code to decide where the
            ' corporate-tax amount comes from.
            For Each row As DataRow In ds.Tables("M_HtsC07x02Sono1Meisai").Rows
                If boolDofukenBunkatsu AndAlso Not NStr(row("ShikuchosonCode")).StartsWith("131") Then
                    If NDec(m7x02dr("TotalTodofukenJugyoshaSu")) = 0 Then
                        row("KojoSubekiForeignZei") = 0D
                    Else
                        row("KojoSubekiForeignZei") = RoundDown((othetsu_ue / NDec(m7x02dr("TotalTodofukenJugyoshaSu"))) * NDec(row("JugyoshaSu")), 0)
                    End If

                    rows = ds.Tables("M_HtsC07x02Sono2Meisai").Select( _
                        String.Format("TodofukenCode = '13' AND ShikuchosonCode = '{0}'", NStr(row("ShikuchosonCode"))))
                    If 0 < rows.Length Then
                        If Not NBool(rows(0)("TodofukenHojinzeiWarigakuKbn")) Then
                            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                                rows = ds.Tables("M_HtsC06").Select(String.Format("TodofukenCode = '{0}'", row("TodofukenCode")))
                                If 0 < rows.Length Then
                                    row("HojinzeiWarigaku") = rows(0)("HojinZeiwariGaku")
                                Else
                                    row("HojinzeiWarigaku") = 0D
                                End If
                            Else
                                rows2 = ds.Tables("M_HtsC06Sono2").Select(String.Format("TodofukenCode = '{0}'", row("TodofukenCode")))
                                If 0 < rows2.Length Then
                                    row("HojinzeiWarigaku") = rows2(0)("HojinZeiwariGaku")
                                Else
                                    row("HojinzeiWarigaku") = 0D
                                End If
                            End If
                        Else
                            row("HojinzeiWarigaku") = rows(0)("TodofukenHojinzeiWarigaku")
                        End If
                    Else
                        ' With no matching Sono2 row, the amount is HojinZeiwariGaku less both
                        ' deductions, and only this path is floored at 0.
                        If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                            rows = ds.Tables("M_HtsC06").Select(String.Format("TodofukenCode = '{0}'", row("TodofukenCode")))
                            If 0 < rows.Length Then
                                row("HojinzeiWarigaku") = NDec(rows(0)("HojinZeiwariGaku")) _
                                    - NDec(rows(0)("TokuteiKifuKojoGaku")) _
                                    - NDec(rows(0)("ForeignShotokuKojoGaku"))
                            Else
                                row("HojinzeiWarigaku") = 0D
                            End If
                        Else
                            rows2 = ds.Tables("M_HtsC06Sono2").Select(String.Format("TodofukenCode = '{0}'", row("TodofukenCode")))
                            If 0 < rows2.Length Then
                                row("HojinzeiWarigaku") = NDec(rows2(0)("HojinZeiwariGaku")) _
                                    - NDec(rows2(0)("TokuteiKifuKojoGaku")) _
                                    - NDec(rows2(0)("ForeignShotokuKojoGaku"))
                            Else
                                row("HojinzeiWarigaku") = 0D
                            End If
                        End If
                        If NDec(row("HojinzeiWarigaku")) < 0 Then
                            row("HojinzeiWarigaku") = 0D
                        End If
                    End If
                End If

                ' This runs on every Sono1 row, even when the split is off, and takes the smaller
                ' of the share and the corporate-tax amount.
                row("KojoForeignZei") = System.Math.Min(NDec(row("KojoSubekiForeignZei")), NDec(row("HojinzeiWarigaku")))
            Next

            '特例対象外分　小計
            m7x02dr("SpecialgaiShokeiTodofukenKojoSubekiForeignZei") = NDec(ds.Tables("M_HtsC07x02Sono2Meisai").Compute("SUM(TodofukenKojoSubekiForeignZei)", String.Empty))
            ' These subtotals cover only the Sono2 rows; each special portion below is its pool
            ' less the KojoSubekiForeignZei subtotal.
            m7x02dr("SpecialgaiShokeiTodofukenHojinzeiWarigaku") = NDec(ds.Tables("M_HtsC07x02Sono2Meisai").Compute("SUM(TodofukenHojinzeiWarigaku)", String.Empty))
            m7x02dr("SpecialgaiShokeiTodofukenKojoForeignZei") = NDec(ds.Tables("M_HtsC07x02Sono2Meisai").Compute("SUM(TodofukenKojoForeignZei)", String.Empty))
            m7x02dr("SpecialgaiShokeiShichosonKojoSubekiForeignZei") = NDec(ds.Tables("M_HtsC07x02Sono2Meisai").Compute("SUM(ShichosonKojoSubekiForeignZei)", String.Empty))
            m7x02dr("SpecialgaiShokeiShichosonHojinzeiWarigaku") = NDec(ds.Tables("M_HtsC07x02Sono2Meisai").Compute("SUM(ShichosonHojinzeiWarigaku)", String.Empty))
            m7x02dr("SpecialgaiShokeiShichosonKojoForeignZei") = NDec(ds.Tables("M_HtsC07x02Sono2Meisai").Compute("SUM(ShichosonKojoForeignZei)", String.Empty))

            ' Rows are recomputed only when the municipal split is on: codes starting with '131'
            ' get the special remainder, and every other row gets a proportional share.
            For Each row As DataRow In ds.Tables("M_HtsC20x04Meisai").Rows

                '市町村が東京23区の場合は、特例対象として計算する
                If boolShichosonBunkatsu Then
                    If NStr(row("ShikuchosonCode")).StartsWith("131") Then
                        ' A '131' row receives what the non-special municipal shares left over: a
                        ' pool of 1000 less a subtotal of 750 gives 250, and a subtotal above the
                        ' pool gives 0 after the floor.
                        row("KojoSubekiForeignZei") = othetsu_shita - NDec(m7x02dr("SpecialgaiShokeiShichosonKojoSubekiForeignZei"))
                        'マイナスの場合 ０が設定
                        If NDec(row("KojoSubekiForeignZei")) < 0 Then
                            row("KojoSubekiForeignZei") = 0D
                        End If

                        ' Unless SpecialShichosonHojinzeiWarigakuKbn is set, the cap is element 1
                        ' of the rate list applied to TokyoSpecialKazeiGaku from the first '13'
                        ' row of M_HtsC06 or M_HtsC06Sono2, chosen by JigyoYoshikiKbn. A rate of 5
                        ' on a base of 200000 gives 10000 before RoundDown.
                        If Not NBool(m7x02dr("SpecialShichosonHojinzeiWarigakuKbn")) Then
                            If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                                If 0 < r06Tokyo.Length Then
                                    row("HojinzeiWarigaku") = RoundDown( _
                                        (specialTokyoZeiritsu(1) / 100D) _
                                        * NDec(r06Tokyo(0)("TokyoSpecialKazeiGaku")), 0)
                                Else
                                    row("HojinzeiWarigaku") = 0D
                                End If
                            ElseIf 0 < r2101Sono2Tokyo.Length Then
                                row("HojinzeiWarigaku") = RoundDown( _
                                    (specialTokyoZeiritsu(1) / 100D) _
                                    * NDec(r2101Sono2Tokyo(0)("TokyoSpecialKazeiGaku")), 0)
                            Else
                                row("HojinzeiWarigaku") = 0D
                            End If
                        Else
                            ' With the flag set, the main row's SpecialShichosonHojinzeiWarigaku
                            ' is copied; the special municipal section below leaves that column
                            ' untouched while the flag is set.
                            row("HojinzeiWarigaku") = m7x02dr("SpecialShichosonHojinzeiWarigaku")
                        End If

                    Else
                        If NDec(m7x02dr("TotalShichosonJugyoshaSu")) = 0 Then
                            row("KojoSubekiForeignZei") = 0D
                        Else
                            ' Non-special rows get the same proportional share as in the Sono2
                            ' pass, based on this row's JugyoshaSu.
                            row("KojoSubekiForeignZei") = RoundDown((othetsu_shita / NDec(m7x02dr("TotalShichosonJugyoshaSu"))) * NDec(row("JugyoshaSu")), 0)
                        End If
                        ' A Sono2 row with prefecture '13' and this municipality decides the
                        ' source. With its flag off, the M_HtsC20Meisai amount less deductions is
                        ' used; with the flag on, that Sono2 row's ShichosonHojinzeiWarigaku is
                        ' copied. With no such row, the code also falls back to M_HtsC20Meisai.
                        rows = ds.Tables("M_HtsC07x02Sono2Meisai").Select( _
                            String.Format("TodofukenCode = '13' AND ShikuchosonCode = '{0}'", NStr(row("ShikuchosonCode"))))
                        If 0 < rows.Length Then
                            If Not NBool(rows(0)("ShichosonHojinzeiWarigakuKbn")) Then
                                rows = ds.Tables("M_HtsC20Meisai").Select( _
                                    String.Format("ShikuchosonCode = '{0}'", row("ShikuchosonCode")))
                                If 0 < rows.Length Then
                                    row("HojinzeiWarigaku") = _
                                        NDec(rows(0)("KazeiStandardHojinZeiwariGakuMulti")) _
                                        - NDec(rows(0)("ShichosonTokuteiKifuKojoGaku")) _
                                        - NDec(rows(0)("ForeignShotokuKojoGaku"))
                                Else
                                    row("HojinzeiWarigaku") = 0D
                                End If
                            Else
                                row("HojinzeiWarigaku") = rows(0)("ShichosonHojinzeiWarigaku")
                            End If
                        Else
                            rows = ds.Tables("M_HtsC20Meisai").Select( _
                                String.Format("ShikuchosonCode = '{0}'", row("ShikuchosonCode")))
                            If 0 < rows.Length Then
                                row("HojinzeiWarigaku") = _
                                    NDec(rows(0)("KazeiStandardHojinZeiwariGakuMulti")) _
                                    - NDec(rows(0)("ShichosonTokuteiKifuKojoGaku")) _
                                    - NDec(rows(0)("ForeignShotokuKojoGaku"))
                            Else
                                row("HojinzeiWarigaku") = 0D
                            End If
                        End If
                    End If
                    ' This floor applies to every path in the municipal branch, including the
                    ' special-rate result and the copied values.
                    If NDec(row("HojinzeiWarigaku")) < 0 Then
                        row("HojinzeiWarigaku") = 0D
                    End If
                End If

                ' Computed for every row, even when the municipal split is off.
                row("KojoForeignZei") = System.Math.Min(NDec(row("KojoSubekiForeignZei")), NDec(row("HojinzeiWarigaku")))

            Next

            '特例対象分（都道府県）
            If Not boolDofukenBunkatsu OrElse JigyoshoCount = 0 OrElse Not boolSpecialJigyosho Then
                ' The special prefectural portion is enabled by the same three conditions as the
                ' special counts. When it is disabled, SpecialTodofukenKojoSubekiForeignZei is 0
                ' and the corporate-tax amount is zeroed unless its flag keeps a stored value.
                m7x02dr("SpecialTodofukenKojoSubekiForeignZei") = 0D
                If Not NBool(m7x02dr("SpecialTodofukenHojinzeiWarigakuKbn")) Then
                    m7x02dr("SpecialTodofukenHojinzeiWarigaku") = 0D
                End If
            Else
                ' When enabled, it is the prefectural pool less the non-special subtotal, floored
                ' at 0, for example 1000 - 900 = 100.
                m7x02dr("SpecialTodofukenKojoSubekiForeignZei") = othetsu_ue - NDec(m7x02dr("SpecialgaiShokeiTodofukenKojoSubekiForeignZei"))
                If NDec(m7x02dr("SpecialTodofukenKojoSubekiForeignZei")) < 0 Then
                    m7x02dr("SpecialTodofukenKojoSubekiForeignZei") = 0D
                End If
                ' This cap uses element 0 of the rate list, whereas the municipal caps use element
                ' 1.
                If Not NBool(m7x02dr("SpecialTodofukenHojinzeiWarigakuKbn")) Then
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                        If 0 < r06Tokyo.Length Then
                            m7x02dr("SpecialTodofukenHojinzeiWarigaku") = RoundDown( _
                                (specialTokyoZeiritsu(0) / 100D) _
                                * NDec(r06Tokyo(0)("TokyoSpecialKazeiGaku")), 0)
                        Else
                            m7x02dr("SpecialTodofukenHojinzeiWarigaku") = 0D
                        End If
                    ElseIf 0 < r2101Sono2Tokyo.Length Then
                        m7x02dr("SpecialTodofukenHojinzeiWarigaku") = RoundDown( _
                            (specialTokyoZeiritsu(0) / 100D) _
                            * NDec(r2101Sono2Tokyo(0)("TokyoSpecialKazeiGaku")), 0)
                    Else
                        m7x02dr("SpecialTodofukenHojinzeiWarigaku") = 0D
                    End If
                End If
            End If
            ' The creditable special amount is the smaller of the two, whichever branch ran.
            m7x02dr("SpecialTodofukenKojoForeignZei") = System.Math.Min(NDec(m7x02dr("SpecialTodofukenKojoSubekiForeignZei")), NDec(m7x02dr("SpecialTodofukenHojinzeiWarigaku")))

            '特例対象分（市町村）
            If Not boolDofukenBunkatsu OrElse JigyoshoCount = 0 OrElse Not boolSpecialJigyosho Then
                ' The municipal special portion is gated by the prefecture split flag and the
                ' office counts rather than by boolShichosonBunkatsu.
                m7x02dr("SpecialShichosonKojoSubekiForeignZei") = 0D
                If Not NBool(m7x02dr("SpecialShichosonHojinzeiWarigakuKbn")) Then
                    m7x02dr("SpecialShichosonHojinzeiWarigaku") = 0D
                End If
            Else
                ' This is the same remainder as the one written to '131' rows in the
                ' M_HtsC20x04Meisai pass when the municipal split is on, because both use
                ' othetsu_shita and the same subtotal.
                m7x02dr("SpecialShichosonKojoSubekiForeignZei") = othetsu_shita - NDec(m7x02dr("SpecialgaiShokeiShichosonKojoSubekiForeignZei"))
                If NDec(m7x02dr("SpecialShichosonKojoSubekiForeignZei")) < 0 Then
                    m7x02dr("SpecialShichosonKojoSubekiForeignZei") = 0D
                End If
                ' Element 1 of the rate list is applied again to the same TokyoSpecialKazeiGaku
                ' base as for the '131' rows.
                If Not NBool(m7x02dr("SpecialShichosonHojinzeiWarigakuKbn")) Then
                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                        If 0 < r06Tokyo.Length Then
                            m7x02dr("SpecialShichosonHojinzeiWarigaku") = RoundDown( _
                                (specialTokyoZeiritsu(1) / 100D) _
                                * NDec(r06Tokyo(0)("TokyoSpecialKazeiGaku")), 0)
                        Else
                            m7x02dr("SpecialShichosonHojinzeiWarigaku") = 0D
                        End If
                    ElseIf 0 < r2101Sono2Tokyo.Length Then
                        m7x02dr("SpecialShichosonHojinzeiWarigaku") = RoundDown( _
                            (specialTokyoZeiritsu(1) / 100D) _
                            * NDec(r2101Sono2Tokyo(0)("TokyoSpecialKazeiGaku")), 0)
                    Else
                        m7x02dr("SpecialShichosonHojinzeiWarigaku") = 0D
                    End If
                End If
            End If
            m7x02dr("SpecialShichosonKojoForeignZei") = System.Math.Min(NDec(m7x02dr("SpecialShichosonKojoSubekiForeignZei")), NDec(m7x02dr("SpecialShichosonHojinzeiWarigaku")))

            '合計
            m7x02dr("TotalTodofukenKojoSubekiForeignZei") = NDec(m7x02dr("SpecialgaiShokeiTodofukenKojoSubekiForeignZei")) + NDec(m7x02dr("SpecialTodofukenKojoSubekiForeignZei"))
            ' Each grand total is the non-special subtotal plus the special figure, for example
            ' 900 + 100 = 1000.
            m7x02dr("TotalTodofukenHojinzeiWarigaku") = NDec(m7x02dr("SpecialgaiShokeiTodofukenHojinzeiWarigaku")) + NDec(m7x02dr("SpecialTodofukenHojinzeiWarigaku"))
            m7x02dr("TotalTodofukenKojoForeignZei") = NDec(m7x02dr("SpecialgaiShokeiTodofukenKojoForeignZei")) + NDec(m7x02dr("SpecialTodofukenKojoForeignZei"))
            m7x02dr("TotalShichosonKojoSubekiForeignZei") = NDec(m7x02dr("SpecialgaiShokeiShichosonKojoSubekiForeignZei")) + NDec(m7x02dr("SpecialShichosonKojoSubekiForeignZei"))
            m7x02dr("TotalShichosonHojinzeiWarigaku") = NDec(m7x02dr("SpecialgaiShokeiShichosonHojinzeiWarigaku")) + NDec(m7x02dr("SpecialShichosonHojinzeiWarigaku"))
            m7x02dr("TotalShichosonKojoForeignZei") = NDec(m7x02dr("SpecialgaiShokeiShichosonKojoForeignZei")) + NDec(m7x02dr("SpecialShichosonKojoForeignZei"))

            ' The carried balance is what should be credited minus what was creditable, floored at
            ' 0: 1000 - 800 gives 200.
            m7x02dr("KojoMisaiKurikoshigakuTodofuken") = NDec(m7x02dr("TotalTodofukenKojoSubekiForeignZei")) - NDec(m7x02dr("TotalTodofukenKojoForeignZei"))
            If NDec(m7x02dr("KojoMisaiKurikoshigakuTodofuken")) < 0 Then
                m7x02dr("KojoMisaiKurikoshigakuTodofuken") = 0D
            End If
            m7x02dr("KojoMisaiKurikoshigakuShichoson") = NDec(m7x02dr("TotalShichosonKojoSubekiForeignZei")) - NDec(m7x02dr("TotalShichosonKojoForeignZei"))
            If NDec(m7x02dr("KojoMisaiKurikoshigakuShichoson")) < 0 Then
                m7x02dr("KojoMisaiKurikoshigakuShichoson") = 0D
            End If
            ' With TokiHojinzeiWarigakuJodanKbn set, the stored value is kept. Otherwise a
            ' positive total is used; a total of 0 or less falls back to the first InyoShurui '0'
            ' row of M_HtsC06 or M_HtsC06Sono2, chosen by JigyoYoshikiKbn, less both deductions
            ' and with no floor.
            If Not NBool(m7x02dr("TokiHojinzeiWarigakuJodanKbn")) Then
                If 0 < NDec(m7x02dr("TotalTodofukenHojinzeiWarigaku")) Then
                    m7x02dr("TokiHojinzeiWarigakuJodan") = m7x02dr("TotalTodofukenHojinzeiWarigaku")
                ElseIf NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "0" Then
                    If 0 < r2101Tokyo.Length Then
                        m7x02dr("TokiHojinzeiWarigakuJodan") = NDec(r2101Tokyo(0)("HojinZeiwariGaku")) _
                                                           - NDec(r2101Tokyo(0)("TokuteiKifuKojoGaku")) _
                                                           - NDec(r2101Tokyo(0)("ForeignShotokuKojoGaku"))
                    Else
                        m7x02dr("TokiHojinzeiWarigakuJodan") = 0D
                    End If
                ElseIf 0 < r2101Sono2.Length Then
                    m7x02dr("TokiHojinzeiWarigakuJodan") = NDec(r2101Sono2(0)("HojinZeiwariGaku")) _
                                                       - NDec(r2101Sono2(0)("TokuteiKifuKojoGaku")) _
                                                       - NDec(r2101Sono2(0)("ForeignShotokuKojoGaku"))
                Else
                    m7x02dr("TokiHojinzeiWarigakuJodan") = 0D
                End If
            End If
            ' The municipal fallback reads the first InyoShurui '0' row of M_HtsC20Meisai. It
            ' gives 0 when that row's municipality code starts with '131', and otherwise
            ' KazeiStandardHojinZeiwariGaku (not the Multi column) less both deductions.
            If Not NBool(m7x02dr("TokiHojinzeiWarigakuGedanKbn")) Then
                If 0 < NDec(m7x02dr("TotalShichosonHojinzeiWarigaku")) Then
                    m7x02dr("TokiHojinzeiWarigakuGedan") = m7x02dr("TotalShichosonHojinzeiWarigaku")
                ElseIf 0 < r2004Tokyo.Length Then
                    If NStr(r2004Tokyo(0)("ShikuchosonCode")).StartsWith("131") Then
                        m7x02dr("TokiHojinzeiWarigakuGedan") = 0D
                    Else
                        m7x02dr("TokiHojinzeiWarigakuGedan") = NDec(r2004Tokyo(0)("KazeiStandardHojinZeiwariGaku")) _
                                                           - NDec(r2004Tokyo(0)("ShichosonTokuteiKifuKojoGaku")) _
                                                           - NDec(r2004Tokyo(0)("ForeignShotokuKojoGaku"))
                    End If
                Else
                    m7x02dr("TokiHojinzeiWarigakuGedan") = 0D
                End If
            End If

            ' A positive creditable total wins; otherwise the pool is capped by the corporate-tax
            ' amount, for example min(100, 70) = 70.
            If 0 < NDec(m7x02dr("TotalTodofukenKojoForeignZei")) Then
                m7x02dr("TokiKojoForeignZeiJodan") = m7x02dr("TotalTodofukenKojoForeignZei")
            Else
                m7x02dr("TokiKojoForeignZeiJodan") = System.Math.Min(othetsu_ue, NDec(m7x02dr("TokiHojinzeiWarigakuJodan")))
            End If
            If 0 < NDec(m7x02dr("TotalShichosonKojoForeignZei")) Then
                m7x02dr("TokiKojoForeignZeiGedan") = m7x02dr("TotalShichosonKojoForeignZei")
            Else
                m7x02dr("TokiKojoForeignZeiGedan") = System.Math.Min(othetsu_shita, NDec(m7x02dr("TokiHojinzeiWarigakuGedan")))
            End If

            ' othetsu_ue_1 is the budget used up against carried balances in the loop below. It is
            ' the smaller of the total share and the total corporate-tax amount, or, when that is
            ' 0 or less, the same fallback minimum as TokiKojoForeignZeiJodan.
            Dim othetsu_ue_1 As Decimal = System.Math.Min(NDec(m7x02dr("TotalTodofukenKojoSubekiForeignZei")), NDec(m7x02dr("TotalTodofukenHojinzeiWarigaku")))
            If othetsu_ue_1 <= 0 Then
                othetsu_ue_1 = System.Math.Min(othetsu_ue, NDec(m7x02dr("TokiHojinzeiWarigakuJodan")))
            End If

            Dim othetsu_shita_1 As Decimal = System.Math.Min(NDec(m7x02dr("TotalShichosonKojoSubekiForeignZei")), NDec(m7x02dr("TotalShichosonHojinzeiWarigaku")))
            If othetsu_shita_1 <= 0 Then
                othetsu_shita_1 = System.Math.Min(othetsu_shita, NDec(m7x02dr("TokiHojinzeiWarigakuGedan")))
            End If

            ' Rows are processed in table order, and each uses up part of the budget. With a
            ' budget of 300 and balances of 200, 150 and 50, the rows credit 200, 100 and 0,
            ' leaving carry-forwards of 0, 50 and 50.
            For Each row As DataRow In ds.Tables("M_HtsC07x02Meisai").Rows
                '都道府県民税　当期分控除額
                If 0 < othetsu_ue_1 Then
                    If 0 <= (othetsu_ue_1 - NDec(row("DofukenKojoMisaiGaikokuzei"))) Then
                        row("DofukenTokiKojogaku") = row("DofukenKojoMisaiGaikokuzei")
                    Else
                        row("DofukenTokiKojogaku") = othetsu_ue_1
                    End If
                    ' The budget drops by the full balance even when only part of it was credited,
                    ' so it can go negative, and every later row then gets 0.
                    othetsu_ue_1 = othetsu_ue_1 - NDec(row("DofukenKojoMisaiGaikokuzei"))
                Else
                    row("DofukenTokiKojogaku") = 0D
                End If

                '市町村民税　当期分控除額
                If 0 < othetsu_shita_1 Then
                    ' The municipal budget is used up in the same way, independently of the
                    ' prefectural one.
                    If 0 <= (othetsu_shita_1 - NDec(row("ShichosonKojoMisaiGaikokuzei"))) Then
                        row("ShichosonTokiKojogaku") = row("ShichosonKojoMisaiGaikokuzei")
                    Else
                        row("ShichosonTokiKojogaku") = othetsu_shita_1
                    End If
                    othetsu_shita_1 = othetsu_shita_1 - NDec(row("ShichosonKojoMisaiGaikokuzei"))
                Else
                    row("ShichosonTokiKojogaku") = 0D
                End If

                '「翌期繰越額」＝「控除未済残高」－「当期分控除額」
                row("DofukenYokukiKurikoshigaku") = NDec(row("DofukenKojoMisaiGaikokuzei")) - NDec(row("DofukenTokiKojogaku"))
                ' The per-row carry-forwards are summed only over rows whose MeisaiID is not 0,
                ' whereas the current-deduction sums include every row.
                row("ShichosonYokukiKurikoshigaku") = NDec(row("ShichosonKojoMisaiGaikokuzei")) - NDec(row("ShichosonTokiKojogaku"))
            Next

            '当期控除額計 (都道府県)
            m7x02dr("TokiKojogakuKeiJodan") = NDec(ds.Tables("M_HtsC07x02Meisai").Compute("SUM(DofukenTokiKojogaku)", String.Empty))
            '当期控除額計 (市町村)
            m7x02dr("TokiKojogakuKeiGedan") = NDec(ds.Tables("M_HtsC07x02Meisai").Compute("SUM(ShichosonTokiKojogaku)", String.Empty))

            '翌期繰越額　(都道府県)
            m7x02dr("YokukiKurikoshigakuKeiJodan") = NDec(ds.Tables("M_HtsC07x02Meisai").Compute("SUM(DofukenYokukiKurikoshigaku)", "MeisaiID <> 0"))
            '翌期繰越額　(市町村)
            m7x02dr("YokukiKurikoshigakuKeiGedan") = NDec(ds.Tables("M_HtsC07x02Meisai").Compute("SUM(ShichosonYokukiKurikoshigaku)", "MeisaiID <> 0"))

            ' Unless the flag keeps a stored value, the current-period carry-forward is the capped
            ' current amount less any margin of the corporate-tax amount over the carried balance.
            ' An amount of 100, a corporate-tax amount of 150 and a balance of 80 give 100 - 70 =
            ' 30. With no positive margin the full 100 is carried, and a negative result becomes
            ' 0.
            If Not NBool(m7x02dr("YokukiKurikoshigakuTokiJodanKbn")) Then
                If 0 < NDec(m7x02dr("TokiHojinzeiWarigakuJodan")) - NDec(m7x02dr("KojoMisaiForeignZeiJodan")) Then
                    m7x02dr("YokukiKurikoshigakuTokiJodan") = NDec(m7x02dr("TokibunKojoForeignZeiJodan")) - (NDec(m7x02dr("TokiHojinzeiWarigakuJodan")) - NDec(m7x02dr("KojoMisaiForeignZeiJodan")))
                Else
                    m7x02dr("YokukiKurikoshigakuTokiJodan") = NDec(m7x02dr("TokibunKojoForeignZeiJodan"))
                End If
                If NDec(m7x02dr("YokukiKurikoshigakuTokiJodan")) < 0 Then
                    m7x02dr("YokukiKurikoshigakuTokiJodan") = 0D
                End If
            End If

            ' The municipal side follows the same rule, using the Gedan columns.
            If Not NBool(m7x02dr("YokukiKurikoshigakuTokiGedanKbn")) Then
                If 0 < NDec(m7x02dr("TokiHojinzeiWarigakuGedan")) - NDec(m7x02dr("KojoMisaiForeignZeiGedan")) Then
                    m7x02dr("YokukiKurikoshigakuTokiGedan") = NDec(m7x02dr("TokibunKojoForeignZeiGedan")) - (NDec(m7x02dr("TokiHojinzeiWarigakuGedan")) - NDec(m7x02dr("KojoMisaiForeignZeiGedan")))
                Else
                    m7x02dr("YokukiKurikoshigakuTokiGedan") = NDec(m7x02dr("TokibunKojoForeignZeiGedan"))
                End If
                If NDec(m7x02dr("YokukiKurikoshigakuTokiGedan")) < 0 Then
                    m7x02dr("YokukiKurikoshigakuTokiGedan") = 0D
                End If
            End If

            '翌期繰越額　計
            m7x02dr("YokukiKurikoshigakuYokukiKeiJodan") = NDec(m7x02dr("YokukiKurikoshigakuKeiJodan")) + NDec(m7x02dr("YokukiKurikoshigakuTokiJodan"))
            ' Each final carry-forward adds the per-row balances left over to the current-period
            ' carry-forward.
            m7x02dr("YokukiKurikoshigakuYokukiKeiGedan") = NDec(m7x02dr("YokukiKurikoshigakuKeiGedan")) + NDec(m7x02dr("YokukiKurikoshigakuTokiGedan"))

            Return ds

        End Function

    End Class

End Namespace
