' Works out lease amounts for the 別表16(4) form inside a DataSet that holds one summary row in
' M_HtsB16x04 and repeated detail rows in M_HtsB16x04Meisai. For each detail row it computes the
' acquisition amounts after deductions and the calculation bases, then a limit scaled by period
' months and rounded by a chosen rule. It compares that limit with the declared amount to get a
' shortfall or an excess, and derives a carried-forward excess. Calc is the entry point, reached
' directly or through CalcControl and CalcBeppyo. It blanks the summary row, then for each detail
' row runs the itemised or the total-entry calculation and at once adds that row into the summary
' row. Every step writes into the passed DataSet's rows in place, and that same DataSet is
' returned.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.DataType
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' 別表１６(４)計算処理
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("10.1.0")> _
Public Class HtsB16x04CalcLogic : Inherits BusinessLogicBase


    Public Sub New()
    End Sub

    ''' <summary>
    ''' 画面での計算処理
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <remarks></remarks>
    Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Only delegates to Calc, so this screen path and CalcBeppyo give identical results.
        ds = Calc( _
        UserContext _
        , ds _
        )

        Return ds
    End Function

    ''' <summary>
    ''' 別表16(4)画面での計算処理
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <remarks></remarks>
    Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ds = Calc( _
        UserContext _
        , ds _
        )

        Return ds
    End Function

    ''' <summary>
    ''' 自動計算ボタン押下時処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Each helper fetches the same detail row again by index i, so rows must not be added,
        ' removed or reordered while the loop runs.
        Dim DT_OUT As DataTable = ds.Tables("M_HtsB16x04Meisai")
        Dim dr As DataRow

        ' 集計行のデータをクリア
        ds = clearColumnData(UserContext, ds)

        ' The summary clear above must come first: SyuKeiCalc adds onto the summary row, so
        ' without it a second Calc would double every total. With no detail rows this loop is
        ' skipped, and the summary amounts stay DBNull rather than 0. NBool false on
        ' InputMethodKbn picks itemised calculation and true picks total entry. The summary add
        ' runs after either, so it always sees the row's freshly computed values.
        For i As Integer = 0 To DT_OUT.Rows.Count - 1

            ' 繰り返し行取得
            dr = DT_OUT.Rows(i)

            ' 入力方法区分（0：明細入力　1：合計入力）
            If Not NBool(dr("InputMethodKbn")) Then
                ' 明細入力の場合、明細行計算処理
                ds = InputMeisaiCalc( _
                UserContext _
                , ds _
                , i _
                )

            ElseIf NBool(dr("InputMethodKbn")) Then
                ' 合計入力の場合、合計行計算処理
                ds = InputKeiCalc( _
                UserContext _
                , ds _
                , i _
                )
            End If

            ' 集計行計算処理
            ds = SyuKeiCalc( _
                UserContext _
                , ds _
                , i _
                )
            dr = Nothing
        Next

        ' This is the same DataSet object that was passed in, with detail and summary rows now
        ' updated.
        Return ds
    End Function
#Region "計算（明細）"

    ''' <summary>
    ''' 明細入力行計算処理
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <param name="i"></param>
    ''' <remarks></remarks>
    Private Function InputMeisaiCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet, ByVal i As Integer) As DataSet

        Dim DT_OUT As DataTable = ds.Tables("M_HtsB16x04Meisai")
        Dim drOut As DataRow

        ' The LeaseKbn branch below leaves at most one of KyuKokugaiLeaseCalcBaseGaku,
        ' KyuLeaseCalcBaseGaku and LeaseCalcBaseGaku non-zero and sets the others to 0. This way
        ' each per-kind summary total only counts rows of that kind.
        drOut = DT_OUT.Rows(i)

        ' リース資産種類区分（0：国外リース資産等　1：旧リース資産　2：リース資産　9：該当なし）
        Select Case NStr(drOut("LeaseKbn"))
            ' 0：国外リース資産等の場合
            Case "0"
                ' 州４国外：差引取得価額 = 国外：前期基準取得価額（優先） + 国外：取得価額の計 - 州４国外：当期積立金取崩額
                drOut("KyuKokugaiLeaseSashihikiShutokuGaku") = _
                    NDec(drOut("KyuKokugaiLeaseShutokuGakuSoto")) + NDec(drOut("KyuKokugaiLeaseShutokuGaku")) - NDec(drOut("KyuKokugaiLeaseAsshukuTsumitateGaku"))
                ' マイナスの場合、「0」とする。
                If NDec(drOut("KyuKokugaiLeaseSashihikiShutokuGaku")) < 0 Then
                    ' The clamp matters because the next step subtracts from this value. For
                    ' example, 1,000,000 + 200,000 − 1,300,000 = −100,000 is stored as 0. The base
                    ' then becomes 0 minus the residual estimate, which is clamped to 0 as well.
                    drOut("KyuKokugaiLeaseSashihikiShutokuGaku") = 0
                End If
                ' 州0国外見積残存額控除後取得価額計算基礎額 = 州4国外：差引取得額 - 州5：国外の見積残存額相当額
                drOut("KyuKokugaiLeaseCalcBaseGaku") = _
                    NDec(drOut("KyuKokugaiLeaseSashihikiShutokuGaku")) - NDec(drOut("KyuKokugaiLeaseMitumoriZanzonGaku"))
                ' マイナスの場合、「0」とする。
                If NDec(drOut("KyuKokugaiLeaseCalcBaseGaku")) < 0 Then
                    drOut("KyuKokugaiLeaseCalcBaseGaku") = 0
                End If
                ' S145：差引取得価額（リース資産）がなし、「0」を表示
                drOut("KyuLeaseSashihikiShutokuGaku") = 0
                ' T143：リース償却限度額計算基礎額がなし、「0」を表示
                drOut("KyuLeaseCalcBaseGaku") = 0
                ' V143：リース償却限度額計算基礎額がなし、「0」を表示
                drOut("LeaseCalcBaseGaku") = 0

                ' 1：旧リース資産の場合
            Case "1"
                ' B4国外：差引取額（国外リース資産）がなし、「0」を表示
                drOut("KyuKokugaiLeaseSashihikiShutokuGaku") = 0
                ' リース期間に係る償却限度額計算の基礎金額がなし、「0」を表示
                drOut("KyuKokugaiLeaseCalcBaseGaku") = 0
                ' S144：差引取得額（旧リース資産）= 取得価額（前期） + 取得価額 - 事業年度損金額
                drOut("KyuLeaseSashihikiShutokuGaku") = _
                    NDec(drOut("KyuLeaseShutokuGakuSoto")) + NDec(drOut("KyuLeaseShutokuGaku")) - NDec(drOut("KyuLeaseJigyoNendoSonkinGaku"))
                ' マイナスの場合、「0」とする。
                If NDec(drOut("KyuLeaseSashihikiShutokuGaku")) < 0 Then
                    drOut("KyuLeaseSashihikiShutokuGaku") = 0
                End If
                ' T143：リース償却限度額計算基礎額＝差引取得額 – 残価保証額
                drOut("KyuLeaseCalcBaseGaku") = _
                    NDec(drOut("KyuLeaseSashihikiShutokuGaku")) - NDec(drOut("KyuLeaseZankaHoshoGaku"))
                ' マイナスの場合、「0」とする。
                If NDec(drOut("KyuLeaseCalcBaseGaku")) < 0 Then
                    drOut("KyuLeaseCalcBaseGaku") = 0
                End If
                ' V143：リース償却限度額計算基礎額がなし、「0」を表示
                drOut("LeaseCalcBaseGaku") = 0

            ' Any LeaseKbn other than "0" or "1" is treated as the LeaseCalcBaseGaku kind. For
            ' example, 1,000,000 + 200,000 − 150,000 gives a base of 1,050,000.
            Case Else
                ' 上記以外（「2：リース資産」「9：該当なし」や「nullの値」）の場合
                drOut("KyuKokugaiLeaseSashihikiShutokuGaku") = 0
                drOut("KyuKokugaiLeaseCalcBaseGaku") = 0
                drOut("KyuLeaseSashihikiShutokuGaku") = 0
                drOut("KyuLeaseCalcBaseGaku") = 0
                ' V143：リース償却限度額計算基礎額 = 取得価額（前期） + 取得価額 - 残価保証額
                drOut("LeaseCalcBaseGaku") = _
                    NDec(drOut("LeaseShutokuGakuSoto")) + NDec(drOut("LeaseShutokuGaku")) - NDec(drOut("LeaseZankaHoshoGaku"))
                ' マイナスの場合、「0」とする。
                If NDec(drOut("LeaseCalcBaseGaku")) < 0 Then
                    drOut("LeaseCalcBaseGaku") = 0
                End If
        End Select

        ' AO143差引帳簿価額 = AK143帳簿価額計 – AL143当期積立金計上額計 – AM143当期積立金取崩額
        drOut("ChoboSashihikiChobo") = _
            NDec(drOut("ChoboKimatsuChobo")) - NDec(drOut("ChoboKimatsuTsumitate")) - NDec(drOut("ChoboTsumitateTorikuzushi"))
        ' マイナスの場合、「0」とする
        If NDec(drOut("ChoboSashihikiChobo")) < 0 Then
            ' ChoboSashihikiChoboSoto is not derived here; it is only summed later, with whatever
            ' value the row holds.
            drOut("ChoboSashihikiChobo") = 0
        End If

        ' 特例取得額限度額選択区分が「0」の場合
        If Not NBool(drOut("TokiNormalShokyakuLimitKbn")) Then
            ' 入力項目のAI144s[P36][S36]リース期間（分子の月数）が「0」の場合
            If NDec(drOut("LeasePeriod2")) = 0 Then
                ' AQ143特例リース償却限度額0を設定
                drOut("TokiNormalShokyakuLimit") = 0

                ' 入力項目のAD143リース資産種別区分（リース資産・旧リース資産）で分岐する
            Else
                ' This runs only when TokiNormalShokyakuLimitKbn is false and LeasePeriod2 is
                ' non-zero, which keeps the divisor below from being zero. When the flag is true,
                ' the limit keeps the value the row already holds and goes unchanged into the
                ' comparison below. The base read in each case must match the LeaseKbn branch
                ' above, because that branch zeroed the other two bases.
                Select Case NStr(drOut("LeaseKbn"))
                    ' リース資産種類区分が「0：旧国外リース資産等」の場合
                    ' AQ143特例リース償却限度額＝国外リース償却限度額計算基礎額×AJ144s[P36][S36]【リース期間(月数）】÷AI144s[P36][S36]【リース期間(月数）】
                    Case "0"
                        ' Worked example: base 1,000,000, TokiLeasePeriod 7 and LeasePeriod2 60
                        ' give 7,000,000 ÷ 60 = 116,666.66… before rounding. The product is formed
                        ' first and then passed to Math.Divide, with 10 as its third argument.
                        drOut("TokiNormalShokyakuLimit") = _
                            Math.Divide(NDec(drOut("KyuKokugaiLeaseCalcBaseGaku")) * NDec(drOut("TokiLeasePeriod")), NDec(drOut("LeasePeriod2")), 10)
                        ' リース資産種類区分が「1：旧リース資産」の場合
                        ' AQ143特例リース償却限度額＝T143リース償却限度額計算基礎額×AJ144s[P36][S36]【リース期間(月数）】÷AI144s[P36][S36]【リース期間(月数）】
                    Case "1"
                        drOut("TokiNormalShokyakuLimit") = _
                            Math.Divide(NDec(drOut("KyuLeaseCalcBaseGaku")) * NDec(drOut("TokiLeasePeriod")), NDec(drOut("LeasePeriod2")), 10)
                    Case Else
                        ' リース資産種類区分が「2：リース資産」または「9：該当なし」の場合
                        ' AQ143特例リース償却限度額＝V143リース償却限度額計算基礎額×AJ144s[P36][S36]【リース期間(月数）】÷AI144s[P36][S36]【リース期間(月数）】
                        drOut("TokiNormalShokyakuLimit") = _
                            Math.Divide(NDec(drOut("LeaseCalcBaseGaku")) * NDec(drOut("TokiLeasePeriod")), NDec(drOut("LeasePeriod2")), 10)
                End Select

                ' 入力項目の10（1）13【償却費の額の計算】　⑦償却方法計の「2：定率法」の行に入力された[計算方法]に応じた丸める方法に従って計算した金額を入力します。
                Select Case NStr(drOut("SanshutsuGakuRoundKbn"))
                    ' [計算方法]が「0：1円未満切捨」の場合
                    Case "0"
                        ' With the 116,666.66… example, per the branch comments, code "0" gives
                        ' 116,666, "1" gives 116,667 and "2" gives 116,667. Any other code leaves
                        ' the unrounded quotient in the row.
                        drOut("TokiNormalShokyakuLimit") = Math.RoundDown(NDec(drOut("TokiNormalShokyakuLimit")), 0)
                        ' [計算方法]が「1：1円未満切上」の場合
                    Case "1"
                        drOut("TokiNormalShokyakuLimit") = Math.RoundUp(NDec(drOut("TokiNormalShokyakuLimit")), 0)
                        ' [計算方法]が「2：1円未満四捨五入」の場合
                    Case "2"
                        drOut("TokiNormalShokyakuLimit") = Math.ToHalfAjust(NDec(drOut("TokiNormalShokyakuLimit")), 0)
                End Select
            End If
        End If

        ' 特例リース償却限度額 ≧ 入力項目の【32】N146当期申告償却額の場合
        If NDec(drOut("TokiNormalShokyakuLimit")) >= NDec(drOut("TokiShokyakuGaku")) Then
            'AQ144S146差引償却額（不足）= AQ143S143特例リース償却限度額 – N146当期申告償却額
            drOut("SashihikiShokyakuGakuFusoku") = NDec(drOut("TokiNormalShokyakuLimit")) - NDec(drOut("TokiShokyakuGaku"))
            'AR144S146差引償却額（超過）= 0
            drOut("SashihikiShokyakuGakuChoka") = 0
        Else
            ' AQ144S146差引償却額（不足）= 0
            drOut("SashihikiShokyakuGakuFusoku") = 0
            'AR144S146差引償却額（超過）
            drOut("SashihikiShokyakuGakuChoka") = NDec(drOut("TokiShokyakuGaku")) - NDec(drOut("TokiNormalShokyakuLimit"))
        End If

        ' The comparison above sets exactly one of shortfall and excess to a non-zero value, or
        ' both to 0 when they are equal. For example, limit 116,667 against declared 120,000 gives
        ' excess 3,333 and shortfall 0. Carry-forward is excess plus both prior carry-forwards
        ' minus both current reductions, floored at 0: 3,333 + 10,000 + 0 − 5,000 − 0 = 8,333. It
        ' reads the excess, so it must stay after the comparison.
        drOut("ChokaYokukiKurikoshiGaku") = NDec(drOut("SashihikiShokyakuGakuChoka")) + NDec(drOut("ChokaZenkiKurikoshiGakuSoto")) + NDec(drOut("ChokaZenkiKurikoshiGaku")) _
            - NDec(drOut("ChokaTokiNinyoFusokuGaku")) - NDec(drOut("ChokaTokiNinyoTsumitateGaku"))
        If NDec(drOut("ChokaYokukiKurikoshiGaku")) < 0 Then
            drOut("ChokaYokukiKurikoshiGaku") = 0D
        End If
        drOut = Nothing
        Return ds
    End Function


    ''' <summary>
    ''' 合計入力行計算処理
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <param name="i"></param>
    ''' <remarks></remarks>
    Private Function InputKeiCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet, ByVal i As Integer) As DataSet

        Dim DT_OUT As DataTable = ds.Tables("M_HtsB16x04Meisai")
        Dim drOut As DataRow

        ' Total-entry rows only get the two deducted acquisition amounts recomputed, both
        ' regardless of LeaseKbn. The calculation bases, limit, shortfall, excess and
        ' carry-forward keep the values the row already holds, and SyuKeiCalc sums them as they
        ' are.
        drOut = DT_OUT.Rows(i)


        ' For example, 500,000 + 0 − 600,000 = −100,000 is stored as 0 by the clamp that follows.
        drOut("KyuKokugaiLeaseSashihikiShutokuGaku") = _
        NDec(drOut("KyuKokugaiLeaseShutokuGakuSoto")) + NDec(drOut("KyuKokugaiLeaseShutokuGaku")) _
        - NDec(drOut("KyuKokugaiLeaseAsshukuTsumitateGaku"))

        If NDec(drOut("KyuKokugaiLeaseSashihikiShutokuGaku")) < 0 Then
            drOut("KyuKokugaiLeaseSashihikiShutokuGaku") = 0
        End If

        drOut("KyuLeaseSashihikiShutokuGaku") = _
        NDec(drOut("KyuLeaseShutokuGakuSoto")) + NDec(drOut("KyuLeaseShutokuGaku")) _
        - NDec(drOut("KyuLeaseJigyoNendoSonkinGaku"))

        If NDec(drOut("KyuLeaseSashihikiShutokuGaku")) < 0 Then
            drOut("KyuLeaseSashihikiShutokuGaku") = 0
        End If

        ' Residual, guarantee, book-value and period inputs are zeroed, so these rows add nothing
        ' to those summary totals. If such a row is later switched to itemised entry and
        ' TokiNormalShokyakuLimitKbn is false, the zeroed LeasePeriod2 gives a limit of 0 until
        ' the periods are entered again.
        drOut("KyuKokugaiLeaseMitumoriZanzonGaku") = 0


        drOut("KyuLeaseZankaHoshoGaku") = 0
        drOut("LeaseZankaHoshoGaku") = 0
        drOut("ChoboKimatsuChobo") = 0
        drOut("ChoboKimatsuTsumitate") = 0
        drOut("ChoboTsumitateTorikuzushi") = 0
        drOut("LeasePeriod1") = 0
        drOut("LeasePeriod2") = 0
        drOut("TokiLeasePeriod") = 0
        drOut = Nothing
        Return ds

    End Function


    ''' <summary>
    ''' 集計行データクリア処理
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <remarks></remarks>
    Private Function clearColumnData(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

        Dim drOut As DataRow
        ' Row 0 of M_HtsB16x04 is the single summary row, and indexing it throws if the table is
        ' empty. The 30 fields cleared here are exactly the ones SyuKeiCalc adds to. A field added
        ' to one list must be added to the other, or its total will keep growing across calls.
        drOut = ds.Tables("M_HtsB16x04").Rows(0)

        ' DBNull is written instead of 0; the first accumulation reads it back through NDec.
        drOut("KyuKokugaiLeaseShutokuGakuSoto") = DBNull.Value
        drOut("KyuKokugaiLeaseShutokuGaku") = DBNull.Value
        drOut("KyuKokugaiLeaseAsshukuTsumitateGaku") = DBNull.Value
        drOut("KyuKokugaiLeaseSashihikiShutokuGaku") = DBNull.Value
        drOut("KyuKokugaiLeaseMitumoriZanzonGaku") = DBNull.Value
        drOut("KyuKokugaiLeaseCalcBaseGaku") = DBNull.Value
        drOut("KyuLeaseShutokuGakuSoto") = DBNull.Value
        drOut("KyuLeaseShutokuGaku") = DBNull.Value
        drOut("KyuLeaseJigyoNendoSonkinGaku") = DBNull.Value
        drOut("KyuLeaseSashihikiShutokuGaku") = DBNull.Value
        drOut("KyuLeaseZankaHoshoGaku") = DBNull.Value
        drOut("KyuLeaseCalcBaseGaku") = DBNull.Value
        drOut("LeaseShutokuGakuSoto") = DBNull.Value
        drOut("LeaseShutokuGaku") = DBNull.Value
        drOut("LeaseZankaHoshoGaku") = DBNull.Value
        drOut("LeaseCalcBaseGaku") = DBNull.Value
        drOut("ChoboKimatsuChobo") = DBNull.Value
        drOut("ChoboKimatsuTsumitate") = DBNull.Value
        drOut("ChoboTsumitateTorikuzushi") = DBNull.Value
        drOut("ChoboSashihikiChoboSoto") = DBNull.Value
        drOut("ChoboSashihikiChobo") = DBNull.Value
        drOut("TokiNormalShokyakuLimit") = DBNull.Value
        drOut("TokiShokyakuGaku") = DBNull.Value
        drOut("SashihikiShokyakuGakuFusoku") = DBNull.Value
        drOut("SashihikiShokyakuGakuChoka") = DBNull.Value
        drOut("ChokaZenkiKurikoshiGakuSoto") = DBNull.Value
        drOut("ChokaZenkiKurikoshiGaku") = DBNull.Value
        drOut("ChokaTokiNinyoFusokuGaku") = DBNull.Value
        drOut("ChokaTokiNinyoTsumitateGaku") = DBNull.Value
        drOut("ChokaYokukiKurikoshiGaku") = DBNull.Value

        Return ds

    End Function

#End Region

#Region "計算（集計行）"

    ''' <summary>
    ''' 集計行計算処理
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="ds"></param>
    ''' <param name="i"></param>
    ''' <remarks></remarks>
    Private Function SyuKeiCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet, ByVal i As Integer) As DataSet

        Dim DT_OUT As DataTable
        Dim drOut As DataRow
        Dim drOut2 As DataRow

        ' 集計行
        drOut = ds.Tables("M_HtsB16x04").Rows(0)
        ' 繰り返し行用
        DT_OUT = ds.Tables("M_HtsB16x04Meisai")
        ' Called once per detail row, right after that row is calculated, so each call adds
        ' exactly one row's results. Calling it twice for the same i would double that row's
        ' share.
        drOut2 = DT_OUT.Rows(i)

        ' R列合計計算
        drOut("KyuKokugaiLeaseShutokuGakuSoto") = NDec(drOut("KyuKokugaiLeaseShutokuGakuSoto")) + NDec(drOut2("KyuKokugaiLeaseShutokuGakuSoto"))
        ' Each line is a running sum of the summary value plus detail row i. For example, detail
        ' values 1,050,000 and 300,000 leave 1,350,000 in the summary after the second call.
        drOut("KyuKokugaiLeaseShutokuGaku") = NDec(drOut("KyuKokugaiLeaseShutokuGaku")) + NDec(drOut2("KyuKokugaiLeaseShutokuGaku"))
        drOut("KyuKokugaiLeaseAsshukuTsumitateGaku") = NDec(drOut("KyuKokugaiLeaseAsshukuTsumitateGaku")) + NDec(drOut2("KyuKokugaiLeaseAsshukuTsumitateGaku"))
        drOut("KyuKokugaiLeaseSashihikiShutokuGaku") = NDec(drOut("KyuKokugaiLeaseSashihikiShutokuGaku")) + NDec(drOut2("KyuKokugaiLeaseSashihikiShutokuGaku"))
        drOut("KyuKokugaiLeaseMitumoriZanzonGaku") = NDec(drOut("KyuKokugaiLeaseMitumoriZanzonGaku")) + NDec(drOut2("KyuKokugaiLeaseMitumoriZanzonGaku"))
        drOut("KyuKokugaiLeaseCalcBaseGaku") = NDec(drOut("KyuKokugaiLeaseCalcBaseGaku")) + NDec(drOut2("KyuKokugaiLeaseCalcBaseGaku"))
        drOut("KyuLeaseShutokuGakuSoto") = NDec(drOut("KyuLeaseShutokuGakuSoto")) + NDec(drOut2("KyuLeaseShutokuGakuSoto"))
        drOut("KyuLeaseShutokuGaku") = NDec(drOut("KyuLeaseShutokuGaku")) + NDec(drOut2("KyuLeaseShutokuGaku"))
        drOut("KyuLeaseJigyoNendoSonkinGaku") = NDec(drOut("KyuLeaseJigyoNendoSonkinGaku")) + NDec(drOut2("KyuLeaseJigyoNendoSonkinGaku"))
        drOut("KyuLeaseSashihikiShutokuGaku") = NDec(drOut("KyuLeaseSashihikiShutokuGaku")) + NDec(drOut2("KyuLeaseSashihikiShutokuGaku"))
        drOut("KyuLeaseZankaHoshoGaku") = NDec(drOut("KyuLeaseZankaHoshoGaku")) + NDec(drOut2("KyuLeaseZankaHoshoGaku"))
        drOut("KyuLeaseCalcBaseGaku") = NDec(drOut("KyuLeaseCalcBaseGaku")) + NDec(drOut2("KyuLeaseCalcBaseGaku"))
        drOut("LeaseShutokuGakuSoto") = NDec(drOut("LeaseShutokuGakuSoto")) + NDec(drOut2("LeaseShutokuGakuSoto"))
        drOut("LeaseShutokuGaku") = NDec(drOut("LeaseShutokuGaku")) + NDec(drOut2("LeaseShutokuGaku"))
        drOut("LeaseZankaHoshoGaku") = NDec(drOut("LeaseZankaHoshoGaku")) + NDec(drOut2("LeaseZankaHoshoGaku"))
        ' Derived fields are summed row by row, not recomputed from the summed inputs, so clamped
        ' rows show up in the totals. For example, row A with acquisition 100 and guarantee 200
        ' has base 0, and row B with 300 and 0 has base 300. The summary base is then 300, while
        ' the summed inputs give 400 − 200 = 200.
        drOut("LeaseCalcBaseGaku") = NDec(drOut("LeaseCalcBaseGaku")) + NDec(drOut2("LeaseCalcBaseGaku"))
        drOut("ChoboKimatsuChobo") = NDec(drOut("ChoboKimatsuChobo")) + NDec(drOut2("ChoboKimatsuChobo"))
        drOut("ChoboKimatsuTsumitate") = NDec(drOut("ChoboKimatsuTsumitate")) + NDec(drOut2("ChoboKimatsuTsumitate"))
        drOut("ChoboTsumitateTorikuzushi") = NDec(drOut("ChoboTsumitateTorikuzushi")) + NDec(drOut2("ChoboTsumitateTorikuzushi"))
        drOut("ChoboSashihikiChoboSoto") = NDec(drOut("ChoboSashihikiChoboSoto")) + NDec(drOut2("ChoboSashihikiChoboSoto"))
        drOut("ChoboSashihikiChobo") = NDec(drOut("ChoboSashihikiChobo")) + NDec(drOut2("ChoboSashihikiChobo"))
        ' The limit total adds each row's rounded (or flag-preserved) value. Rounding the summed
        ' unrounded limits once would not always give this total.
        drOut("TokiNormalShokyakuLimit") = NDec(drOut("TokiNormalShokyakuLimit")) + NDec(drOut2("TokiNormalShokyakuLimit"))
        drOut("TokiShokyakuGaku") = NDec(drOut("TokiShokyakuGaku")) + NDec(drOut2("TokiShokyakuGaku"))
        drOut("SashihikiShokyakuGakuFusoku") = NDec(drOut("SashihikiShokyakuGakuFusoku")) + NDec(drOut2("SashihikiShokyakuGakuFusoku"))
        drOut("SashihikiShokyakuGakuChoka") = NDec(drOut("SashihikiShokyakuGakuChoka")) + NDec(drOut2("SashihikiShokyakuGakuChoka"))
        drOut("ChokaZenkiKurikoshiGakuSoto") = NDec(drOut("ChokaZenkiKurikoshiGakuSoto")) + NDec(drOut2("ChokaZenkiKurikoshiGakuSoto"))
        drOut("ChokaZenkiKurikoshiGaku") = NDec(drOut("ChokaZenkiKurikoshiGaku")) + NDec(drOut2("ChokaZenkiKurikoshiGaku"))
        drOut("ChokaTokiNinyoFusokuGaku") = NDec(drOut("ChokaTokiNinyoFusokuGaku")) + NDec(drOut2("ChokaTokiNinyoFusokuGaku"))
        drOut("ChokaTokiNinyoTsumitateGaku") = NDec(drOut("ChokaTokiNinyoTsumitateGaku")) + NDec(drOut2("ChokaTokiNinyoTsumitateGaku"))
        ' Carry-forward is summed from each row's value already floored at 0, so a negative result
        ' in one row never offsets another row.
        drOut("ChokaYokukiKurikoshiGaku") = NDec(drOut("ChokaYokukiKurikoshiGaku")) + NDec(drOut2("ChokaYokukiKurikoshiGaku"))

        drOut2 = Nothing

        Return ds

    End Function

#End Region

End Class
End Namespace
