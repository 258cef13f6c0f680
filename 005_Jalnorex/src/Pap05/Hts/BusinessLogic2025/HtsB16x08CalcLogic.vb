' Computes, row by row in the M_HtsB16x08 table, a limit based on a 36-month spread, then the
' shortfall, excess, allowed and carried-forward amounts that follow from it. CalcControl and
' CalcBeppyo both delegate to Calc, which updates the rows of the passed DataSet in place and
' returns that same DataSet. Each computed column has a matching Kbn flag; when that flag reads
' true the step is skipped, and later steps use the value already stored. The month count comes
' from each row's own dates, from M_HtsBasicInfo row 0, and from the user context's target fiscal
' year, while the rounding mode is read from the first detail row and used for every row.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Exceptions
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    ''' <summary>
    ''' 租税特別措置法第４０条の３関係の算定ロジッククラスです。
    ''' </summary>
    ''' <remarks>クラス仕様書に応じてください。</remarks>
    ''' <history>
    '''   日付     担当   変更内容
    ''' </history>
    <ClassVersion("1.3.1")>
    Public Class HtsB16x08CalcLogic
        Inherits BusinessLogicBase

        '----------------------------------------------------------------------
        ' 技術部 単票１６号の８ 連続算定
        '----------------------------------------------------------------------
#Region "連続算定"

        ''' <summary>
        ''' 連続算定を行います。
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキストデータ</param>
        ''' <param name="ds">算定対象のデータセット</param>
        ''' <returns>算定後のデータセット</returns>
        ''' <remarks></remarks>
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' 算定処理を呼び出し
            ds = Calc(UserContext, ds)


            ' The caller gets back the same DataSet that Calc received, with its rows changed in
            ' place.
            Return ds

        End Function

#End Region

        '----------------------------------------------------------------------
        ' 技術部 単票１６号の８ 単票算定
        '----------------------------------------------------------------------
#Region "単票算定"

        ''' <summary>
        ''' 単票算定を行います。
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキストデータ</param>
        ''' <param name="ds">算定対象のデータセット</param>
        ''' <returns>算定後のデータセット</returns>
        ''' <remarks></remarks>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' 算定処理を呼び出し
            ds = Calc(UserContext, ds)

            ' Does exactly the same work as CalcControl, so a rule change made in Calc applies to
            ' both entry points.
            Return ds

        End Function

#End Region

        '----------------------------------------------------------------------
        ' 技術部 単票１６号の８ 共通算定
        '----------------------------------------------------------------------
#Region "共通算定"

        ''' <summary>
        ''' 共通算定を行います。
        ''' </summary>
        ''' <param name="UserContext">ユーザーコンテキストデータ</param>
        ''' <param name="ds">算定対象のデータセット</param>
        ''' <returns>算定後のデータセット</returns>
        ''' <remarks></remarks>
        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' Index of the current detail row; every step in the loop reads and writes only this
            ' row, apart from the rounding mode taken from row 0.
            Dim iRow As Integer

            ' Ceiling for the limit: acquisition total minus prior depreciation plus prior
            ' carry-forward, e.g. 3,600,000 − 2,500,000 + 200,000 = 1,300,000.
            Dim tmpSonkinSannyuLimit As Decimal
            ' 調整後の人件費増加早期償却可能額の割合に応じる課税標準とすべき金額
            Dim SonkinSannyuLimitBunsiHalfAdjust As Decimal '調整後の人件費増加早期償却可能額の割合の分子の額（有税償却限度額）の四捨五入額
            ' 調整後の人件費増加早期償却可能額の割合に応じる課税標準とすべき金額（B）
            Dim SonkinSannyuLimitB As Decimal

            ' Rows are processed in order, and row 0 differs from later rows only in how its month
            ' count is chosen.
            Dim dtbl As DataTable = ds.Tables("M_HtsB16x08")


            ' An empty table leaves the DataSet untouched.
            For iRow = 0 To dtbl.Rows.Count - 1

                '当期の月数
                If NBool(dtbl.Rows(iRow)("TokiTsukiKbn")) = False Then
                    '取得金額合計が「０」の場合
                    If NDec(dtbl.Rows(iRow)("ShutokuKingakuTotal")) = 0 Then
                        ' With no acquisition amount the month count is zero, so the 36-month
                        ' proportion below is zero as well.
                        dtbl.Rows(iRow)("TokiTsuki") = 0
                        '１行目の場合
                    ElseIf iRow = 0 Then
                        ' The first row takes the rounded-up month count of the fiscal year from
                        ' the basic info table, regardless of its own dates.
                        dtbl.Rows(iRow)("TokiTsuki") = NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))

                        '２行目以降の場合
                    Else
                        '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                        '１行目以降かつ、上記以外の場合でかつ、JigyoNendoFromがダミー行の場合
                        '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                        If IsDBNull(dtbl.Rows(iRow)("JigyoNendoFrom")) = True Then
                            '何もしない
                            '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                            '１行目以降かつ、上記以外の場合でかつ、JigyoNendoFromがダミー行でない場合
                            '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                        Else
                            'JigyoNendoFromが1998/4/1以前の場合（使われることは無い）
                            If DateValue(NStr(dtbl.Rows(iRow)("JigyoNendoFrom"))) < DateValue("1998/4/1") Then
                                ' Start dates before 1998/4/1 give a zero month count; a row with
                                ' no start date, or with a start date but no end date, keeps
                                ' whatever month count it already holds.
                                dtbl.Rows(iRow)("TokiTsuki") = 0
                            Else
                                'JigyoNendoToが空ではない場合
                                If IsDBNull(dtbl.Rows(iRow)("JigyoNendoTo")) = False Then
                                    '会社基本マスタ.申告区分が「2」、かつ、
                                    '２行目以降のデータ項目.事業年度自のデータ項目.JigyoNendoFromと、
                                    '画面制御情報.対象事業年度.FromJigyoNendoが同じ場合、
                                    '２行目以降のデータ項目.事業度至のデータ項目.JigyoNendoToと
                                    '画面制御情報.対象事業度.ToJigyoNendoの月の差＋１、
                                    '上記以外の場合、会社基本マスタ.事業年度の月数を設定
                                    If NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn")) = "2" AndAlso _
                                       DateValue(NStr(dtbl.Rows(iRow)("JigyoNendoFrom"))) = UserContext.Komonsaki.FromJigyoNendo AndAlso _
                                       DateValue(NStr(dtbl.Rows(iRow)("JigyoNendoTo"))) = UserContext.Komonsaki.ToJigyoNendo Then
                                        ' Inclusive month span of the row's own year, e.g.
                                        ' 2024/4/1 to 2025/3/31 gives a DateDiff of 11, plus 1 =
                                        ' 12; used only when ShinkokuKbn is "2" and both dates
                                        ' equal the user context's target year.
                                        dtbl.Rows(iRow)("TokiTsuki") = _
                                                    DateDiff(DateInterval.Month, _
                                                             DateValue(NStr(dtbl.Rows(iRow)("JigyoNendoFrom"))), _
                                                             DateValue(NStr(dtbl.Rows(iRow)("JigyoNendoTo"))), FirstDayOfWeek.Sunday, _
                                                             FirstWeekOfYear.Jan1) + 1
                                    Else
                                        ' Any other ShinkokuKbn or date pair falls back to the
                                        ' fiscal year's rounded-up month count.
                                        dtbl.Rows(iRow)("TokiTsuki") = NInt(ds.Tables("M_HtsBasicInfo").Rows(0)("JigyoNendoTsukiRoundUp"))
                                    End If

                                End If
                            End If

                        End If
                    End If
                End If

                '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                '　　　　　　　　　　　　　当期末における有税償却限度額（上限）
                '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                ' 有税償却限度額
                If NBool(dtbl.Rows(iRow)("SonkinSannyuLimitKbn")) = False Then

                    '取得金額合計 × 当期の月数 / 償却月数（36ヶ月）
                    dtbl.Rows(iRow)("SonkinSannyuLimit") = Math.Divide(NDec(dtbl.Rows(iRow)("ShutokuKingakuTotal")) * NDec(dtbl.Rows(iRow)("TokiTsuki")), 36, 10)

                    ' Worked after the 36-month proportion, so the comparison below uses the
                    ' unrounded limit, e.g. total 3,600,000 with 12 months gives 1,200,000, which
                    ' does not exceed a ceiling of 1,300,000.
                    tmpSonkinSannyuLimit = NDec(dtbl.Rows(iRow)("ShutokuKingakuTotal")) - NDec(dtbl.Rows(iRow)("ZenkiShokyakuGaku")) + NDec(dtbl.Rows(iRow)("ZenkiKurikoshiGaku"))

                    '当期末の有税償却限度額（上限）＞当期末の有税償却限度額（下限）
                    '上記ロジックを緩和
                    '（Math.Roundするため条件を満たすケースがある）
                    If NDec(dtbl.Rows(iRow)("SonkinSannyuLimit")) > tmpSonkinSannyuLimit Then
                        ' 当期末の有税償却限度額（下限）を上限に設定
                        dtbl.Rows(iRow)("SonkinSannyuLimit") = tmpSonkinSannyuLimit
                    Else
                        '「当期月数＋前期償却月数＝36」の場合
                        If NInt(dtbl.Rows(iRow)("TokiTsuki")) + NInt(dtbl.Rows(iRow)("ZenkiShokyakuTsuki")) = 36 Then
                            '当期により増加する金額＝取得金額合計×（当期の月数／償却月数36ヶ月）
                            SonkinSannyuLimitB = Math.Divide(NDec(dtbl.Rows(iRow)("ShutokuKingakuTotal")) * NDec(dtbl.Rows(iRow)("TokiTsuki")), 36, 10)
                            '1.取得金額合計＝前期償却額の場合：前期償却額×（当期の月数／償却月数36ヶ月）
                            If NDec(dtbl.Rows(iRow)("ShutokuKingakuTotal")) = NDec(dtbl.Rows(iRow)("ZenkiShokyakuGaku")) Then
                                '調整後の人件費増加早期償却可能額の割合に応じる課税標準とすべき金額（B）
                                SonkinSannyuLimitBunsiHalfAdjust = Math.Divide(NDec(dtbl.Rows(iRow)("ZenkiShokyakuGaku")) * NDec(dtbl.Rows(iRow)("TokiTsuki")), 36, 10)
                            Else
                                '2.上記以外の場合：前期償却額×（当期の月数／前期償却月数）
                                SonkinSannyuLimitBunsiHalfAdjust = Math.Divide(NDec(dtbl.Rows(iRow)("ZenkiShokyakuGaku")) * NDec(dtbl.Rows(iRow)("TokiTsuki")), NDec(dtbl.Rows(iRow)("ZenkiShokyakuTsuki")), 10)
                            End If

                            ' When the prior-year pace is above the 36-month pace, the limit is
                            ' raised to the ceiling; e.g. 12 + 24 months, prior depreciation
                            ' 2,500,000: B = 1,200,000 and prior pace 2,500,000 × 12 / 24 =
                            ' 1,250,000, so the limit becomes 1,300,000. If prior depreciation
                            ' equals the total, both paces are equal and the limit stays.
                            If SonkinSannyuLimitB < SonkinSannyuLimitBunsiHalfAdjust Then
                                dtbl.Rows(iRow)("SonkinSannyuLimit") = tmpSonkinSannyuLimit
                            End If

                        End If
                    End If

                    ' 端数処理区分
                    Select Case NDec(dtbl.Rows(0)("RoundKbn"))
                        ' The mode is read from the first row and applies to every row, and any
                        ' value other than 0, 1 or 2 leaves the limit unrounded. Rounding runs
                        ' after the ceiling checks, so the stored limit can differ from the
                        ' ceiling by the rounded fraction.
                        Case 0
                            ' Mode 0 rounds down to a whole number.
                            dtbl.Rows(iRow)("SonkinSannyuLimit") = Math.RoundDown(NDec(dtbl.Rows(iRow)("SonkinSannyuLimit")), 0)
                        Case 1
                            ' Mode 1 rounds up to a whole number.
                            dtbl.Rows(iRow)("SonkinSannyuLimit") = Math.RoundUp(NDec(dtbl.Rows(iRow)("SonkinSannyuLimit")), 0)
                        Case 2
                            ' Mode 2 applies the library's half-adjust rounding to a whole number.
                            dtbl.Rows(iRow)("SonkinSannyuLimit") = Math.ToHalfAjust(NDec(dtbl.Rows(iRow)("SonkinSannyuLimit")), 0)
                    End Select
                End If


                '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                '　　　　　　　　　　　　　当期末に不足額がない場合
                '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                If NBool(dtbl.Rows(iRow)("SonkinSannyuFusokuGakuKbn")) = False Then
                    ' XX.当期末の早期償却額の有税償却限度額不足額
                    If NDec(dtbl.Rows(iRow)("SonkinSannyuLimit")) < NDec(dtbl.Rows(iRow)("SonkinKeiriGaku")) Then
                        ' A limit below the booked amount means no shortfall; an equal amount also
                        ' yields zero, through the other branch.
                        dtbl.Rows(iRow)("SonkinSannyuFusokuGaku") = 0
                    Else
                        ' e.g. limit 1,200,000 and booked 1,000,000 give a shortfall of 200,000;
                        ' the limit used is the stored value, including one kept under a true
                        ' limit flag.
                        dtbl.Rows(iRow)("SonkinSannyuFusokuGaku") = NDec(dtbl.Rows(iRow)("SonkinSannyuLimit")) - NDec(dtbl.Rows(iRow)("SonkinKeiriGaku"))
                    End If

                End If


                '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                '　　　　　　　　　　　　当期末に超過額がない場合
                '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                If NBool(dtbl.Rows(iRow)("SonkinSannyuChokaGakuKbn")) = False Then
                    ' XX.当期末の早期償却額の有税償却限度額超過額
                    If NDec(dtbl.Rows(iRow)("SonkinSannyuLimit")) < NDec(dtbl.Rows(iRow)("SonkinKeiriGaku")) Then
                        ' Mirror of the shortfall: with the figures above it is zero, and with
                        ' 1,500,000 booked it is 300,000, so at most one of the pair is nonzero
                        ' when both are computed here.
                        dtbl.Rows(iRow)("SonkinSannyuChokaGaku") = NDec(dtbl.Rows(iRow)("SonkinKeiriGaku")) - NDec(dtbl.Rows(iRow)("SonkinSannyuLimit"))
                    Else
                        dtbl.Rows(iRow)("SonkinSannyuChokaGaku") = 0
                    End If
                End If


                '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                '　　　　　　　　　　　　　当期に認容する金額
                '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－

                If NBool(dtbl.Rows(iRow)("TokiSonkinNinyoGakuKbn")) = False Then
                    '「当期末の早期償却額の有税償却限度額不足額」＜「前期繰越額」の場合、不足額
                    ' その他の場合、前期繰越額
                    If NDec(dtbl.Rows(iRow)("SonkinSannyuFusokuGaku")) < NDec(dtbl.Rows(iRow)("ZenkiKurikoshiGaku")) Then
                        ' The allowed amount is the smaller of the shortfall and the prior
                        ' carry-forward, e.g. 200,000 and 150,000 give 150,000, so the shortfall
                        ' must be settled before this step.
                        dtbl.Rows(iRow)("TokiSonkinNinyoGaku") = NDec(dtbl.Rows(iRow)("SonkinSannyuFusokuGaku"))
                    Else
                        dtbl.Rows(iRow)("TokiSonkinNinyoGaku") = NDec(dtbl.Rows(iRow)("ZenkiKurikoshiGaku"))
                    End If
                End If


                '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                '　　　　　　　　　　　　　翌期に繰り越される金額
                '－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
                If NBool(dtbl.Rows(iRow)("YokukiKurikoshiGakuKbn")) = False Then
                    ' Next-year amount = excess + prior carry-forward − allowed, e.g. 0 + 150,000
                    ' − 150,000 = 0; it reads three earlier results for this row, so reordering
                    ' the steps would pick up stale values.
                    dtbl.Rows(iRow)("YokukiKurikoshiGaku") = (NDec(dtbl.Rows(iRow)("SonkinSannyuChokaGaku")) + NDec(dtbl.Rows(iRow)("ZenkiKurikoshiGaku"))) - NDec(dtbl.Rows(iRow)("TokiSonkinNinyoGaku"))
                End If
            Next

            ' Every row of the same DataSet instance has been updated by this point.
            Return ds

        End Function

#End Region

    End Class
End Namespace
