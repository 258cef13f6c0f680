' Computes, for each row of M_HtsC06 in a shared DataSet, the prefecture amounts for HojinZeiwari,
' Kintowari, the business-tax parts and the special tax, with their payable, refund and interim
' figures, and adds some of them into the single M_HtsChihoBasicInfo row. CalcControl and
' CalcBeppyo run other calculation classes in a fixed order and finish with Calc, so Calc reads
' what they wrote. Per row, Calc sends the HojinZeiwari base through Tokyo or TokyoIgai and the
' business-tax bases through Hibunkatsu, or BunkatsuTekiyo/BunkatsuFutekiyo plus BunkatsuKyotsu.
' It then uses the Kingaku_ helpers to spread deductions and interim payments. Every method writes
' into DataRows and returns the same DataSet.
Namespace Pap05.Hts.BusinessLogic2025
<Framework.Library.Attribute.ClassVersionAttribute("11.4.6")> _
Public Class HtsC06CalcLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase
    ''' <summary>
    ''' (HTS)C01表計算メイン
    ''' </summary>
    ''' <param name="UserContext">ログインユーザーコンテキスト</param>
    ''' <param name="ds">計算時にDBからデータを取得するDataSet</param>
    ''' <remarks></remarks>
    Public Function CalcControl( _
        ByVal UserContext As Framework.Data.UserContextData, _
        ByVal ds As System.Data.DataSet) _
    As System.Data.DataSet
        Dim zeiritsuInyo As New Hts.BusinessLogic2025.HtsZeiritsuInyo
        ds = zeiritsuInyo.TokubetsukuZeiritsuInyo(UserContext, ds, False)

        ' Calc reads row 0 of M_HtsC06x04x03 for the Tokyo Kintowari amount, so this step has to
        ' run before Calc does.
        Dim Logic_HtsC06x04x03 As New HtsC06x04x03CalcLogic
        ds = Logic_HtsC06x04x03.Calc(UserContext, ds)

        ' Runs after C06x04x03 and before the local-tax steps, so it reads what that step left and
        ' the later steps read what it leaves.
        Dim logic_tokubetsukojokei As New HtsTokubetsuKojoCalcLogic
        ds = logic_tokubetsukojokei.Calc(UserContext, ds)

        Dim othercalc As New HtsOtherCalcLogic
        Dim TyukanShihonkinGokei As Decimal = othercalc.TyukanShihonkinCalc(UserContext, ds)

        Dim chihoBasicCalc As New HtsChihoBasicCalcLogic
        ' HtsChihoBasicCalcLogic runs in two parts, Calc1 here and Calc2 after the C06x05 steps,
        ' so Calc2 reads whatever the C06x05 steps wrote; Calc later reads M_HtsChihoBasicInfo row
        ' 0 and M_HtsC06x05x02.
        ds = chihoBasicCalc.Calc1(UserContext, ds)

        Dim c06x05logic As New HtsC06x05CalcLogic
        ds = c06x05logic.Calc1(UserContext, ds)
        ' Calc1_3go follows Calc1 on the same instance; keep the pair together and in this order.
        ds = c06x05logic.Calc1_3go(UserContext, ds)

        ds = chihoBasicCalc.Calc2(UserContext, ds)

        Dim C10Calc As New HtsC10CalcLogic
        ds = C10Calc.Calc(UserContext, ds)
        ds = C10Calc.Calc_3go(UserContext, ds)

        ds = zeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, False)

        ' Calc runs last so every value above is in place; it returns at once, leaving the dataset
        ' as it is, when JigyoYoshikiKbn in M_HtsBasicInfo is "1".
        ds = Calc(UserContext, ds)

        Return ds
    End Function

    ''' <summary>
    ''' (HTS)C01表別表用計算メイン
    ''' </summary>
    ''' <param name="UserContext">ログインユーザーコンテキスト</param>
    ''' <param name="ds">計算時にDBからデータを取得するDataSet</param>
    ''' <remarks></remarks>
    Public Function CalcBeppyo( _
        ByVal UserContext As Framework.Data.UserContextData, _
        ByVal ds As System.Data.DataSet) _
    As System.Data.DataSet
        ' CalcBeppyo runs the prefecture step and Calc first so the appendix logics below start
        ' from a computed M_HtsC06, then repeats the steps Calc depends on and calls Calc a second
        ' time.
        Dim zeiritsuInyo As New Hts.BusinessLogic2025.HtsZeiritsuInyo
        ds = zeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, False)

        'C01表計算処理
        ds = Calc(UserContext, ds)

        'B06x03別表用計算ロジック
        Dim logic_B01x03 As New Hts.BusinessLogic2025.HtsB06x03CalcLogic
        ' The appendix logics run in the order written; each one gets the dataset returned by the
        ' one before it.
        ds = logic_B01x03.Calc(UserContext, ds)

        'C07x02x02
        Dim Logic_C07x02x02 As New Hts.BusinessLogic2025.HtsC07x02x02CalcLogic
        ds = Logic_C07x02x02.Calc(UserContext, ds)

        'C20x04x02ロジック
        Dim Logic_HtsC20x04x02 As New Hts.BusinessLogic2025.HtsC20x04x02CalcLogic
        ds = Logic_HtsC20x04x02.Calc(UserContext, ds)

        'C07x02x01
        Dim Logic_C07x02x01 As New Hts.BusinessLogic2025.HtsC07x02x01CalcLogic
        ds = Logic_C07x02x01.Calc(UserContext, ds)

        'C07x02
        Dim Logic_C07x02 As New Hts.BusinessLogic2025.HtsC07x02CalcLogic
        ' Tokyo and TokyoIgai read M_HtsC07x02 and M_HtsC07x02Sono2Meisai for the foreign-tax
        ' deduction, so the second Calc below sees whatever this step and the C07x02 steps before
        ' it left in those tables.
        ds = Logic_C07x02.Calc(UserContext, ds)

        '別表計算した後なのでもう一度特別区計算ロジックを実行し新しい値にして後続処理で使用可能とする
        ds = zeiritsuInyo.TokubetsukuZeiritsuInyo(UserContext, ds, False)
        Dim Logic_HtsC06x04x03 As New HtsC06x04x03CalcLogic
        ' C06x04x03 is rerun here, as in CalcControl, because Calc reads
        ' M_HtsC06x04x03.KintowariGaku for the Tokyo row.
        ds = Logic_HtsC06x04x03.Calc(UserContext, ds)

        ' The prefecture step is repeated before the second Calc so the closing order matches
        ' CalcControl's.
        ds = zeiritsuInyo.TodofukenZeiritsuInyo(UserContext, ds, False)
        'C01表計算処理
        ds = Calc(UserContext, ds)

        ' The returned dataset holds the second Calc's results; Calc clears its running totals in
        ' M_HtsChihoBasicInfo at the start of each call, so the two runs do not add up twice.
        Return ds
    End Function

    ''' <summary>
    ''' FCKCALCから使用する基本計算（推計計算時はそのデータをセットしてから実行）
    ''' </summary>
    ''' <param name="UserContext">ログインユーザーコンテキスト</param>
    ''' <param name="ds">計算時にDBからデータを取得するDataSet</param>
    ''' <remarks></remarks>
    Public Function Calc( _
        ByVal UserContext As Framework.Data.UserContextData, _
        ByVal ds As System.Data.DataSet) _
    As System.Data.DataSet

        ' C10Row and the two Tokyo rows are declared outside the row loop; they are reassigned
        ' only when the allocation table exists and has rows, otherwise the value from an earlier
        ' M_HtsC06 row, or Nothing, is what gets passed on.
        Dim C10Row As DataRow = Nothing
        Dim TokuteiRowShichosonl As DataRow = Nothing
        Dim TokuteiRowTokubetsuku As DataRow = Nothing
        Dim drTodofuken As String = Nothing
        'C06表の計算対象行
        Dim C06x38ARow As DataRow

        '事業様式区分が1の場合は計算しない
        If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoYoshikiKbn")) = "1" Then
            '計算終了
            Return ds
        End If

        ' The single M_HtsChihoBasicInfo row is shared by every pass of the loop below; the six
        ' fields cleared here are running totals that the loop and ChuKanShinkokuIgai add to, so
        ' they must start empty on each call or a second call would stack its sums on the first.
        Dim HtsChihoRow As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)
        HtsChihoRow.Item("DofukakuteiNofu") = DBNull.Value  '道府県確定納付
        HtsChihoRow.Item("Dofukakuteikanpu") = DBNull.Value  '道府県確定還付
        HtsChihoRow.Item("JgyokakuteiNofu") = DBNull.Value  '事業確定納付
        HtsChihoRow.Item("DofuChukanNofu") = DBNull.Value  '道府県中間納付
        HtsChihoRow.Item("JgyoChukanzei") = DBNull.Value  '事業中間納付
        HtsChihoRow.Item("TokubetsukakuteiNofu") = DBNull.Value  '特別税額計算用フィールドNULL化

        ' GaikeiHyojunFlag and GaikeiHyojunKeigen are both set from GaikeiKazeiKbn on each row, so
        ' they always match; only GaikeiHyojunKeigen is passed to Hibunkatsu and BunkatsuTekiyo
        ' and used for JigyoZeiTotal.
        Dim GaikeiHyojunFlag As Boolean
        Dim GaikeiHyojunKeigen As Boolean
        Dim HonshaZenIgai As Boolean
        ' Holds a table name, not a flag: it ends as "M_HtsC10xHiSeizo" or "M_HtsC10xSeizo" and is
        ' used to index ds.Tables.
        Dim UseC10xHiSeizoKbn As String = ""
        ' These hold a row's unrounded balances so their sign can pick the rounding: negative
        ' balances are truncated below ten yen, zero or positive ones below one hundred yen.
        Dim SozeiHojin As Decimal
        Dim SozeiKintowariHojin As Decimal
        Dim SozeiChiho As Decimal

        ' Takes the first two characters of ShichosonCode from the first M_HtsJigyoshoInfo row
        ' whose Shurui is "0"; Exit For keeps the first match when several rows qualify, and Left
        ' returns a shorter code whole.
        For ix2011 As Integer = 0 To ds.Tables("M_HtsJigyoshoInfo").Rows.Count - 1
            If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(ix2011).Item("Shurui")) = "0" Then
                '本社所在道府県コード
                drTodofuken = Left(Framework.Library.NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(ix2011).Item("ShichosonCode")), 2)
                Exit For
            End If
        Next
        '---▽---[個別no.84]------------------------------------------------------
        If Not IsDBNull(UserContext.Komonsaki.FromJigyoNendo) AndAlso _
            UserContext.Komonsaki.FromJigyoNendo >= New Date(2005, 4, 1) AndAlso _
            Framework.Library.NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("Gyoshukbn")) Then
            If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "1" _
            OrElse Framework.Library.NullReplace.NStr(ds.Tables("M_HtsChihoBasicInfo").Rows(0).Item("TodofukenBunkatukbn")) = "3" Then
                '[M_HtsBasicInfo]適用事業の分割基準財務諸表の種類区分をみて、M_HtsC10xHiSeizo（資本金１億以下の適用事業）を使用する
                If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("TekiyoJigyoBunkatsuKijunKbn")) = "0" Then
                    UseC10xHiSeizoKbn = "M_HtsC10xHiSeizo"
                End If
            End If
        End If
        ' Any other combination, including an empty result from the tests above, falls back to
        ' M_HtsC10xSeizo.
        If UseC10xHiSeizoKbn = "" Then
            UseC10xHiSeizoKbn = "M_HtsC10xSeizo"
        End If
        '---△---[個別no.84]------------------------------------------------------

        For Ix As Integer = 0 To ds.Tables("M_HtsC06").Rows.Count - 1
            'C06表の都道府県コード
            C06x38ARow = ds.Tables("M_HtsC06").Rows(Ix)

            ' When the chosen table is missing from the dataset or has no rows, the three lookup
            ' rows are not touched on this pass.
            If ds.Tables.Contains(UseC10xHiSeizoKbn) Then
                If ds.Tables(UseC10xHiSeizoKbn).Rows.Count > 0 Then
                    C10Row = ds.Tables(UseC10xHiSeizoKbn).AsEnumerable. _
                        Where(Function(r) Framework.Library.NullReplace.NStr(r("TodofukenCode")) = Framework.Library.NullReplace.NStr(C06x38ARow("TodofukenCode")) _
                                  AndAlso Framework.Library.NullReplace.NStr(r("MeisaiKbn")) = "1" _
                                  AndAlso Framework.Library.NullReplace.NStr(r("JigyoYoshikiKbn")) = "0").FirstOrDefault
                    If Framework.Library.NullReplace.NStr(C06x38ARow.Item("TodofukenCode")).Equals("13") Then
                        '東京23区（特別区）
                        TokuteiRowTokubetsuku = ds.Tables(UseC10xHiSeizoKbn).AsEnumerable. _
                            Where(Function(r) Framework.Library.NullReplace.NStr(r("ShikuchosonCode")).StartsWith("131") _
                                      AndAlso Framework.Library.NullReplace.NStr(r("JigyoYoshikiKbn")) = "0"). _
                            OrderByDescending(Function(r) r("MeisaiID")).FirstOrDefault
                        '特別区以外
                        TokuteiRowShichosonl = ds.Tables(UseC10xHiSeizoKbn).AsEnumerable. _
                            Where(Function(r) (Framework.Library.NullReplace.NStr(r("ShikuchosonCode")).StartsWith("132") _
                                      OrElse Framework.Library.NullReplace.NStr(r("ShikuchosonCode")).StartsWith("133") _
                                      OrElse Framework.Library.NullReplace.NStr(r("ShikuchosonCode")).StartsWith("134")) _
                                      AndAlso Framework.Library.NullReplace.NStr(r("JigyoYoshikiKbn")) = "0"). _
                            OrderByDescending(Function(r) r("MeisaiID")).FirstOrDefault
                    End If
                    ' Rows that were not found are replaced by blank rows from NewRow, which are
                    ' not added to the table; the helpers can still read columns from them, and
                    ' their Table property still names the source table for the column-name checks
                    ' in the split routes.
                    If C10Row Is Nothing Then C10Row = ds.Tables(UseC10xHiSeizoKbn).NewRow
                    If TokuteiRowTokubetsuku Is Nothing Then TokuteiRowTokubetsuku = ds.Tables(UseC10xHiSeizoKbn).NewRow
                    If TokuteiRowShichosonl Is Nothing Then TokuteiRowShichosonl = ds.Tables(UseC10xHiSeizoKbn).NewRow
                End If
            End If

            '本社所在道府県コードとC06表上の道府県コードが一致したら、本社であることを示すフラグを立てる
            If Framework.Library.NullReplace.NStr(C06x38ARow.Item("TodofukenCode")) = drTodofuken Then
                ' Passed on to ChuKanShinkokuIgai as HonsyaFlag.
                HonshaZenIgai = True
            Else
                HonshaZenIgai = False
            End If
            '外形標準課税区分
            GaikeiHyojunFlag = Framework.Library.NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn"))
            ' Next, KimatsuShihonto is refreshed from KimatsuShihonTotal unless KimatsuShihontoKbn
            ' is set. KazeiHojinZei is KazeiStandardZeigaku plus the special deduction less the
            ' refund deduction and TaishokuNenkin amount, truncated below one thousand yen:
            ' 1,234,567 becomes 1,234,000. Tokyo and TokyoIgai read it.
            GaikeiHyojunKeigen = GaikeiHyojunFlag

            '金融業区分が入っている時に、期末資本金額を消さない。
            If Framework.Library.NullReplace.NBool(HtsChihoRow.Item("KimatsuShihontoKbn")) = False Then
                '期末資本金等
                HtsChihoRow.Item("KimatsuShihonto") = ds.Tables("M_HtsBasicInfo").Rows(0)("KimatsuShihonTotal")
            End If

            '課税標準法人税額
            C06x38ARow.Item("KazeiHojinZei") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(HtsChihoRow.Item("KazeiStandardZeigaku")) + Framework.Library.NullReplace.NDec(HtsChihoRow.Item("KazeiStandardSpecialKojoGaku")) - Framework.Library.NullReplace.NDec(HtsChihoRow.Item("KazeiStandardKampuKojoGaku")) - Framework.Library.NullReplace.NDec(HtsChihoRow.Item("KazeiStandardTaishokuNenkinHojinZei")), -3)

            ' 連結
            If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn")) = "0" _
                    OrElse Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" Then
                ' For HojinKbn "0" or "4" with ShinkokuKbn "0" or "2",
                ' KakuteiToukiJigyoZeiChukanGaku is rebuilt from the four interim business-tax
                ' parts unless KakuteiToukiJigyoZeiGakuKbn is set; any other HojinKbn zeroes the
                ' three interim fields in the branch below instead.
                If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "0" _
                        OrElse Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "2" Then
                    '平成22年度税制改正の適用時期以降は、「納付か還付か」は関係なく納付発生として引き継ぐ
                    If Framework.Library.NullReplace.NBool(C06x38ARow.Item("KakuteiToukiJigyoZeiGakuKbn")) = False Then
                        ' Example: 120,000 + 30,000 + 15,000 + 0 gives 165,000; RoundDown with 0
                        ' digits only drops a fraction.
                        C06x38ARow.Item("KakuteiToukiJigyoZeiChukanGaku") = Framework.Library.Math.RoundDown( _
                            Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShotokuwariGaku")) + _
                            Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanFukakachiGaku")) + _
                            Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShihonGaku")) + _
                            Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShunyuGaku")) _
                            , 0)
                    End If
                End If
            ElseIf Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) <> "0" _
                    AndAlso Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) <> "4" Then
                'H23.3 個別No.71対応
                ' 単体・連1単3の場合以外はゼロにする。
                C06x38ARow.Item("KakuteiToukiHojinZeiwariChukanGaku") = 0D
                C06x38ARow.Item("KintowariKakuteiKintowariChukanGaku") = 0D
                C06x38ARow.Item("KakuteiToukiJigyoZeiChukanGaku") = 0D
            End If

            ' Derived only when YokukiChukanShinkokuYouhiKbn is not set. SeisanHojinKbn other than
            ' "0" gives False; otherwise, for ShinkokuKbn other than "2", it is True when
            ' GaikeiKazeiKbn is set or ShunyuGaku is non-zero, and in the remaining cases
            ' YokukiChukanShinkokuKbn is copied as it stands.
            If Not Framework.Library.NullReplace.NBool(C06x38ARow.Item("YokukiChukanShinkokuYouhiKbn")) Then
                If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn")) <> "0" Then
                    C06x38ARow.Item("YokukiChukanShinkokuYouhi") = False
                Else
                    If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) <> "2" Then
                        If (Framework.Library.NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("GaikeiKazeiKbn")) _
                                OrElse Framework.Library.NullReplace.NDec(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("ShunyuGaku")) <> 0) Then
                            C06x38ARow.Item("YokukiChukanShinkokuYouhi") = True
                        Else
                            C06x38ARow.Item("YokukiChukanShinkokuYouhi") = ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YokukiChukanShinkokuKbn")
                        End If
                    Else
                        C06x38ARow.Item("YokukiChukanShinkokuYouhi") = ds.Tables("M_HtsChihoBasicInfo").Rows(0)("YokukiChukanShinkokuKbn")
                    End If
                End If
            End If

            '法人税割額の計算
            If Framework.Library.NullReplace.NStr(C06x38ARow.Item("TodofukenCode")) = "13" Then
                '東京23区
                ds = Tokyo(C06x38ARow, C10Row, TokuteiRowTokubetsuku, TokuteiRowShichosonl, ds)
            Else
                '東京23区以外
                ds = TokyoIgai(C06x38ARow, C10Row, ds)
            End If

            ' 連結
            If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "0" _
                        OrElse Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                ' By here Tokyo or TokyoIgai has set HojinZeiwariGaku, BunkatsuKazeiGaku and
                ' ForeignHojinKojoGaku. For ShinkokuKbn "0" or "2" the confirmed amounts are taken
                ' straight from the interim ones; for other values the row keeps what it already
                ' holds.
                C06x38ARow.Item("KakuteiToukiHojinZeiwariGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("KakuteiToukiHojinZeiwariChukanGaku"))
                C06x38ARow("KintowariKakuteiKintowariGaku") = Framework.Library.NullReplace.NDec(C06x38ARow("KintowariKakuteiKintowariChukanGaku"))
            End If
            '法人税割額の差引計算
            C06x38ARow.Item("SashihikiHojinZeiwariGaku") = Framework.Library.Math.RoundDown( _
                                                                        Framework.Library.NullReplace.NDec(C06x38ARow.Item("HojinZeiwariGaku")) _
                                                                        - Framework.Library.NullReplace.NDec(C06x38ARow.Item("TokuteiKifuKojoGaku")) _
                                                                        - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ForeignShotokuKojoGaku")) _
                                                                        - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ForeignHojinKojoGaku")) _
                                                                        - Framework.Library.NullReplace.NDec(C06x38ARow.Item("KasoKeiriHojinZeiwariKojoGaku")), -2)

            ' SashihikiHojinZeiwariGaku above is HojinZeiwariGaku less four deductions, truncated
            ' below one hundred yen; SozeiHojin then takes off the confirmed amount and
            ' SozeiHojinZeiwariKojoGaku. Example: 48,765 less 1,000 gives 47,700; less 12,050
            ' confirmed gives 35,650, stored as 35,600.
            SozeiHojin = Framework.Library.NullReplace.NDec(C06x38ARow.Item("SashihikiHojinZeiwariGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("KakuteiToukiHojinZeiwariGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("SozeiHojinZeiwariKojoGaku"))
            ' A negative balance here is an overpaid interim amount; it is truncated below ten yen
            ' and later feeds KanpuchukanNofuGaku.
            If SozeiHojin < 0 Then
                C06x38ARow.Item("NofuHojinZeiwariGaku") = Framework.Library.Math.RoundDown(SozeiHojin, -1)
            Else
                C06x38ARow.Item("NofuHojinZeiwariGaku") = Framework.Library.Math.RoundDown(SozeiHojin, -2) '百円未満切捨て
            End If

            '均等割額の計算
            If Not Framework.Library.NullReplace.NBool(C06x38ARow.Item("KintowariNenKintowariGakuKbn")) Then
                If Framework.Library.NullReplace.NStr(C06x38ARow.Item("TodofukenCode")) = "13" Then
                    '東京２３区の場合
                    'C06x04x03に均等割額がある場合
                    If Framework.Library.NullReplace.NDec(ds.Tables("M_HtsC06x04x03").Rows(0)("KintowariGaku")) > 0 Then
                        C06x38ARow.Item("KintowariNenKintowariGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(ds.Tables("M_HtsC06x04x03").Rows(0)("KintowariGaku")), -2)
                    Else
                        ' Tokyo without a C06x04x03 amount falls back to the same month proration
                        ' as every other prefecture.
                        C06x38ARow.Item("KintowariNenKintowariGaku") = Framework.Library.Math.RoundDown(Framework.Library.Math.Divide(Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariNenGaku")) * Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariJimushoTsuki")), 12, 10), -2)
                    End If
                Else
                    '東京２３区以外の場合
                    C06x38ARow.Item("KintowariNenKintowariGaku") = Framework.Library.Math.RoundDown(Framework.Library.Math.Divide(Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariNenGaku")) * Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariJimushoTsuki")), 12, 10), -2)
                End If
            End If

            ' The confirmed Kintowari amount is taken off the yearly one; as with HojinZeiwari, a
            ' negative result is truncated below ten yen and any other below one hundred.
            SozeiKintowariHojin = Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariNenKintowariGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariKakuteiKintowariGaku"))
            If SozeiKintowariHojin < 0 Then
                C06x38ARow.Item("KintowariNofuKintowariGaku") = Framework.Library.Math.RoundDown(SozeiKintowariHojin, -1)
            Else
                C06x38ARow.Item("KintowariNofuKintowariGaku") = Framework.Library.Math.RoundDown(SozeiKintowariHojin, -2) '百円未満切捨て
            End If

            '還付中間納付額（No17)
            '還付中間納付額 ＝ 法人税割額から控除した中間納付額 ＋ 均等割額から控除した中間納付額
            If Not Framework.Library.NullReplace.NBool(C06x38ARow.Item("KanpuchukanNofuGakuKbn")) Then
                ' When KanpuchukanNofuGakuKbn is not set, the interim refund is rebuilt from zero
                ' as the sum of the negated negative parts: NofuHojinZeiwariGaku −3,000 with
                ' KintowariNofuKintowariGaku 500 gives 3,000. Business-tax and special-tax refunds
                ' are added to it further down.
                C06x38ARow.Item("KanpuchukanNofuGaku") = 0D

                'H23.7 個別No.74対応
                If Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuHojinZeiwariGaku")) < 0 OrElse Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariNofuKintowariGaku")) < 0 Then
                    If Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuHojinZeiwariGaku")) < 0 Then
                        ' Negating each negative part turns the refunds into a positive refund
                        ' total.
                        C06x38ARow.Item("KanpuchukanNofuGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("KanpuchukanNofuGaku")) + (Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuHojinZeiwariGaku")) * -1)
                    End If
                    If Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariNofuKintowariGaku")) < 0 Then
                        C06x38ARow.Item("KanpuchukanNofuGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("KanpuchukanNofuGaku")) + (Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariNofuKintowariGaku")) * -1)
                    End If
                Else
                    C06x38ARow.Item("KanpuchukanNofuGaku") = 0
                End If
            End If

            '納付道府県民税（No 23)
            If Not Framework.Library.NullReplace.NBool(C06x38ARow.Item("NofuDofukenminZeiKbn")) Then
                ' Cleared, then given only the parts that are zero or positive: HojinZeiwari
                ' 30,000 with Kintowari −5,000 gives 30,000; when both parts are negative it is
                ' set to 0, since those amounts went to KanpuchukanNofuGaku instead.
                C06x38ARow.Item("NofuDofukenminZei") = DBNull.Value

                '(法人税割額 >= 0 又は 均等割額 >= 0)なら（法人税割額 と 均等割額)の加算値
                'H23.7 個別No.74対応
                If Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuHojinZeiwariGaku")) >= 0 OrElse Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariNofuKintowariGaku")) >= 0 Then
                    If Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuHojinZeiwariGaku")) >= 0 Then
                        C06x38ARow.Item("NofuDofukenminZei") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuDofukenminZei")) + (Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuHojinZeiwariGaku")))
                    End If
                    If Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariNofuKintowariGaku")) >= 0 Then
                        C06x38ARow.Item("NofuDofukenminZei") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuDofukenminZei")) + (Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariNofuKintowariGaku")))
                    End If
                Else
                    C06x38ARow.Item("NofuDofukenminZei") = 0
                End If
            End If

            '差引道府県民税
            C06x38ARow.Item("SashihikiDofukenminZei") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuDofukenminZei")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("MikomiNofuZei"))

            '徴収猶予税額（法人税割額分）
            If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn")) = "1" _
                AndAlso Framework.Library.NullReplace.NStr(HtsChihoRow.Item("TodofukenBunkatukbn")) <> "0" _
                AndAlso Framework.Library.NullReplace.NBool(HtsChihoRow("ChoshuYuyoTekiyoKbn")) _
                AndAlso Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuHojinZeiwariGaku")) > 0 Then
                ' SashihikiDofukenminZei above is NofuDofukenminZei less MikomiNofuZei.
                ' ChoshuYuyoZeiGaku here is the HojinZeiwari payment only for ShinkokuKbn "1" with
                ' a prefecture split other than "0", ChoshuYuyoTekiyoKbn set and a positive
                ' payment; otherwise 0. Business and special tax are added to it near the end of
                ' the loop.
                C06x38ARow.Item("ChoshuYuyoZeiGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuHojinZeiwariGaku"))
            Else
                C06x38ARow.Item("ChoshuYuyoZeiGaku") = 0
            End If

            If Framework.Library.NullReplace.NStr(HtsChihoRow.Item("TodofukenBunkatukbn")) = "0" Then
                '分割なし
                ds = Hibunkatsu(C06x38ARow, ds, GaikeiHyojunKeigen)
            Else
                '分割あり
                If Framework.Library.NullReplace.NStr(HtsChihoRow.Item("TodofukenBunkatukbn")) <> "3" Then
                    ds = BunkatsuTekiyo(C06x38ARow, C10Row, ds, GaikeiHyojunKeigen)
                Else
                    '分割区分が3未確認課税の場合
                    ds = BunkatsuFutekiyo(C06x38ARow, C10Row, ds)
                End If
                ds = BunkatsuKyotsu(C06x38ARow, C10Row, ds)
            End If

            '事業税額Total
            If GaikeiHyojunKeigen Then
                ' The income part is read from ShotokuwariKeigenZeiGaku when GaikeiHyojunKeigen is
                ' set or the split is "3", because in those cases the routes above leave
                ' ShotokuwariZeiTotal at zero and put the tax in the Keigen field; otherwise
                ' ShotokuwariZeiTotal is used. The sum is truncated below one hundred yen.
                C06x38ARow.Item("JigyoZeiTotal") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariKeigenZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("FukakachiZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShunyuZeiGaku")), -2)
            Else
                '---▽---[個別No.95]
                If Framework.Library.NullReplace.NStr(HtsChihoRow.Item("TodofukenBunkatukbn")) <> "3" Then
                    C06x38ARow.Item("JigyoZeiTotal") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariZeiTotal")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("FukakachiZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShunyuZeiGaku")), -2)
                Else
                    C06x38ARow.Item("JigyoZeiTotal") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariKeigenZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("FukakachiZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShunyuZeiGaku")), -2)
                End If
                '---△---[個別No.95]
            End If

            '差引事業税額
            C06x38ARow.Item("SashihikiJigyoZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(C06x38ARow.Item("JigyoZeiTotal")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("JigyoTokuteiKifuKojoGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("KasoKeiriJigyoZeiKojoGaku")), -2)

            ' 連結
            If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "0" Then
                ' 単体
            Else
                'H23.5 連結確定申告（個別[4]　No.47　対応）
                '単体以外はクリアする
                C06x38ARow.Item("ChukanFukakachiGaku") = 0D
                C06x38ARow.Item("ChukanShihonGaku") = 0D
            End If

            ' 連結
            If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "0" OrElse Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn")) = "4" Then
                ' By here SashihikiJigyoZeiGaku is JigyoZeiTotal less the special-donation and
                ' KasoKeiri deductions, and rows whose HojinKbn is not "0" have had their interim
                ' added-value and capital amounts cleared. For HojinKbn "0" or "4", ShinkokuKbn
                ' other than "1" copies the interim total; "1" sums the four interim parts unless
                ' KakuteiToukiJigyoZeiGakuKbn is set.
                If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) <> "1" Then
                    C06x38ARow.Item("KakuteiToukiJigyoZeiGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("KakuteiToukiJigyoZeiChukanGaku"))
                ElseIf Not Framework.Library.NullReplace.NBool(C06x38ARow.Item("KakuteiToukiJigyoZeiGakuKbn")) Then
                    C06x38ARow.Item("KakuteiToukiJigyoZeiGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShotokuwariGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanFukakachiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShihonGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShunyuGaku"))
                End If
            End If

            'V18.0 中間納付の計算
            Dim SozeiJigyoZei As Decimal

            ' The business-tax balance after the confirmed amount and the treaty deduction sets
            ' NofuJigyoZeiGaku, with the same sign-based rounding as the other balances.
            SozeiJigyoZei = Framework.Library.NullReplace.NDec(C06x38ARow.Item("SashihikiJigyoZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("KakuteiToukiJigyoZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("SozeiJigyoZeiKojoGaku"))
            If SozeiJigyoZei < 0 Then
                C06x38ARow.Item("NofuJigyoZeiGaku") = Framework.Library.Math.RoundDown(SozeiJigyoZei, -1)
            Else
                C06x38ARow.Item("NofuJigyoZeiGaku") = Framework.Library.Math.RoundDown(SozeiJigyoZei, -2) '百円未満切捨て
            End If

            ' 事業税額（控除前）
            Dim JigyoShotokuwariZeiTotal2 As Decimal = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariZeiTotal"))
            ' The four business-tax parts are saved before the special-donation deduction is
            ' spread over them and written back after the payment breakdown, so the stored parts
            ' stay undeducted while the NofuJigyoZei* fields and the Kingaku_ helpers see the
            ' deducted ones.
            Dim JigyoShotokuwariKeigenZeiGaku2 As Decimal = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariKeigenZeiGaku"))
            ' A is the part of JigyoTokuteiKifuKojoGaku that the income parts could not absorb and
            ' is taken from FukakachiZeiGaku; B is what is still left after that and is taken from
            ' ShihonZeiGaku.
            Dim A As Decimal = 0
            Dim B As Decimal = 0
            Dim JigyoFukakachiZeiGaku2 As Decimal = Framework.Library.NullReplace.NDec(C06x38ARow.Item("FukakachiZeiGaku"))
            Dim JigyoShihonZeiGaku2 As Decimal = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku"))

            ' 特定寄付金額の所得割額等からの控除
            C06x38ARow.Item("ShotokuwariZeiTotal") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariZeiTotal")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("JigyoTokuteiKifuKojoGaku"))
            ' Each income field is reduced by the full deduction and floored at zero on its own.
            If Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariZeiTotal")) < 0 Then
                C06x38ARow.Item("ShotokuwariZeiTotal") = 0D
            End If
            C06x38ARow.Item("ShotokuwariKeigenZeiGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariKeigenZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("JigyoTokuteiKifuKojoGaku"))
            If Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariKeigenZeiGaku")) < 0 Then
                C06x38ARow.Item("ShotokuwariKeigenZeiGaku") = 0D
            End If

            ' Example: ShotokuwariZeiTotal 300, ShotokuwariKeigenZeiGaku 0, deduction 500. Both
            ' income fields become 0, A = 500 − 300 = 200, FukakachiZeiGaku 150 drops to 0, B =
            ' 200 − 150 = 50, and ShihonZeiGaku falls by 50.
            If 0 <= (JigyoShotokuwariZeiTotal2 + JigyoShotokuwariKeigenZeiGaku2 - Framework.Library.NullReplace.NDec(C06x38ARow.Item("JigyoTokuteiKifuKojoGaku"))) Then
                A = 0
            Else
                A = Framework.Library.NullReplace.NDec(C06x38ARow.Item("JigyoTokuteiKifuKojoGaku")) - (JigyoShotokuwariZeiTotal2 + JigyoShotokuwariKeigenZeiGaku2)
            End If
            C06x38ARow("FukakachiZeiGaku") = Framework.Library.NullReplace.NDec(C06x38ARow("FukakachiZeiGaku")) - A

            If Framework.Library.NullReplace.NDec(C06x38ARow("FukakachiZeiGaku")) < 0 Then
                C06x38ARow("FukakachiZeiGaku") = 0D
            End If
            If 0 <= (JigyoFukakachiZeiGaku2 - A) Then
                B = 0
            Else
                B = A - JigyoFukakachiZeiGaku2
            End If

            C06x38ARow.Item("ShihonZeiGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) - B
            ' C is the balance formula again on the same three fields, so NofuJigyoZeiGaku keeps
            ' the sign-based rounding: −12,345 is truncated below ten yen and 12,345 becomes
            ' 12,300.
            Dim C As Decimal = Framework.Library.NullReplace.NDec(C06x38ARow.Item("SashihikiJigyoZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("KakuteiToukiJigyoZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("SozeiJigyoZeiKojoGaku"))
            If C < 0 Then
                C06x38ARow.Item("NofuJigyoZeiGaku") = Framework.Library.Math.RoundDown(C, -1)
            Else
                C06x38ARow.Item("NofuJigyoZeiGaku") = Framework.Library.Math.RoundDown(C, -2) '百円未満切捨て
            End If

            ' The six helper values are computed once from the deducted row; the three breakdowns
            ' below only write NofuJigyoZei* fields, which the helpers do not read.
            Dim KingakuA As Decimal
            Dim KingakuB As Decimal
            Dim KingakuC As Decimal
            Dim KingakuD As Decimal
            Dim KingakuE As Decimal
            Dim KingakuF As Decimal

            KingakuA = Kingaku_A(C06x38ARow)
            KingakuB = Kingaku_B(C06x38ARow)
            KingakuC = Kingaku_C(C06x38ARow)
            KingakuD = Kingaku_D(C06x38ARow)
            KingakuE = Kingaku_E(C06x38ARow)
            KingakuF = Kingaku_F(C06x38ARow)

            ' 納付事業税額（所得割額）
            If Framework.Library.NullReplace.NBool(C06x38ARow.Item("NofuJigyoZeiShotokuwariGakuKbn")) = False Then
                ' Income part of the payment, derived unless NofuJigyoZeiShotokuwariGakuKbn is
                ' set. With D the deducted income total: above its interim, the part pays A when A
                ' is positive and 0 otherwise; positive but not above, D less interim; D zero or
                ' negative refunds the whole interim. Example: D 500,000, interim 200,000, treaty
                ' 0 gives 300,000.
                If KingakuD > 0 Then
                    If (KingakuD - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShotokuwariGaku"))) > 0 Then
                        If KingakuA > 0 Then
                            C06x38ARow.Item("NofuJigyoZeiShotokuwariGaku") = KingakuA
                        Else
                            C06x38ARow.Item("NofuJigyoZeiShotokuwariGaku") = 0D
                        End If
                    Else
                        C06x38ARow.Item("NofuJigyoZeiShotokuwariGaku") = KingakuD - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShotokuwariGaku"))
                    End If
                Else
                    C06x38ARow.Item("NofuJigyoZeiShotokuwariGaku") = 0 - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShotokuwariGaku"))
                End If

                ' Only positive results are truncated below one hundred yen; refunds keep their
                ' exact value.
                If Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuJigyoZeiShotokuwariGaku")) > 0 Then
                    C06x38ARow.Item("NofuJigyoZeiShotokuwariGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(C06x38ARow("NofuJigyoZeiShotokuwariGaku")), -2)
                End If
            End If

            ' 納付事業税額（付加価値額）
            If Framework.Library.NullReplace.NBool(C06x38ARow.Item("NofuJigyoZeiFukakachiGakuKbn")) = False Then
                ' Added-value part. If income covers its interim and A is positive, it pays
                ' FukakachiZeiGaku less its interim; otherwise B, which carries A's shortfall, is
                ' paid when positive. If income does not cover its interim, a non-positive
                ' added-value balance is used as is, else C when positive. Example: D 100, income
                ' interim 50, treaty 80 give A −30; added value 200 less interim 100 gives B 70.
                If KingakuD > 0 Then
                    If (KingakuD - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShotokuwariGaku"))) > 0 Then
                        If KingakuA > 0 Then
                            C06x38ARow.Item("NofuJigyoZeiFukakachiGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("FukakachiZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanFukakachiGaku"))
                        ElseIf KingakuB > 0 Then
                            C06x38ARow.Item("NofuJigyoZeiFukakachiGaku") = KingakuB
                        Else
                            C06x38ARow.Item("NofuJigyoZeiFukakachiGaku") = 0D
                        End If
                    ElseIf (Framework.Library.NullReplace.NDec(C06x38ARow.Item("FukakachiZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanFukakachiGaku"))) <= 0 Then
                        C06x38ARow.Item("NofuJigyoZeiFukakachiGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("FukakachiZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanFukakachiGaku"))
                    ElseIf KingakuC > 0 Then
                        C06x38ARow.Item("NofuJigyoZeiFukakachiGaku") = KingakuC
                    Else
                        C06x38ARow.Item("NofuJigyoZeiFukakachiGaku") = 0D
                    End If
                ElseIf KingakuF > 0 Then
                    ' When D is zero or negative the route uses F and E, which add D to the
                    ' added-value amount, with the same pay-or-refund pattern as the income part.
                    If (KingakuF - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanFukakachiGaku"))) > 0 Then
                        If KingakuE > 0 Then
                            C06x38ARow.Item("NofuJigyoZeiFukakachiGaku") = KingakuE
                        Else
                            C06x38ARow.Item("NofuJigyoZeiFukakachiGaku") = 0D
                        End If
                    Else
                        C06x38ARow.Item("NofuJigyoZeiFukakachiGaku") = KingakuF - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanFukakachiGaku"))
                    End If
                Else
                    ' Neither income nor added value leaves anything: the whole added-value
                    ' interim is refunded.
                    C06x38ARow.Item("NofuJigyoZeiFukakachiGaku") = 0 - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanFukakachiGaku"))
                End If

                If Framework.Library.NullReplace.NDec(C06x38ARow("NofuJigyoZeiFukakachiGaku")) > 0 Then
                    C06x38ARow.Item("NofuJigyoZeiFukakachiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(C06x38ARow("NofuJigyoZeiFukakachiGaku")), -2)
                End If
            End If

            ' 納付事業税額（資本割額）
            If Framework.Library.NullReplace.NBool(C06x38ARow.Item("NofuJigyoZeiShihonGakuKbn")) = False Then
                ' Capital part: always ShihonZeiGaku less ChukanShihonGaku, adjusted by what the
                ' earlier parts could not absorb. When the route's value (B, C, E or F) is not
                ' positive it is added, and in the two branches where the earlier part became a
                ' refund the treaty deduction is taken here instead. Example with B −20: 500 − 100
                ' − 20 = 380.
                If KingakuD > 0 Then
                    If (KingakuD - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShotokuwariGaku"))) > 0 Then
                        If KingakuA > 0 Then
                            C06x38ARow.Item("NofuJigyoZeiShihonGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShihonGaku"))
                        ElseIf KingakuB > 0 Then
                            C06x38ARow.Item("NofuJigyoZeiShihonGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShihonGaku"))
                        Else
                            C06x38ARow.Item("NofuJigyoZeiShihonGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShihonGaku")) + KingakuB
                        End If
                    ElseIf (Framework.Library.NullReplace.NDec(C06x38ARow.Item("FukakachiZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanFukakachiGaku"))) <= 0 Then
                        C06x38ARow.Item("NofuJigyoZeiShihonGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShihonGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("SozeiJigyoZeiKojoGaku"))
                    ElseIf KingakuC > 0 Then
                        C06x38ARow.Item("NofuJigyoZeiShihonGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShihonGaku"))
                    Else
                        C06x38ARow.Item("NofuJigyoZeiShihonGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShihonGaku")) + KingakuC
                    End If
                ElseIf KingakuF > 0 Then
                    If (KingakuF - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanFukakachiGaku"))) > 0 Then
                        If KingakuE > 0 Then
                            C06x38ARow.Item("NofuJigyoZeiShihonGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShihonGaku"))
                        Else
                            C06x38ARow.Item("NofuJigyoZeiShihonGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShihonGaku")) + KingakuE
                        End If
                    Else
                        C06x38ARow.Item("NofuJigyoZeiShihonGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShihonGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("SozeiJigyoZeiKojoGaku"))
                    End If
                Else
                    C06x38ARow.Item("NofuJigyoZeiShihonGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShihonZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChukanShihonGaku")) + KingakuF
                End If

                ' As with the other parts, only a positive payment is truncated below one hundred
                ' yen.
                If Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuJigyoZeiShihonGaku")) > 0 Then
                    C06x38ARow.Item("NofuJigyoZeiShihonGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuJigyoZeiShihonGaku")), -2)
                End If
            End If

            'V18.0 納付計算後の後処理
            '控除前の事業税額に戻す
            C06x38ARow.Item("ShotokuwariZeiTotal") = JigyoShotokuwariZeiTotal2
            ' With the saved parts restored, the stored business-tax parts are the undeducted
            ' ones; SashihikiJigyoZei next is NofuJigyoZeiGaku less NofuJigyoZeiMikomiGaku.
            C06x38ARow.Item("ShotokuwariKeigenZeiGaku") = JigyoShotokuwariKeigenZeiGaku2
            ' 付加価値額割額
            C06x38ARow("FukakachiZeiGaku") = JigyoFukakachiZeiGaku2
            '資本割額
            C06x38ARow.Item("ShihonZeiGaku") = JigyoShihonZeiGaku2

            '差引計算（H17.4改正対応）
            C06x38ARow.Item("SashihikiJigyoZei") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuJigyoZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuJigyoZeiMikomiGaku"))

            'C06x14表の該当行を検索
            Dim Ix01 As Integer = 0
            If Framework.Library.NullReplace.NBool(C06x38ARow.Item("ChohyoSakuseiKbn")) Then
                Do While Ix01 < ds.Tables("M_HtsC06x14").Rows.Count
                    If Framework.Library.NullReplace.NStr(C06x38ARow("TodofukenCode")) = Framework.Library.NullReplace.NStr(ds.Tables("M_HtsC06x14").Rows(Ix01)("TodofukenCode")) Then
                        Exit Do
                    End If
                    Ix01 += 1
                Loop
            End If

            ' Uses the restored, undeducted income fields: 412,345 + 0 becomes 412,300.
            ' ShotokuwariZeigaku below is that base × ShotokuwariZeiritsu ÷ 100, truncated below
            ' one hundred yen, so a rate of 10 gives 41,230, stored as 41,200.
            If Not Framework.Library.NullReplace.NBool(C06x38ARow.Item("ChohyoSakuseiKbn")) Then
                'C06 標準税率課税標準額
                C06x38ARow.Item("ShotokuwariKazei") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariZeiTotal")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariKeigenZeiGaku")), -2)
            ElseIf Framework.Library.NullReplace.NBool(C06x38ARow.Item("ChohyoSakuseiKbn")) Then
                'C06x14.KijunhojinTotalのコピー
                C06x38ARow.Item("ShotokuwariKazei") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(ds.Tables("M_HtsC06x14").Rows(Ix01).Item("KijunhojinTotal")) + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsC06x14").Rows(Ix01).Item("KeigenKijunhojin")), -2)
            End If

            'C06 所得割額
            C06x38ARow.Item("ShotokuwariZeigaku") = Framework.Library.Math.RoundDown(Framework.Library.Math.Divide(Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariKazei")) * Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariZeiritsu")), 100, 10), -2)

            ' ShunyuwariKazei follows the same switch. The revenue tax and the income tax then add
            ' up to TotalChihohojin, from which KasokeiriKojogaku is taken for
            ' SashihikiTokubetsuZeiGaku, each truncated below one hundred yen.
            If Not Framework.Library.NullReplace.NBool(C06x38ARow.Item("ChohyoSakuseiKbn")) Then
                '課税標準額
                C06x38ARow.Item("ShunyuwariKazei") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShunyuZeiGaku")), -2)
            ElseIf Framework.Library.NullReplace.NBool(C06x38ARow.Item("ChohyoSakuseiKbn")) Then
                '課税標準額
                C06x38ARow.Item("ShunyuwariKazei") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(ds.Tables("M_HtsC06x14").Rows(Ix01).Item("ShunyugakuKijunhojin")), -2)
            End If

            '   収入割額の計算
            C06x38ARow.Item("ShunyuwariZeigaku") = Framework.Library.Math.RoundDown(Framework.Library.Math.Divide(Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShunyuwariKazei")) * Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShunyuwariZeiritsu")), 100, 10), -2)

            'C06 合計額
            C06x38ARow.Item("TotalChihohojin") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShotokuwariZeigaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("ShunyuwariZeigaku")), -2)

            'C06 差引特別税額の計算
            C06x38ARow("SashihikiTokubetsuZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(C06x38ARow("TotalChihohojin")) - Framework.Library.NullReplace.NDec(C06x38ARow("KasokeiriKojogaku")), -2)

            ' 連結
            If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "0" OrElse Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                ' For ShinkokuKbn "0" or "2", TokiChihohojin is copied from TokiChihohojinUp;
                ' other values keep the stored TokiChihohojin. SozeiChiho takes that and
                ' SozeiJoyakuKojogaku off the difference, with the same sign-based rounding, and
                ' Sashihiki is the result less MikomiNofuGaku.
                C06x38ARow.Item("TokiChihohojin") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("TokiChihohojinUp"))
            End If
            SozeiChiho = Framework.Library.NullReplace.NDec(C06x38ARow("SashihikiTokubetsuZeiGaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("TokiChihohojin")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("SozeiJoyakuKojogaku"))
            If SozeiChiho < 0 Then
                C06x38ARow.Item("NofusubekiTokubetsuzeigaku") = Framework.Library.Math.RoundDown(SozeiChiho, -1)
            Else
                C06x38ARow.Item("NofusubekiTokubetsuzeigaku") = Framework.Library.Math.RoundDown(SozeiChiho, -2)  '百円未満切捨て 
            End If

            '   差引額の計算
            C06x38ARow.Item("Sashihiki") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofusubekiTokubetsuzeigaku")) - Framework.Library.NullReplace.NDec(C06x38ARow.Item("MikomiNofuGaku"))

            ' When KanpuchukanNofuGakuKbn is not set and business tax plus special tax payable are
            ' negative together, their negated sum joins the interim refund: −8,000 and 1,500 add
            ' 6,500. A negative part offset by a larger positive one adds nothing.
            If Not Framework.Library.NullReplace.NBool(C06x38ARow.Item("KanpuchukanNofuGakuKbn")) AndAlso Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuJigyoZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofusubekiTokubetsuzeigaku")) < 0 Then
                C06x38ARow.Item("KanpuchukanNofuGaku") = (Framework.Library.NullReplace.NDec(C06x38ARow.Item("KanpuchukanNofuGaku")) + ((Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuJigyoZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofusubekiTokubetsuzeigaku"))) * -1))
            End If
            ' 連結
            If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "1" Then
                '分割ありの場合
                If Framework.Library.NullReplace.NStr(HtsChihoRow.Item("TodofukenBunkatukbn")) <> "0" _
                        AndAlso Framework.Library.NullReplace.NBool(HtsChihoRow("ChoshuYuyoTekiyoKbn")) Then
                    ' For ShinkokuKbn "1" with a split and ChoshuYuyoTekiyoKbn set, each positive
                    ' one of NofuJigyoZeiGaku and NofusubekiTokubetsuzeigaku is added on top of
                    ' the HojinZeiwari amount set earlier; negative ones add nothing.
                    If Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuJigyoZeiGaku")) > 0 Then
                        If Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofusubekiTokubetsuzeigaku")) > 0 Then
                            C06x38ARow.Item("ChoshuYuyoZeiGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChoshuYuyoZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuJigyoZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofusubekiTokubetsuzeigaku"))
                        Else
                            C06x38ARow.Item("ChoshuYuyoZeiGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChoshuYuyoZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuJigyoZeiGaku"))
                        End If
                    Else
                        If Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofusubekiTokubetsuzeigaku")) > 0 Then
                            C06x38ARow.Item("ChoshuYuyoZeiGaku") = Framework.Library.NullReplace.NDec(C06x38ARow.Item("ChoshuYuyoZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofusubekiTokubetsuzeigaku"))
                        End If
                    End If
                End If
            End If

            '道府県中間納付額の集計
            If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                ' DofuChukanNofu and JgyoChukanzei are sums over all M_HtsC06 rows, started from
                ' the values cleared before the loop. For ShinkokuKbn "2" they take this run's
                ' payable amounts; for any other value, the interim amounts already recorded on
                ' the row.
                HtsChihoRow.Item("DofuChukanNofu") = Framework.Library.NullReplace.NDec(HtsChihoRow.Item("DofuChukanNofu")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuHojinZeiwariGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariNofuKintowariGaku"))
            Else
                HtsChihoRow.Item("DofuChukanNofu") = Framework.Library.NullReplace.NDec(HtsChihoRow.Item("DofuChukanNofu")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("KakuteiToukiHojinZeiwariChukanGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("KintowariKakuteiKintowariChukanGaku"))
            End If
            '事業中間納付額の集計
            If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" Then
                ' The business-side total pairs business tax with special tax: payable amounts for
                ' ShinkokuKbn "2", otherwise KakuteiToukiJigyoZeiChukanGaku plus TokiChihohojinUp.
                HtsChihoRow.Item("JgyoChukanzei") = Framework.Library.NullReplace.NDec(HtsChihoRow.Item("JgyoChukanzei")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofuJigyoZeiGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("NofusubekiTokubetsuzeigaku"))
            Else
                HtsChihoRow.Item("JgyoChukanzei") = Framework.Library.NullReplace.NDec(HtsChihoRow.Item("JgyoChukanzei")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("KakuteiToukiJigyoZeiChukanGaku")) + Framework.Library.NullReplace.NDec(C06x38ARow.Item("TokiChihohojinUp"))
            End If

            '中間申告以外の場合、確定納付額・還付額を集計
            If Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) <> "2" Then
                ' Confirmed payment and refund totals are gathered only for ShinkokuKbn other than
                ' "2", once every field of this row is final.
                ds = ChuKanShinkokuIgai(C06x38ARow, HonshaZenIgai, ds, UserContext)
            End If
        Next

        ' The rows of the passed DataSet are changed in place and the same DataSet is returned.
        Return ds
    End Function

    ''' <summary>
    ''' 東京２３区
    ''' </summary>
    ''' <param name="row">
    ''' HTS用項目：C06x38.道府県名
    ''' </param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Tokyo( _
            ByVal row As DataRow, _
            ByVal Seizo_HiseizoRow As DataRow, _
            ByVal TokubetsuRow As DataRow, _
            ByVal ShichosonRow As DataRow, _
            ByVal ds As DataSet) _
        As DataSet

        Dim HtsChihoRow As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)

        If Framework.Library.NullReplace.NInt(HtsChihoRow("TokubetukuNinzu")) > 0 _
            AndAlso Framework.Library.NullReplace.NInt(HtsChihoRow("TokubetukuIgaiNinzu")) = 0 Then
            '特別区のみに事業所がある場合
            row("HojinZeiwariRitsu") = Framework.Library.NullReplace.NDec(row("TokyoSpecialKazeiRitsu"))
        ElseIf Framework.Library.NullReplace.NInt(HtsChihoRow("TokubetukuNinzu")) = 0 _
            AndAlso Framework.Library.NullReplace.NInt(HtsChihoRow("TokubetukuIgaiNinzu")) > 0 Then
            '特別区以外のみに事業所がある場合
            row("HojinZeiwariRitsu") = Framework.Library.NullReplace.NDec(row("TokyoshichosonlKazeiRitsu"))
        ElseIf Framework.Library.NullReplace.NInt(HtsChihoRow("TokubetukuNinzu")) > 0 _
            AndAlso Framework.Library.NullReplace.NInt(HtsChihoRow("TokubetukuIgaiNinzu")) > 0 Then
            '特別区、特別区以外に事業所がある場合
            row("HojinZeiwariRitsu") = 0
        End If

        ' BunkatsuKazeiGaku is 0 when KazeiHojinZei is not positive or the split is "0" or "4";
        ' otherwise it is the C10 row's DofukenBunkatsuStandard, held in thousands of yen, times
        ' 1000: 5,432 becomes 5,432,000.
        If Framework.Library.NullReplace.NDec(row("KazeiHojinZei")) <= 0 Then
            row("BunkatsuKazeiGaku") = 0D
        ElseIf Framework.Library.NullReplace.NStr(HtsChihoRow("TodofukenBunkatukbn")) = "0" Then
            row("BunkatsuKazeiGaku") = 0D
        ElseIf Framework.Library.NullReplace.NStr(HtsChihoRow("TodofukenBunkatukbn")) = "4" Then
            row("BunkatsuKazeiGaku") = 0D
        Else
            row("BunkatsuKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(Seizo_HiseizoRow("DofukenBunkatsuStandard")) * 1000, -3)
        End If

        ' Derived unless ForeignHojinKojoGakuKbn is set: 0 when neither area has staff; unsplit
        ' takes TokiKojoForeignZeiJodan from row 0 of M_HtsC07x02; split adds the two special-ward
        ' fields of that row to the first "13" detail row by MeisaiID.
        If Not Framework.Library.NullReplace.NBool(row("ForeignHojinKojoGakuKbn")) Then
            '特別区内で０人、特別区以外で０人の場合
            If Framework.Library.NullReplace.NInt(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TokubetukuNinzu")) = 0 _
                AndAlso Framework.Library.NullReplace.NInt(ds.Tables("M_HtsChihoBasicInfo").Rows(0)("TokubetukuIgaiNinzu")) = 0 Then
                row("ForeignHojinKojoGaku") = 0D
            ElseIf Framework.Library.NullReplace.NStr(HtsChihoRow("TodofukenBunkatukbn")).Equals("0") _
            OrElse Framework.Library.NullReplace.NStr(HtsChihoRow("TodofukenBunkatukbn")).Equals("4") Then
                '分割なし
                row("ForeignHojinKojoGaku") = ds.Tables("M_HtsC07x02").Rows(0)("TokiKojoForeignZeiJodan")
            Else
                '分割あり
                Dim DrYushi() As DataRow = ds.Tables("M_HtsC07x02Sono2Meisai").Select(String.Format("TodofukenCode = '13'"), "MeisaiID ASC")
                ' The If adds 0 when no detail row for "13" exists, so the empty result is never
                ' indexed.
                row("ForeignHojinKojoGaku") = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialTodofukenKojoForeignZei")) + Framework.Library.NullReplace.NDec(ds.Tables("M_HtsC07x02").Rows(0).Item("SpecialShichosonKojoForeignZei")) + If(DrYushi.Length = 0, 0D, Framework.Library.NullReplace.NDec(DrYushi(0).Item("TodofukenKojoForeignZei")))
            End If
        End If

        '各都道府県で固定
        row("HojinZeiwariGaku") = 0D
        '特別区(従業者割額)
        If Framework.Library.NullReplace.NInt(HtsChihoRow("TokubetukuNinzu")) = 0 Then
            ' HojinZeiwariGaku was reset to 0 just above and is built as the sum of the two area
            ' parts, each added only when KazeiHojinZei is positive; with no special-ward staff
            ' that part's base and tax are 0.
            row("TokyoSpecialKazeiGaku") = 0
            row("TokyoSpecialKazeiZei") = 0
        Else
            ' When every staff member counted in JyuminzeiBunkatuKijyunSoninzu is in the special
            ' wards, the base is KazeiStandardHojinSashihikiTotal truncated below one thousand
            ' yen; otherwise it is the special-ward row's DofukenBunkatsuStandard × 1000. The tax
            ' is base × TokyoSpecialKazeiRitsu ÷ 100 to whole yen: 1,234,000 at 7 gives 86,380.
            If Framework.Library.NullReplace.NInt(HtsChihoRow("TokubetukuNinzu")) = Framework.Library.NullReplace.NDec(HtsChihoRow("JyuminzeiBunkatuKijyunSoninzu")) Then
                '特別区内が全従業者数である場合
                row("TokyoSpecialKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(HtsChihoRow("KazeiStandardHojinSashihikiTotal")), -3)
            Else
                '分割計算(特別区)
                row("TokyoSpecialKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(TokubetsuRow.Item("DofukenBunkatsuStandard")) * 1000, -3)
            End If

            '課税標準額×法人税割の税率
            row("TokyoSpecialKazeiZei") = Framework.Library.Math.RoundDown((Framework.Library.NullReplace.NDec(row("TokyoSpecialKazeiGaku")) * Framework.Library.NullReplace.NDec(row("TokyoSpecialKazeiRitsu"))) / 100, 0)

            '本社分法人税割額
            If Framework.Library.NullReplace.NDec(row("KazeiHojinZei")) > 0 Then
                row("HojinZeiwariGaku") = Framework.Library.NullReplace.NDec(row("HojinZeiwariGaku")) + Framework.Library.NullReplace.NDec(row("TokyoSpecialKazeiZei"))
            End If
        End If
        '特別区以外(従業者割額)
        If Framework.Library.NullReplace.NInt(HtsChihoRow("TokubetukuIgaiNinzu")) = 0 Then
            ' The other-area part mirrors the special-ward part, using ShichosonRow and
            ' TokyoshichosonlKazeiRitsu instead.
            row("TokyoshichosonKazeiGaku") = 0D
            row("TokyoshichosonlKazeiZei") = 0D
        Else
            If Framework.Library.NullReplace.NInt(HtsChihoRow("TokubetukuIgaiNinzu")) = Framework.Library.NullReplace.NInt(HtsChihoRow("JyuminzeiBunkatuKijyunSoninzu")) Then
                '特別区以外が全従業者数である場合
                row("TokyoshichosonKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(HtsChihoRow("KazeiStandardHojinSashihikiTotal")), -3)
            Else
                '分割計算(特別区以外)
                row("TokyoshichosonKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(ShichosonRow.Item("DofukenBunkatsuStandard")) * 1000, -3)
            End If

            '課税標準額×法人税割の税率
            row("TokyoshichosonlKazeiZei") = Framework.Library.Math.RoundDown((Framework.Library.NullReplace.NDec(row("TokyoshichosonKazeiGaku")) * Framework.Library.NullReplace.NDec(row("TokyoshichosonlKazeiRitsu"))) / 100, 0)

            '本社分法人税割額
            If Framework.Library.NullReplace.NDec(row("KazeiHojinZei")) > 0 Then
                row("HojinZeiwariGaku") = Framework.Library.NullReplace.NDec(row("HojinZeiwariGaku")) + Framework.Library.NullReplace.NDec(row("TokyoshichosonlKazeiZei"))
            End If
        End If
        ' Only the row's fields change; the DataSet passes through as given.
        Return ds
    End Function

    ''' <summary>
    ''' 東京２３区以外
    ''' </summary>
    ''' <param name="row">
    ''' </param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function TokyoIgai( _
            ByVal row As DataRow, _
            ByVal Seizo_HiseizoRow As DataRow, _
            ByVal ds As DataSet) _
        As DataSet

        ' Fills the HojinZeiwari fields for every row other than "13", using a single base for the
        ' prefecture instead of Tokyo's two areas.
        Dim HtsChihoRow As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)

        ' 分割基準の設定
        If Framework.Library.NullReplace.NDec(row("KazeiHojinZei")) <= 0 Then
            row("BunkatsuKazeiGaku") = 0D
        ElseIf Framework.Library.NullReplace.NStr(HtsChihoRow("TodofukenBunkatukbn")) = "0" Then
            row("BunkatsuKazeiGaku") = 0D
        ElseIf Framework.Library.NullReplace.NStr(HtsChihoRow("TodofukenBunkatukbn")) = "4" Then
            row("BunkatsuKazeiGaku") = 0D
        Else
            ' Same rule as in Tokyo: the C10 row's amount in thousands of yen, times 1000.
            row("BunkatsuKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(Seizo_HiseizoRow("DofukenBunkatsuStandard")) * 1000, -3)
        End If

        '当該道府県の事業所の住民税
        Dim HtsJigyoshoInfoRows() As DataRow = ds.Tables("M_HtsJigyoshoInfo").Select("", "ShichosonCode Asc")
        Dim JuminzeiTotal As Decimal = 0
        For Each jAddress As DataRow In HtsJigyoshoInfoRows
            ' The first two characters of ShichosonCode serve as the prefecture code for the
            ' comparison.
            If Framework.Library.NullReplace.NStr(row("TodofukenCode")).Equals(Framework.Library.NullReplace.NStr(jAddress.Item("ShichosonCode")).Substring(0, 2)) Then
                JuminzeiTotal += Framework.Library.NullReplace.NDec(jAddress.Item("Juminzei"))
            End If
        Next

        ' Unsplit ("0" or "4") taxes KazeiHojinZei, split taxes BunkatsuKazeiGaku, each ×
        ' HojinZeiwariRitsu ÷ 100 to whole yen: 1,234,000 at 1 gives 12,340.
        If Framework.Library.NullReplace.NStr(HtsChihoRow("TodofukenBunkatukbn")) = "0" _
        OrElse Framework.Library.NullReplace.NStr(HtsChihoRow("TodofukenBunkatukbn")) = "4" Then

            If JuminzeiTotal = 0 Then
                row("HojinZeiwariGaku") = 0D
            Else
                row("HojinZeiwariGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("KazeiHojinZei")) * Framework.Library.NullReplace.NDec(row("HojinZeiwariRitsu")) / 100, 0)
            End If
        Else
            row("HojinZeiwariGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("BunkatsuKazeiGaku")) * Framework.Library.NullReplace.NDec(row("HojinZeiwariRitsu")) / 100, 0)
        End If

        If Not Framework.Library.NullReplace.NBool(row("ForeignHojinKojoGakuKbn")) Then
            If JuminzeiTotal = 0 Then
                row("ForeignHojinKojoGaku") = 0D
            ElseIf Framework.Library.NullReplace.NStr(HtsChihoRow("TodofukenBunkatukbn")).Equals("0") _
            OrElse Framework.Library.NullReplace.NStr(HtsChihoRow("TodofukenBunkatukbn")).Equals("4") Then
                '分割なし
                row("ForeignHojinKojoGaku") = ds.Tables("M_HtsC07x02").Rows(0)("TokiKojoForeignZeiJodan")
            Else
                '分割あり
                Dim DrYushi() As DataRow = ds.Tables("M_HtsC07x02Sono2Meisai").Select(String.Format("TodofukenCode = '{0}'", Framework.Library.NullReplace.NStr(row("TodofukenCode"))), "MeisaiID ASC")
                row("ForeignHojinKojoGaku") = If(DrYushi.Length = 0, 0D, Framework.Library.NullReplace.NDec(DrYushi(0).Item("TodofukenKojoForeignZei")))
            End If
        End If

        Return ds
    End Function

    ''' <summary>
    ''' 分割なしの計算
    ''' </summary>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Hibunkatsu( _
            ByVal row As DataRow, _
            ByVal ds As DataSet, _
            ByVal GaikeiHyojunKeigenFlag As Boolean) _
        As DataSet

        ' Fills the business-tax parts of one row from whole, unsplit amounts: the income part in
        ' brackets from ShotokuwariSogakuKazeiGaku, added value and capital from M_HtsC06x05x02,
        ' and revenue from ShunyuGaku.
        Dim HtsChihoRow As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)

        ' The bracket limits are prorated by JigyoNendoTsukiRoundUp months: for 6 months,
        ' 4,000,000 × 6 ÷ 12 = 2,000,000 and 8,000,000 × 6 ÷ 12 = 4,000,000; the third limit,
        ' 10000 × 10000 × 10 = 1,000,000,000, is scaled the same way.
        Dim KeigenKijyunGendogaku400 As Decimal = Framework.Library.Math.Divide(400 * 10000 * Framework.Library.NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundUp")), 12, 10)
        Dim KeigenKijyunGendogaku800 As Decimal = Framework.Library.Math.Divide(800 * 10000 * Framework.Library.NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundUp")), 12, 10)
        Dim KeigenKijyunGendogaku100M As Decimal = Framework.Library.Math.Divide(10000 * 10000 * 10 * Framework.Library.NullReplace.NDec(ds.Tables("M_HtsBasicInfo").Rows(0).Item("JigyoNendoTsukiRoundUp")), 12, 10)

        ' All ten income fields are zeroed first, so a row whose ShotokuwariSogakuKazeiGaku is not
        ' positive ends with zeros rather than with values from an earlier run.
        row("Shotokuwari400UnderKazeiGaku") = 0D
        row("Shotokuwari400UnderZeiGaku") = 0D
        row("Shotokuwari800UnderKazeiGaku") = 0D
        row("Shotokuwari800UnderZeiGaku") = 0D
        row("Shotokuwari800OverKazeiGaku") = 0D
        row("Shotokuwari800OverZeiGaku") = 0D
        row("ShotokuwariKazeiTotalGaku") = 0D
        row("ShotokuwariZeiTotal") = 0D
        row("ShotokuwariKeigenKazeiGaku") = 0D
        row("ShotokuwariKeigenZeiGaku") = 0D
        If Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) > 0 Then
            ' Under GaikeiHyojunKeigenFlag the brackets stay empty and the whole amount goes into
            ' ShotokuwariKeigenKazeiGaku further down.
            If GaikeiHyojunKeigenFlag Then
                row("Shotokuwari400UnderKazeiGaku") = 0D
                row("Shotokuwari800UnderKazeiGaku") = 0D
                row("Shotokuwari800OverKazeiGaku") = 0D
            Else
                '400万円以下の課税標準額の計算（事業年度の月数で按分）
                If Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) > KeigenKijyunGendogaku400 Then
                    ' The lowest bracket is the smaller of the amount and the prorated limit,
                    ' truncated below one thousand yen.
                    row("Shotokuwari400UnderKazeiGaku") = Framework.Library.Math.RoundDown(KeigenKijyunGendogaku400, -3)
                Else
                    row("Shotokuwari400UnderKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")), -3)
                End If

                '法人区分
                Dim hojinKbn As String = Framework.Library.NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn"))
                ' HojinKbn "0" or "1" uses three brackets; over 12 months, 9,500,000 splits into
                ' 4,000,000, 4,000,000 and 1,500,000, and 5,000,000 into 4,000,000, 1,000,000 and
                ' 0.
                If hojinKbn = "0" _
                OrElse hojinKbn = "1" Then
                    ' ８００の計算
                    If Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) > KeigenKijyunGendogaku800 Then
                        row("Shotokuwari800UnderKazeiGaku") = Framework.Library.Math.RoundDown(KeigenKijyunGendogaku800 - KeigenKijyunGendogaku400, -3)
                        row("Shotokuwari800OverKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) - KeigenKijyunGendogaku800, -3)
                    Else
                        If Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) > KeigenKijyunGendogaku400 Then
                            ' The middle bracket is only the part above the first limit, and 0
                            ' when the amount does not reach it.
                            row("Shotokuwari800UnderKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) - KeigenKijyunGendogaku400, -3)
                        Else
                            row("Shotokuwari800UnderKazeiGaku") = 0D
                        End If
                        row("Shotokuwari800OverKazeiGaku") = 0D
                    End If
                    '公益法人
                ElseIf hojinKbn = "2" _
                OrElse hojinKbn = "4" Then
                    ' HojinKbn "2" or "4" has no top bracket: everything above the first limit
                    ' goes to the middle one.
                    If Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) > KeigenKijyunGendogaku400 Then
                        row("Shotokuwari800UnderKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) - KeigenKijyunGendogaku400, -3)
                    Else
                        row("Shotokuwari800UnderKazeiGaku") = 0D
                    End If
                    row("Shotokuwari800OverKazeiGaku") = 0D
                ElseIf hojinKbn = "3" Then
                    ' HojinKbn "3" uses the third limit as the top threshold; any HojinKbn not
                    ' listed here leaves only the lowest bracket filled.
                    If Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) > KeigenKijyunGendogaku100M Then
                        row("Shotokuwari800UnderKazeiGaku") = Framework.Library.Math.RoundDown(KeigenKijyunGendogaku100M - KeigenKijyunGendogaku400, -3)
                        row("Shotokuwari800OverKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) - KeigenKijyunGendogaku100M, -3)
                    Else
                        If Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) > KeigenKijyunGendogaku400 Then
                            row("Shotokuwari800UnderKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) - KeigenKijyunGendogaku400, -3)
                        Else
                            row("Shotokuwari800UnderKazeiGaku") = 0D
                        End If
                        row("Shotokuwari800OverKazeiGaku") = 0D
                    End If
                End If
            End If

            '400以下の税額の計算（個別【１０】No.63,67：『計算した後に金額未満を切り捨てる』）
            row("Shotokuwari400UnderZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("Shotokuwari400UnderKazeiGaku")) * Framework.Library.NullReplace.NDec(row("Shotokuwari400UnderZeiRitsu")) / 100, -2)
            '800以下の税額の計算（個別【１０】No.63,67：『計算した後に金額未満を切り捨てる』）
            row("Shotokuwari800UnderZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("Shotokuwari800UnderKazeiGaku")) * Framework.Library.NullReplace.NDec(row("Shotokuwari800UnderZeiRitsu")) / 100, -2)
            '800を超える金額の税額の計算（個別【１０】No.63,67：『計算した後に金額未満を切り捨てる』）
            row("Shotokuwari800OverZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("Shotokuwari800OverKazeiGaku")) * Framework.Library.NullReplace.NDec(row("Shotokuwari800OverZeiRitsu")) / 100, -2)

            '所得割額の課税標準額の計算（個別【１０】No.67：『計算した後に千円未満を切り捨てる』）
            If GaikeiHyojunKeigenFlag Then
                ' Each bracket's tax above is its base × its rate ÷ 100, truncated below one
                ' hundred yen, and ShotokuwariZeiTotal adds the three; the base total stays 0
                ' under GaikeiHyojunKeigenFlag, since the brackets are empty then.
                row("ShotokuwariKazeiTotalGaku") = 0D
            Else
                row("ShotokuwariKazeiTotalGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("Shotokuwari400UnderKazeiGaku")) + Framework.Library.NullReplace.NDec(row("Shotokuwari800UnderKazeiGaku")) + Framework.Library.NullReplace.NDec(row("Shotokuwari800OverKazeiGaku")), -3)
            End If

            '所得割額の税額の計算（個別【１０】No.63,67：『計算した後に金額未満を切り捨てる』）
            row("ShotokuwariZeiTotal") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("Shotokuwari400UnderZeiGaku")) + Framework.Library.NullReplace.NDec(row("Shotokuwari800UnderZeiGaku")) + Framework.Library.NullReplace.NDec(row("Shotokuwari800OverZeiGaku")), -2)

            ' Under GaikeiHyojunKeigenFlag the whole ShotokuwariSogakuKazeiGaku, truncated below
            ' one thousand yen, is taxed at ShotokuwariKeigenZeiRitsu; otherwise both Keigen
            ' fields are cleared, so Calc's JigyoZeiTotal reads only ShotokuwariZeiTotal.
            If GaikeiHyojunKeigenFlag Then
                'H23.1 個別No.77対応
                row("ShotokuwariKeigenKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")), -3)
                'H23.6 個別[3]No.51対応
                row("ShotokuwariKeigenZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShotokuwariKeigenKazeiGaku")) * Framework.Library.NullReplace.NDec(row("ShotokuwariKeigenZeiRitsu")) / 100, -2)
            Else
                '※軽減していない場合はクリア
                row("ShotokuwariKeigenKazeiGaku") = 0D
                row("ShotokuwariKeigenZeiGaku") = 0D
            End If

        End If


        ' Added value and capital come from the first M_HtsC06x05x02 row with JigyoYoshikiKbn '0'
        ' only when GaikeiKazeiKbn is set, and Select(...)(0) needs such a row to exist; without
        ' the flag both are 0.
        If Framework.Library.NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then
            '外形標準課税の場合
            row("FukakachiSogaku") = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '0'")(0)("KazeiStandardFukakachiGaku"))

            row("ShihonSogaku") = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '0'")(0)("KazeiStandardShihonkin")) '0固定
        Else
            '付加価値額・資本金等ともに0とする
            row("FukakachiSogaku") = 0D
            row("ShihonSogaku") = 0D
        End If

        'HTSデータに収入金額がnullの場合は0をいれる
        HtsChihoRow("ShunyuGaku") = Framework.Library.NullReplace.NDec(HtsChihoRow("ShunyuGaku"))
        '付加価値額の課税標準額
        row("FukakachiKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("FukakachiSogaku")), -3)
        '資本金等の課税標準額
        row("ShihonKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShihonSogaku")), -3)
        '収入金額の課税標準額
        row("ShunyuKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(HtsChihoRow.Item("ShunyuGaku")), -3)

        '付加価値額割額
        row("FukakachiZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("FukakachiKazeiGaku")) * Framework.Library.NullReplace.NDec(row("FukakachiZeiRitsu")) / 100, -2)
        '資本金等割額
        row("ShihonZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShihonKazeiGaku")) * Framework.Library.NullReplace.NDec(row("ShihonZeiRitsu")) / 100, -2)
        '収入金額割額
        row("ShunyuZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShunyuKazeiGaku")) * Framework.Library.NullReplace.NDec(row("ShunyuZeiRitsu")) / 100, -2)

        ' By here ShunyuGaku in the shared row has been written back as a number, the three bases
        ' are truncated below one thousand yen, and each tax part is base × rate ÷ 100 truncated
        ' below one hundred yen.
        Return ds
    End Function

    ''' <summary>
    ''' 分割ありの計算
    ''' </summary>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function BunkatsuTekiyo( _
            ByVal row As DataRow, _
            ByVal Seizo_HiseizoRow As DataRow, _
            ByVal ds As DataSet, _
            ByVal GaikeiHyojunKeigenFlag As Boolean) _
        As DataSet

        ' Fills the income part from bracket amounts that the C10 row already holds split by
        ' prefecture, instead of splitting the total here. The column names depend on the row's
        ' source table: M_HtsC10xSeizo uses the plain names, and any other table the names ending
        ' in Total.
        Dim HtsChihoRow As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)

        '按分課税標準の項目名
        Dim tekiyo_shotokuwari400UnderKazeiGaku As String
        Dim tekiyo_shotokuwari800UnderKazeiGaku As String
        Dim tekiyo_shotokuwari800OverKazeiGaku As String

        ' The row's Table is set even for a blank from NewRow, so this name check also works on
        ' placeholder rows.
        If Seizo_HiseizoRow.Table.TableName = "M_HtsC10xSeizo" Then
            tekiyo_shotokuwari400UnderKazeiGaku = "JigyoShotoku400Under"
            tekiyo_shotokuwari800UnderKazeiGaku = "JigyoShotoku800Under"
            tekiyo_shotokuwari800OverKazeiGaku = "JigyoShotoku800Over"
        Else
            tekiyo_shotokuwari400UnderKazeiGaku = "JigyoShotoku400UnderTotal"
            tekiyo_shotokuwari800UnderKazeiGaku = "JigyoShotoku800UnderTotal"
            tekiyo_shotokuwari800OverKazeiGaku = "JigyoShotoku800OverTotal"
        End If

        ' Zeroed first for the same reason as in Hibunkatsu: a non-positive
        ' ShotokuwariSogakuKazeiGaku leaves all ten fields at 0.
        row("Shotokuwari400UnderKazeiGaku") = 0D
        row("Shotokuwari400UnderZeiGaku") = 0D
        row("Shotokuwari800UnderKazeiGaku") = 0D
        row("Shotokuwari800UnderZeiGaku") = 0D
        row("Shotokuwari800OverKazeiGaku") = 0D
        row("Shotokuwari800OverZeiGaku") = 0D
        row("ShotokuwariKazeiTotalGaku") = 0D
        row("ShotokuwariZeiTotal") = 0D
        row("ShotokuwariKeigenKazeiGaku") = 0D
        row("ShotokuwariKeigenZeiGaku") = 0D

        If Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) > 0 Then
            If GaikeiHyojunKeigenFlag Then
                row("Shotokuwari400UnderKazeiGaku") = 0D
                row("Shotokuwari800UnderKazeiGaku") = 0D
                row("Shotokuwari800OverKazeiGaku") = 0D
            Else
                'H23.11 個別No.77対応
                '分割基準の値は千円単位なので1000を掛ける
                row("Shotokuwari400UnderKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(Seizo_HiseizoRow(tekiyo_shotokuwari400UnderKazeiGaku)) * 1000, -3)
                row("Shotokuwari800UnderKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(Seizo_HiseizoRow(tekiyo_shotokuwari800UnderKazeiGaku)) * 1000, -3)
                row("Shotokuwari800OverKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(Seizo_HiseizoRow(tekiyo_shotokuwari800OverKazeiGaku)) * 1000, -3)
            End If

            '課税標準額×所得割の税率
            row("Shotokuwari400UnderZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("Shotokuwari400UnderKazeiGaku")) * Framework.Library.NullReplace.NDec(row("Shotokuwari400UnderZeiRitsu")) / 100, -2)
            row("Shotokuwari800UnderZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("Shotokuwari800UnderKazeiGaku")) * Framework.Library.NullReplace.NDec(row("Shotokuwari800UnderZeiRitsu")) / 100, -2)
            row("Shotokuwari800OverZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("Shotokuwari800OverKazeiGaku")) * Framework.Library.NullReplace.NDec(row("Shotokuwari800OverZeiRitsu")) / 100, -2)

            If GaikeiHyojunKeigenFlag Then
                row("ShotokuwariKazeiTotalGaku") = 0D
            Else
                ' Unlike Hibunkatsu, the totals are not truncated again, since each bracket is
                ' already whole thousands and whole hundreds.
                row("ShotokuwariKazeiTotalGaku") = Framework.Library.NullReplace.NDec(row("Shotokuwari400UnderKazeiGaku")) + Framework.Library.NullReplace.NDec(row("Shotokuwari800UnderKazeiGaku")) + Framework.Library.NullReplace.NDec(row("Shotokuwari800OverKazeiGaku"))
            End If

            row("ShotokuwariZeiTotal") = Framework.Library.NullReplace.NDec(row("Shotokuwari400UnderZeiGaku")) + Framework.Library.NullReplace.NDec(row("Shotokuwari800UnderZeiGaku")) + Framework.Library.NullReplace.NDec(row("Shotokuwari800OverZeiGaku"))

            If GaikeiHyojunKeigenFlag Then

                ' Under GaikeiHyojunKeigenFlag only the top-bracket column feeds the Keigen base,
                ' times 1000 with no truncation.
                row("ShotokuwariKeigenKazeiGaku") = Framework.Library.NullReplace.NDec(Seizo_HiseizoRow(tekiyo_shotokuwari800OverKazeiGaku)) * 1000
                row("ShotokuwariKeigenZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShotokuwariKeigenKazeiGaku")) * Framework.Library.NullReplace.NDec(row("ShotokuwariKeigenZeiRitsu")) / 100, -2)
            Else
                '※軽減していない場合はクリア（個別[4]No.50　対応）
                'H22.10 個別No.75対応
                row("ShotokuwariKeigenKazeiGaku") = 0D
                row("ShotokuwariKeigenZeiGaku") = 0D
            End If
        End If

        Return ds
    End Function

    ''' <summary>
    ''' 分割ありの計算（分割区分未確認課税）
    ''' </summary>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function BunkatsuFutekiyo( _
            ByVal row As DataRow, _
            ByVal Seizo_HiseizoRow As DataRow, _
            ByVal ds As DataSet) _
        As DataSet

        '軽減税率が適用されない所得金額の計算

        Dim tekiyo_shotokuwari800OverKazeiGaku As String

        ' For split "3" only the top-bracket split amount is taxed, at ShotokuwariKeigenZeiRitsu;
        ' every bracket field and ShotokuwariZeiTotal stays 0, which is why Calc reads the Keigen
        ' field for this split.
        If Seizo_HiseizoRow.Table.TableName = "M_HtsC10xSeizo" Then
            tekiyo_shotokuwari800OverKazeiGaku = "JigyoShotoku800Over"
        Else
            tekiyo_shotokuwari800OverKazeiGaku = "JigyoShotoku800OverTotal"
        End If

        row("Shotokuwari400UnderKazeiGaku") = 0D
        row("Shotokuwari400UnderZeiGaku") = 0D
        row("Shotokuwari800UnderKazeiGaku") = 0D
        row("Shotokuwari800UnderZeiGaku") = 0D
        row("Shotokuwari800OverKazeiGaku") = 0D
        row("Shotokuwari800OverZeiGaku") = 0D
        row("ShotokuwariKazeiTotalGaku") = 0D
        row("ShotokuwariZeiTotal") = 0D
        row("ShotokuwariKeigenKazeiGaku") = 0D
        row("ShotokuwariKeigenZeiGaku") = 0D

        '課税標準額がゼロ以下の場合はクリアのまま（個別[4]No.50　対応）
        If Framework.Library.NullReplace.NDec(row("ShotokuwariSogakuKazeiGaku")) > 0 Then
            ' Example: 2,500 in thousands gives a base of 2,500,000, and a rate of 7 gives
            ' 175,000.
            row("ShotokuwariKeigenKazeiGaku") = Framework.Library.NullReplace.NDec(Seizo_HiseizoRow(tekiyo_shotokuwari800OverKazeiGaku)) * 1000
            row("ShotokuwariKeigenZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShotokuwariKeigenKazeiGaku")) * Framework.Library.NullReplace.NDec(row("ShotokuwariKeigenZeiRitsu")) / 100, -2)
        End If

        Return ds
    End Function

    ''' <summary>
    ''' 分割ありの共通処理
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="Seizo_HiseizoRow"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function BunkatsuKyotsu(
            ByVal row As DataRow, _
            ByVal Seizo_HiseizoRow As DataRow, _
            ByVal ds As DataSet) _
        As DataSet

        ' Finishes both split routes: FukakachiSogaku and ShihonSogaku get the whole amounts as in
        ' Hibunkatsu, but the taxed bases come from the C10 row's split columns, times 1000 and
        ' truncated below one thousand yen, and each tax is base × rate ÷ 100 truncated below one
        ' hundred yen.
        Dim HtsChihoRow As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)

        '按分課税標準の項目名
        Dim tekiyo_fukakachi As String
        Dim tekiyo_shihonkin As String
        Dim tekiyo_shunyu As String

        ' Same table-name switch as in BunkatsuTekiyo: M_HtsC10xSeizo uses the plain column names,
        ' any other table the Total ones.
        If Seizo_HiseizoRow.Table.TableName = "M_HtsC10xSeizo" Then
            tekiyo_fukakachi = "JigyoFukakachi"
            tekiyo_shihonkin = "JigyoShihonkin"
            tekiyo_shunyu = "JigyoShunyu"
        Else
            tekiyo_fukakachi = "JigyoFukakachiTotal"
            tekiyo_shihonkin = "JigyoShihonkinTotal"
            tekiyo_shunyu = "JigyoShunyuTotal"
        End If

        '別表5(2)表のデータを設定
        If Framework.Library.NullReplace.NBool(ds.Tables("M_HtsBasicInfo").Rows(0).Item("GaikeiKazeiKbn")) Then
            '外形標準課税の場合
            row("FukakachiSogaku") = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '0'")(0)("KazeiStandardFukakachiGaku"))
            ' When GaikeiKazeiKbn is set, Select(...)(0) needs an M_HtsC06x05x02 row with
            ' JigyoYoshikiKbn '0'.
            row("ShihonSogaku") = Framework.Library.NullReplace.NDec(ds.Tables("M_HtsC06x05x02").Select("JigyoYoshikiKbn = '0'")(0)("KazeiStandardShihonkin")) '0固定
        Else
            '付加価値額・資本金等ともに0とする
            row("FukakachiSogaku") = 0D
            row("ShihonSogaku") = 0D
        End If

        'HTSデータに収入金額がnullの場合は0をいれる
        HtsChihoRow("ShunyuGaku") = Framework.Library.NullReplace.NDec(HtsChihoRow("ShunyuGaku"))

        '按分された課税標準額の計算
        '付加価値額の課税標準額
        row("FukakachiKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(Seizo_HiseizoRow(tekiyo_fukakachi)) * 1000, -3)
        '資本金等の課税標準額
        row("ShihonKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(Seizo_HiseizoRow(tekiyo_shihonkin)) * 1000, -3)
        '収入金額の課税標準額
        row("ShunyuKazeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(Seizo_HiseizoRow(tekiyo_shunyu)) * 1000, -3)

        '付加価値額割額
        row("FukakachiZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("FukakachiKazeiGaku")) * Framework.Library.NullReplace.NDec(row("FukakachiZeiRitsu")) / 100, -2)
        '資本金等割額
        row("ShihonZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShihonKazeiGaku")) * Framework.Library.NullReplace.NDec(row("ShihonZeiRitsu")) / 100, -2)
        '収入金額割額
        row("ShunyuZeiGaku") = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(row("ShunyuKazeiGaku")) * Framework.Library.NullReplace.NDec(row("ShunyuZeiRitsu")) / 100, -2)

        ' ShunyuGaku is written back as a number, but the revenue base here comes from the split
        ' column, not from it.
        Return ds
    End Function

    ''' <summary>
    ''' 確定納付額・確定還付額の集計
    ''' </summary>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ChuKanShinkokuIgai( _
        ByVal row As DataRow, _
        ByVal HonsyaFlag As Boolean, _
        ByVal ds As DataSet, _
        ByVal userContext As Framework.Data.UserContextData) _
         As DataSet

        ' Adds this row's confirmed payments and refunds to the four totals in M_HtsChihoBasicInfo
        ' that Calc cleared; it runs once per qualifying M_HtsC06 row, so the totals end as sums
        ' over those rows.
        Dim ChihoBasicRow As DataRow = ds.Tables("M_HtsChihoBasicInfo").Rows(0)
        Dim Kakuteihojin As New Decimal
        Dim Nofuhojin As New Decimal
        Dim Kakuteikintowari As New Decimal
        Dim Nofukintowari As New Decimal
        Dim Juminzeitotal As Decimal
        Dim Jigyozeitotal As Decimal

        '確定納付額 ＝ 確定申告した税額 - 中間納付額
        Kakuteihojin = Framework.Library.NullReplace.NDec(row("KakuteiToukiHojinZeiwariGaku")) - Framework.Library.NullReplace.NDec(row("KakuteiToukiHojinZeiwariChukanGaku"))
        ' Kakuteihojin and Kakuteikintowari are confirmed less interim amounts; Nofuhojin and
        ' Nofukintowari are the payable amounts from this run.
        Nofuhojin = Framework.Library.NullReplace.NDec(row("NofuHojinZeiwariGaku"))
        Kakuteikintowari = Framework.Library.NullReplace.NDec(row.Item("KintowariKakuteiKintowariGaku")) - Framework.Library.NullReplace.NDec(row.Item("KintowariKakuteiKintowariChukanGaku"))
        Nofukintowari = Framework.Library.NullReplace.NDec(row.Item("KintowariNofuKintowariGaku"))

        ' When SozeiKokaJuminzeiSosaiKbn in row 0 of M_HtsBeppyoRelation is set, the four amounts
        ' are netted into Kakuteihojin: 6,000, −2,000, 0 and 5,000 give a 9,000 payment instead of
        ' an 11,000 payment and a −2,000 refund.
        If Framework.Library.NullReplace.NBool(ds.Tables("M_HtsBeppyoRelation").Rows(0)("SozeiKokaJuminzeiSosaiKbn")) Then
            '相殺する場合は全ての値を合算する
            Kakuteihojin = Kakuteihojin + Nofuhojin + Kakuteikintowari + Nofukintowari
            Nofuhojin = 0
            Kakuteikintowari = 0
            Nofukintowari = 0
        End If

        ' Positive amounts add to DofukakuteiNofu; zero or negative ones add to Dofukakuteikanpu
        ' below, so the refund total is zero or negative.
        If Kakuteihojin > 0 Then
            ChihoBasicRow.Item("DofukakuteiNofu") = Framework.Library.NullReplace.NDec(ChihoBasicRow.Item("DofukakuteiNofu")) + Kakuteihojin
        End If
        If Nofuhojin > 0 Then
            ChihoBasicRow.Item("DofukakuteiNofu") = Framework.Library.NullReplace.NDec(ChihoBasicRow.Item("DofukakuteiNofu")) + Nofuhojin
        End If
        If Kakuteikintowari > 0 Then
            ChihoBasicRow.Item("DofukakuteiNofu") = Framework.Library.NullReplace.NDec(ChihoBasicRow.Item("DofukakuteiNofu")) + Kakuteikintowari
        End If
        If Nofukintowari > 0 Then
            ChihoBasicRow.Item("DofukakuteiNofu") = Framework.Library.NullReplace.NDec(ChihoBasicRow.Item("DofukakuteiNofu")) + Nofukintowari
        End If

        '確定還付額（No19)
        If Kakuteihojin <= 0 Then
            ChihoBasicRow.Item("Dofukakuteikanpu") = Framework.Library.NullReplace.NDec(ChihoBasicRow.Item("Dofukakuteikanpu")) + Kakuteihojin
        End If
        If Nofuhojin <= 0 Then
            ChihoBasicRow.Item("Dofukakuteikanpu") = Framework.Library.NullReplace.NDec(ChihoBasicRow.Item("Dofukakuteikanpu")) + Nofuhojin
        End If
        If Kakuteikintowari <= 0 Then
            ChihoBasicRow.Item("Dofukakuteikanpu") = Framework.Library.NullReplace.NDec(ChihoBasicRow.Item("Dofukakuteikanpu")) + Kakuteikintowari
        End If
        If Nofukintowari <= 0 Then
            ChihoBasicRow.Item("Dofukakuteikanpu") = Framework.Library.NullReplace.NDec(ChihoBasicRow.Item("Dofukakuteikanpu")) + Nofukintowari
        End If

        '確定納付事業税額
        Jigyozeitotal = Framework.Library.NullReplace.NDec(row("KakuteiToukiJigyoZeiGaku")) + Framework.Library.NullReplace.NDec(row("NofuJigyoZeiGaku")) - Framework.Library.NullReplace.NDec(row("KakuteiToukiJigyoZeiChukanGaku"))

        ' Confirmed business tax plus payable less interim is added only when positive; a negative
        ' balance is not recorded in these totals.
        If Jigyozeitotal > 0 Then
            ChihoBasicRow.Item("JgyokakuteiNofu") = Framework.Library.NullReplace.NDec(ChihoBasicRow.Item("JgyokakuteiNofu")) + Jigyozeitotal
        End If

        '特別税額の確定納付額
        Juminzeitotal = Framework.Library.NullReplace.NDec(row.Item("TokiChihohojin")) + Framework.Library.NullReplace.NDec(row.Item("NofusubekiTokubetsuzeigaku")) - Framework.Library.NullReplace.NDec(row.Item("TokiChihohojinUp"))
        ' The special-tax total likewise takes TokiChihohojin plus payable less TokiChihohojinUp,
        ' only when positive.
        If Juminzeitotal > 0 Then
            ChihoBasicRow.Item("TokubetsukakuteiNofu") = Framework.Library.NullReplace.NDec(ChihoBasicRow.Item("TokubetsukakuteiNofu")) + Juminzeitotal
        End If

        Return ds
    End Function

#Region "線計算用ロジック"

    ''' <summary>
    ''' A is the income total D less ChukanShotokuwariGaku and the treaty deduction; positive means
    ''' the income part pays, and a negative value is a shortfall carried into B.
    ''' </summary>
    Private Function Kingaku_A(ByVal row As DataRow) As Decimal
        Return Kingaku_D(row) - Framework.Library.NullReplace.NDec(row("ChukanShotokuwariGaku")) - Framework.Library.NullReplace.NDec(row("SozeiJigyoZeiKojoGaku"))
    End Function

    ''' <summary>
    ''' B is the added-value balance plus A, so a negative A lowers what the added-value part pays.
    ''' </summary>
    Private Function Kingaku_B(ByVal row As DataRow) As Decimal
        Return Framework.Library.NullReplace.NDec(row("FukakachiZeiGaku")) - Framework.Library.NullReplace.NDec(row("ChukanFukakachiGaku")) + Kingaku_A(row)
    End Function

    ''' <summary>
    ''' C is the added-value balance less the treaty deduction, used when income does not cover its
    ''' interim.
    ''' </summary>
    Private Function Kingaku_C(ByVal row As DataRow) As Decimal
        Return Framework.Library.NullReplace.NDec(row("FukakachiZeiGaku")) - Framework.Library.NullReplace.NDec(row("ChukanFukakachiGaku")) - Framework.Library.NullReplace.NDec(row("SozeiJigyoZeiKojoGaku"))
    End Function

    ''' <summary>
    ''' D is the income tax in both income fields less KasoKeiriJigyoZeiKojoGaku; Calc reads it
    ''' after the special-donation deduction has been spread.
    ''' </summary>
    Private Function Kingaku_D(ByVal row As DataRow) As Decimal '所得割の総額
        Return Framework.Library.NullReplace.NDec(row("ShotokuwariZeiTotal")) + Framework.Library.NullReplace.NDec(row("ShotokuwariKeigenZeiGaku")) - Framework.Library.NullReplace.NDec(row("KasoKeiriJigyoZeiKojoGaku"))
    End Function

    ''' <summary>
    ''' E is added value plus D less the added-value interim and the treaty deduction, used on the
    ''' route where D is not positive, so a negative D lowers it.
    ''' </summary>
    Private Function Kingaku_E(ByVal row As DataRow) As Decimal '付加価値の総額

        Dim E As Decimal = Framework.Library.NullReplace.NDec(row("FukakachiZeiGaku")) + Kingaku_D(row) _
            - Framework.Library.NullReplace.NDec(row("ChukanFukakachiGaku")) - Framework.Library.NullReplace.NDec(row("SozeiJigyoZeiKojoGaku"))

        Return E

    End Function

    ''' <summary>
    ''' F is added value plus D, before interim and treaty deduction; on the route where D is not
    ''' positive it decides whether any business tax remains.
    ''' </summary>
    Private Function Kingaku_F(ByVal row As DataRow) As Decimal '付加価値の総額

        Dim F As Decimal = Framework.Library.NullReplace.NDec(row("FukakachiZeiGaku")) + Kingaku_D(row)

        Return F
    End Function

#End Region

End Class
End Namespace
