' Displays and edits a statement of deducted and refunded corporation tax amounts, made of detail
' rows, one header row of subtotals and totals, and business-year From/To date pairs. When the
' page is selected, PageAfterSelect runs a full recalculation, copies the dataset rows into the
' controls through SetData, and applies the override display state of the current-period field.
' While the page is open, a Validated event on a linked field runs CallCalcBeppyoC06x02x05, which
' reads the screen back with GetData, sends the whole dataset to the calculation gateway, merges
' the result and redisplays it. When the page is left, PageBeforeSelect checks the date pairs,
' then saves and runs the control calculation. IsSettingData is shared state that stops handlers
' and GetData from acting while SetData is writing the controls.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06x02x05
    Inherits frmHtsTreePageBase

#Region "控除還付法人税額明細書(M_C06x02x05)"

    ''' -------------------------------------------------
    ''' <summary>
    ''' 特定欄・上書状態変更時
    ''' </summary>
    ''' <remarks>
    ''' 特定欄の上書状態が変更されたときに計算を行う
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------
    Private Sub txtTokiKojoKampuHojinZei_OverWriteCheckedChanged() Handles txtTokiKojoKampuHojinZei.OverWriteCheckedChanged

        ' The Try keeps an exception from the recalculation inside this control event, where it
        ' becomes an error dialog. The recalculation runs only when the field is in the Hide
        ' state, that is, not overwritten, so that switching the override off lets the calculated
        ' amount replace the typed one.
        Try
            '再表示時は処理を行わない
            If Me.IsSettingData Then

                ' CalcBeppyoC06x02x05 itself calls SetData, so reacting while the form is writing
                ' its own values would start a second recalculation from inside the first.
                Return

            End If

            '特定欄・上書きでない時
            If UIUtil.GetResultTextState(txtTokiKojoKampuHojinZei) = UIUtil.TextState.Hide Then

                '別表の計算を行う
                CalcBeppyoC06x02x05()

            End If

        Catch ex As Exception

            'エラーメッセージを表示して、処理を終了する
            Dim strMessage As String = ex.Message
            ' The exception and its message are both passed on so GetErrorMessage can build the
            ' dialog text; the handler then ends without rethrowing.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub


    '------------------------------------------------------------------------------
    ' *    功能名称        : EnabledFunction
    ' *    机能概要        : コントロールは上書状態時、実行するファンクション有効
    '----------------------------------------------------------------------------*

    Private Sub EnabledFunction()

        'Function初期化前の場合、処理しない
        If IsNothing(Me.UclBaseFunction) = True Then

            ' Focus can reach the field before the function key bar exists; without this guard the
            ' property access below would fail on Nothing.
            Return

        End If

        ' F5 is offered as the override toggle only while the override field has focus.
        ' Rendou_Enter calls this, and frmHtsC06x02x05_F5KeyDown does the toggling.
        Me.UclBaseFunction.F5KeyText = "上書切替"
        Me.UclBaseFunction.F5Enabled = True

    End Sub


    '------------------------------------------------------------------------------
    ' *    功能名称        : DisabledFunction
    ' *    机能概要        : コントロールは通常状態時、実行するファンクション無効
    '----------------------------------------------------------------------------*

    Private Sub DisabledFunction()

        'Function初期化前の場合、処理しない
        If IsNothing(Me.UclBaseFunction) = True Then

            Return

        End If

        ' Clearing the label and disabling F5 on Leave leaves F5 with no meaning anywhere else on
        ' this page.
        Me.UclBaseFunction.F5KeyText = ""
        Me.UclBaseFunction.F5Enabled = False

    End Sub

    '''------------------------------------------------------------------------------
    ''' <summary>
    ''' 連動項目共通Enterイベント(フォーカス取得)
    ''' </summary>
    ''' <param name="sender">呼び出し元コントロール</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    '''------------------------------------------------------------------------------

    Private Sub Rendou_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtTokiKojoKampuHojinZei.Enter

        '上書状態時、実行するファンクション有効
        EnabledFunction()

    End Sub

    '''------------------------------------------------------------------------------
    ''' <summary>
    ''' 連動項目Leaveイベント(フォーカス失う)
    ''' </summary>
    ''' <param name="sender">呼び出し元コントロール</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    '''------------------------------------------------------------------------------

    Private Sub Rendou_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtTokiKojoKampuHojinZei.Leave

        '通常状態時、実行するファンクション無効
        DisabledFunction()

    End Sub

#Region "ファンクションキー用"


    ''' -------------------------------------------------
    ''' <summary>
    ''' 第六表面にいるとき押されたF5KeyDownイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------
    Private Sub frmHtsC06x02x05_F5KeyDown() Handles Me.F5KeyDown

        ' Any failure while toggling is reported in a dialog instead of escaping the key event.
        Try
            'F5キー利用可能かを判定
            If Not FunctionControler.F5Enabled Then

                ' The key is ignored whenever the function controller reports F5 as unavailable.
                Exit Sub

            End If

            ' Only the override field reacts to F5; a press while any other control has focus does
            ' nothing.
            If True = txtTokiKojoKampuHojinZei.Focused Then

                '特定欄の上書状態を逆にする
                Me.ReverseOverWrite(txtTokiKojoKampuHojinZei)

            End If

        Catch ex As Exception

            'エラーメッセージを表示して、処理を終了する
            Dim strMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' -------------------------------------------------
    ''' <summary>
    ''' 上書状態を逆にする
    ''' </summary>
    ''' <param name="txtEditor"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------
    Private Sub ReverseOverWrite(ByVal txtEditor As JalnorexResultNumericEditor)

        ' The flag set here is what GetDataC06x02x05x stores into TokiKojoKampuHojinZeiKbn, and
        ' setUwagakiMode later turns it back into the Show or Hide state.
        txtEditor.IsOverWrite = Not txtEditor.IsOverWrite

    End Sub

#End Region

#End Region

#Region "ページ切り替え"

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' タブ・ページ選択後の処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Protected Overrides Sub PageAfterSelect()

        ' The redisplay runs when either the detail dataset or the header dataset is present.
        ' Inside each Not(...) the OrElse checks ShinkokushoInputData for Nothing before touching
        ' its members. The recalculation comes before SetData so the screen shows freshly computed
        ' totals.
        Try
            '再表示
            If Not (Me.ShinkokushoInputData Is Nothing OrElse Me.ShinkokushoInputData.HtsC06x02x05MeisaiData Is Nothing) Or _
               Not (Me.ShinkokushoInputData Is Nothing OrElse Me.ShinkokushoInputData.HtsC06x02x05Data Is Nothing) Then

                '全体計算
                HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)

                '明細データ設定
                SetData()

            End If

            '罫線の一般、上書き設定
            setUwagakiMode()

            '初期フォーカス設定 
            Me.CorporateTaxRefundDeduction01.Select()

            '前のページから取得した入力不要項目を使用不可設定にする
            SetF9KeyEnable()

        Catch ex As Exception

            'エラーメッセージを表示して、処理を終了する
            Dim strMessage As String = ex.Message
            ' An error during page entry is shown in a dialog and the rest of the entry steps are
            ' skipped.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' タブ・ページ選択前の処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' The Function has no Return on the save path or the exception path, so it yields the
        ' default False there, and True only when PageCheck reported an error.
        Try


            '画面のチェック処理
            If PageCheck() Then

                ' On a date error nothing is saved and the F9 settings are left as they are;
                ' PageCheck has already shown the message and moved focus.
                Return True

            Else

                '保存処理
                PageSave()

                '使用不可とした項目を使用可能にする
                SetF9KeyDisable()

            End If

        Catch ex As Exception

            'エラーメッセージを表示して、処理を終了する
            Dim strMessage As String = ex.Message
            ' An exception during saving is shown in a dialog, and the function still returns the
            ' default False.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Function

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' 画面情報保存処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Protected Overrides Function PageSave() As Boolean

        ' No path assigns a result, so PageSave returns False; callers in this file ignore the
        ' value.
        Try

            ' With no input data attached there is nothing to read into or calculate, so the save
            ' is skipped.
            If Me.ShinkokushoInputData IsNot Nothing Then

                'データ取得
                GetData()

                'コントローラー計算
                CalcControlHtsC06x02x05()

            End If

        Catch ex As Exception

            'エラーメッセージを表示して、処理を終了する
            Dim strMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Function

#End Region

#Region "データアクセス"

    ''' ---------------------------------------------------------------------------
    ''' <summary>
    ''' 申告書入力データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ---------------------------------------------------------------------------
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get

            ' HtsData from the base page is cast to the concrete input-data type; DirectCast
            ' throws if it holds any other type, and a Nothing passes through as Nothing.
            Return DirectCast(HtsData, HtsShinkokushoInputData)

        End Get
    End Property

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' 画面表示（申告書データ）
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Private Sub SetData()

        '再表示データ実行中
        Me.IsSettingData = True

        '控除還付法人税額明細書・明細項目
        SetDataC06x02x05xMeisai()

        '控除還付法人税額明細書
        SetDataC06x02x05x()

        '事業年度等・明細項目
        SetDataB07x01Meisai()

        '再表示データ終了
        Me.IsSettingData = False

    End Sub

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' 画面表示（控除還付法人税額明細書_M_HtsC06x02x05xMeisai）
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Private Sub SetDataC06x02x05xMeisai()

        '控除還付法人税額明細書明細が存在する場合
        Dim intIndex As Integer = 0
        ' Row intIndex of the detail table maps to the controls whose names end in intIndex + 1,
        ' so row 0 fills the "01" controls.
        If 0 < Me.ShinkokushoInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Count Then

            '控除還付法人税額明細書
            Dim row As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow
            For intIndex = 0 To Me.ShinkokushoInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Count - 1

                row = Me.ShinkokushoInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai(intIndex)

                '画面表示
                HtsCommon.SetNValue(txtKojoKampuHojinZei(intIndex), row.NKojoKampuHojinZei)
                ' These columns are displayed here but never read back in GetDataC06x02x05xMeisai,
                ' so their values come only from the calculation results.
                HtsCommon.SetNValue(txtKiKojoGaku(intIndex), row.NKiKojoGaku)
                HtsCommon.SetNValue(txtKojoMisaiGaku(intIndex), row.NKojoMisaiGaku)
                HtsCommon.SetNValue(txtTokiKojoGaku(intIndex), row.NTokiKojoGaku)
                ' The first row (index 0) gets no carry-forward value; only rows from the second
                ' onward fill txtYokukiKurikoshiGaku.
                If 0 < intIndex Then
                    HtsCommon.SetNValue(txtYokukiKurikoshiGaku(intIndex), row.NYokukiKurikoshiGaku)
                End If


                ' Clearing the local only drops this reference; the row stays in the table.
                row = Nothing

            Next

        End If

    End Sub

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' 画面表示（控除還付法人税額明細書_M_HtsC06x02x05x）
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Private Sub SetDataC06x02x05x()

        '控除還付法人税額明細書が存在する場合
        If 0 < Me.ShinkokushoInputData.HtsC06x02x05Data.M_HtsC06x02x05.Count Then

            '控除還付法人税額明細書
            Dim row As HtsC06x02x05Data.M_HtsC06x02x05Row = Me.ShinkokushoInputData.HtsC06x02x05Data.M_HtsC06x02x05(0)

            '画面表示
            '小計・当期
            HtsCommon.SetNValue(txtSubTotalKojoKampuHojinZei, row.NSubTotalKojoKampuHojinZei)
            ' Only the first header row is displayed; any later rows in the header table are
            ' ignored.
            HtsCommon.SetNValue(txtSubTotalKiKojoGaku, row.NSubTotalKiKojoGaku)
            HtsCommon.SetNValue(txtSubTotalKojoMisaiGaku, row.NSubTotalKojoMisaiGaku)
            HtsCommon.SetNValue(txtSubTotalTokiKojoGaku, row.NSubTotalTokiKojoGaku)
            HtsCommon.SetNValue(txtSubTotalYokukiKurikoshiGaku, row.NSubTotalYokukiKurikoshiGaku)
            ' The cast makes the call bind to the JalnorexNumericEditor form of SetNValue.
            ' GetDataC06x02x05x reads the value back with the same cast.
            HtsCommon.SetNValue(txtTokiKojoKampuHojinZei, row.NTokiKojoKampuHojinZei)
            ' This group shows the current-period line: unpaid amount, current deduction and
            ' carry-forward to the next period.
            HtsCommon.SetNValue(txtTokiKojoMisaiGaku, row.NTokiKojoMisaiGaku)
            HtsCommon.SetNValue(txtTokiKojoTokiKojoGaku, row.NTokiKojoGaku)
            HtsCommon.SetNValue(txtTokiYokukiKurikoshiGaku, row.NTokiYokukiKurikoshiGaku)
            ' These are the "same as above" totals; GetDataC06x02x05x reads two of them, the
            ' refund tax and the current deduction, back from the screen.
            HtsCommon.SetNValue(txtTotalKojoKampuHojinZeiDojo, row.NTotalKojoKampuHojinZeiDojo)
            HtsCommon.SetNValue(txtTotalKojoMisaiGakuDojo, row.NTotalKojoMisaiGakuDojo)
            HtsCommon.SetNValue(txtTotalTokiKojoGakuDojo, row.NTotalTokiKojoGakuDojo)
            HtsCommon.SetNValue(txtTotalYokukiKurikoshiGakuDojo, row.NTotalYokukiKurikoshiGakuDojo)
            '同上・外書
            HtsCommon.SetNValue(txtTotalKojoKampuHojinZeiDojoSoto, row.NTotalKojoKampuHojinZeiDojoSoto)
            ' These are the supplementary outside amounts for the same-as-above line; they are
            ' display-only in this file.
            HtsCommon.SetNValue(txtTotalKojoMisaiGakuDojoSoto, row.NTotalKojoMisaiGakuDojoSoto)
            HtsCommon.SetNValue(txtTotalYokukiKurikoshiGakuDojoSoto, row.NTotalYokukiKurikoshiGakuDojoSoto)
            '合計
            HtsCommon.SetNValue(txtTotalKojoKampuHojinZei, row.NTotalKojoKampuHojinZei)
            ' These are the grand totals, written to the screen and never read back.
            HtsCommon.SetNValue(txtTotalKiKojoGaku, row.NTotalKiKojoGaku)
            HtsCommon.SetNValue(txtTotalKojoMisaiGaku, row.NTotalKojoMisaiGaku)
            HtsCommon.SetNValue(txtTotalTokiKojoGaku, row.NTotalTokiKojoGaku)
            HtsCommon.SetNValue(txtTotalYokukiKurikoshiGaku, row.NTotalYokukiKurikoshiGaku)

            ' Clearing the local only drops this reference to the first header row.
            row = Nothing

        End If

    End Sub

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' 画面表示（事業年度等_M_B07x01Meisai）
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Private Sub SetDataB07x01Meisai()

        Dim intIndex As Integer = 0
        ' No Count guard is needed: with an empty table the upper bound is -1 and the loop body
        ' never runs.
        For intIndex = 0 To Me.ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Count - 1

            '事業年度等・明細
            Dim row As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow = Me.ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai(intIndex)

            '画面表示
            HtsCommon.SetNValue(txtJigyoNendoFrom(intIndex), row.NJigyoNendoDateFrom)
            ' Row intIndex fills the date pair named with intIndex + 1; for example, index 0 fills
            ' "txtJigyoNendo011" and "txtJigyoNendo012".
            HtsCommon.SetNValue(txtJigyoNendoTo(intIndex), row.NJigyoNendoDateTo)

            ' Clearing the local only drops this reference; the row stays in the table.
            row = Nothing

        Next

    End Sub

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' 画面入力を罫線一般、上書きを設定
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Private Sub setUwagakiMode()

        ' Only header row 0 decides the state. The field is set to Hide when
        ' TokiKojoKampuHojinZeiKbn is False or when the nullable NTokiKojoKampuHojinZeiKbn is
        ' Nothing, and to Show only when the flag is True. With no header row the control keeps
        ' whatever state it had.
        If 0 < Me.ShinkokushoInputData.HtsC06x02x05Data.M_HtsC06x02x05.Count Then

            '控除還付法人税額明細書
            Dim row As HtsC06x02x05Data.M_HtsC06x02x05Row = Me.ShinkokushoInputData.HtsC06x02x05Data.M_HtsC06x02x05(0)


            '当期控除還付法人税額 上書き
            If row.TokiKojoKampuHojinZeiKbn = False OrElse row.NTokiKojoKampuHojinZeiKbn Is Nothing Then

                'データが無い場合、特定欄の背景色を変更する
                UIUtil.SetResultTextState(txtTokiKojoKampuHojinZei, UIUtil.TextState.Hide)

            Else

                'データがある場合、特定欄の背景色を変更する
                If row.TokiKojoKampuHojinZeiKbn = True Then
                    ' The Show state marks the field as overwritten by the user, which is the
                    ' state txtTokiKojoKampuHojinZei_OverWriteCheckedChanged tests against before
                    ' recalculating.
                    UIUtil.SetResultTextState(txtTokiKojoKampuHojinZei, UIUtil.TextState.Show)
                End If

            End If

            ' Clearing the local only drops this reference to header row 0.
            row = Nothing

        End If

    End Sub

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Private Sub GetData()

        ' While SetData is running, the controls are only partly filled; reading them back then
        ' would overwrite the dataset with mixed old and new values.
        If Me.IsSettingData Then
            Exit Sub
        End If

        '控除還付法人税額明細書・明細項目
        GetDataC06x02x05xMeisai()

        '控除還付法人税額明細書
        GetDataC06x02x05x()

        '事業年度等
        GetDataB07x01Meisai()

    End Sub

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' データ取得処理（控除還付法人税額明細書_M_HtsC06x02x05xMeisai）
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Private Sub GetDataC06x02x05xMeisai()

        Dim intIndex As Integer = 0
        ' Only the refund tax and the period deduction are user inputs per row; the other detail
        ' columns come back from the calculation.
        For intIndex = 0 To Me.ShinkokushoInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Count - 1

            '控除還付法人税額明細書・明細項目
            Dim row As HtsC06x02x05MeisaiData.M_HtsC06x02x05MeisaiRow = Me.ShinkokushoInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai(intIndex)

            ' Row intIndex is read from the controls whose names end in intIndex + 1, the same
            ' mapping SetDataC06x02x05xMeisai uses.
            row.NKojoKampuHojinZei = HtsCommon.GetNValue(txtKojoKampuHojinZei(intIndex))
            row.NKiKojoGaku = HtsCommon.GetNValue(txtKiKojoGaku(intIndex))

            ' Clearing the local only drops this reference; the updated row stays in the table.
            row = Nothing

        Next

    End Sub

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' データ取得処理（控除還付法人税額明細書_M_HtsC06x02x05x）
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Private Sub GetDataC06x02x05x()

        '控除還付法人税額明細書
        Dim row As HtsC06x02x05Data.M_HtsC06x02x05Row

        ' With no header row yet, a new row is built and stamped with the office ID and internal
        ' ID from UserContext. It is added to the table only after its values are filled, at the
        ' second Count check. Otherwise row 0 is edited in place.
        If 0 = Me.ShinkokushoInputData.HtsC06x02x05Data.M_HtsC06x02x05.Count Then

            row = Me.ShinkokushoInputData.HtsC06x02x05Data.M_HtsC06x02x05.NewM_HtsC06x02x05Row()
            row.NJimushoID = Me.UserContext.JimushoID
            row.NNaibuID = Me.UserContext.Komonsaki.NaibuID

        Else

            row = Me.ShinkokushoInputData.HtsC06x02x05Data.M_HtsC06x02x05(0)

        End If

        '当期控除還付法人税額
        row.NTokiKojoKampuHojinZei = HtsCommon.GetNValue(txtTokiKojoKampuHojinZei)
        ' The override flag is saved next to the value so the next page entry can restore the Show
        ' or Hide state through setUwagakiMode.
        row.TokiKojoKampuHojinZeiKbn = txtTokiKojoKampuHojinZei.IsOverWrite
        '同上の計
        row.NTotalKojoKampuHojinZeiDojo = HtsCommon.GetNValue(txtTotalKojoKampuHojinZeiDojo)
        ' Of the totals, only these two same-as-above amounts are taken from the screen; the rest
        ' are left to the calculation.
        row.NTotalTokiKojoGakuDojo = HtsCommon.GetNValue(txtTotalTokiKojoGakuDojo)

        ' Count is still zero only when the row was newly created above, so the new row is added
        ' exactly once and an existing row is never re-added.
        If 0 = Me.ShinkokushoInputData.HtsC06x02x05Data.M_HtsC06x02x05.Count Then
            Me.ShinkokushoInputData.HtsC06x02x05Data.M_HtsC06x02x05.AddM_HtsC06x02x05Row(row)
        End If

        ' Clearing the local only drops this reference to the header row.
        row = Nothing

    End Sub

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' データ取得処理（事業年度等_M_B07x01Meisai）
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Private Sub GetDataB07x01Meisai()

        Dim intIndex As Integer = 0
        ' The date loop runs over the business-year rows; with an empty table the upper bound is
        ' -1 and nothing is read.
        For intIndex = 0 To Me.ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Count - 1

            '事業年度等・明細
            Dim row As HtsB07x01MeisaiData.M_HtsB07x01MeisaiRow = Me.ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai(intIndex)

            ' The dates are read from the same named pair that SetDataB07x01Meisai filled for this
            ' index.
            row.NJigyoNendoDateFrom = HtsCommon.GetNValue(txtJigyoNendoFrom(intIndex))
            row.NJigyoNendoDateTo = HtsCommon.GetNValue(txtJigyoNendoTo(intIndex))

            ' Clearing the local only drops this reference; the updated date row stays in the
            ' table.
            row = Nothing

        Next

    End Sub

#End Region

#Region "画面制御"

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' 画面チェック処理
    ''' </summary>
    ''' <returns>
    ''' True:エラーあり、False:エラーなし
    ''' </returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Protected Overrides Function PageCheck() As Boolean


        'エラーメッセージ情報オブジェクト
        Dim msGW As New FwkMessageInfoLogicGW
        ' The new instance is replaced at once by the result of GetMessageInfo. The single
        ' "Hts_Err_Date" message serves both kinds of date error below.
        Dim msg As New MessageInfoData
        'メッセージ情報を取得する
        msg = msGW.GetMessageInfo(Me.UserContext, "Hts_Err_Date", "", "", "", "", "", "")

        'エラーをクリアする
        For i As Integer = 0 To Me.ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Count - 1
            ' Error marks on every row are cleared first so that a row corrected since the last
            ' check no longer shows as faulty.
            Me.txtJigyoNendoFrom(i).ClearError() 'From
            Me.txtJigyoNendoTo(i).ClearError() 'To
        Next

        'From, Toの日付の大小チェックを行う
        For i As Integer = 0 To Me.ShinkokushoInputData.HtsB07x01MeisaiData.M_HtsB07x01Meisai.Count - 1
            'どちらか(From, To)入力されていないとき
            If Me.txtJigyoNendoFrom(i).DBValue Is System.DBNull.Value Or Me.txtJigyoNendoTo(i).DBValue Is System.DBNull.Value Then
                'FromとToどちらも入力されていない場合、スルー
                If Not (Me.txtJigyoNendoFrom(i).DBValue Is System.DBNull.Value And Me.txtJigyoNendoTo(i).DBValue Is System.DBNull.Value) Then
                    '日付エラー
                    Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(msg.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                    ' A pair with exactly one side empty is an error. For example, From filled
                    ' with To empty fails here, while both sides empty passes the inner check.
                    Me.txtJigyoNendoFrom(i).SetError()
                    Me.txtJigyoNendoTo(i).SetError()
                    Me.txtJigyoNendoFrom(i).Focus()
                    ' Checking stops at the first bad row, with both dates marked and focus on its
                    ' From field; later rows are not examined until the next check.
                    Return True
                End If
            Else
                'どちらとも入力されているとき
                If Me.txtJigyoNendoFrom(i).Value > Me.txtJigyoNendoTo(i).Value Then
                    '日付エラー
                    Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage(msg.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                    ' From later than To is an error; equal From and To dates pass.
                    Me.txtJigyoNendoFrom(i).SetError()
                    Me.txtJigyoNendoTo(i).SetError()
                    Me.txtJigyoNendoFrom(i).Focus()
                    ' This branch returns True exactly as the one-side-empty branch does, so the
                    ' caller keeps the user on the page.
                    Return True
                End If
            End If
        Next


        ' False means every date pair is either complete and ordered or entirely empty.
        Return False

    End Function


#End Region

#Region "入力チェック"

    '事業年度(From)
    Private ReadOnly Property txtJigyoNendoFrom(ByVal index As Integer) As JalnorexDateTimeEditor3
        Get
            ' Builds the control name from the row index, padded to two digits by "0#", with 1 for
            ' From and 2 for To. For example, index 0 gives "txtJigyoNendo011" and index 9 gives
            ' "txtJigyoNendo101".
            Return DirectCast(UIUtil.FindControl(Me.pnlMeisai, "txtJigyoNendo" + (index + 1).ToString("0#") + "1"), JalnorexDateTimeEditor3)
        End Get
    End Property

    '事業年度(To)
    Private ReadOnly Property txtJigyoNendoTo(ByVal index As Integer) As JalnorexDateTimeEditor3
        Get
            ' The name is built the same way as for From but ends in "2"; for example, index 0
            ' gives "txtJigyoNendo012".
            Return DirectCast(UIUtil.FindControl(Me.pnlMeisai, "txtJigyoNendo" + (index + 1).ToString("0#") + "2"), JalnorexDateTimeEditor3)
        End Get
    End Property

    '控除還付法人税額
    Private ReadOnly Property txtKojoKampuHojinZei(ByVal index As Integer) As JalnorexNumericEditor
        Get
            ' The index becomes a two-digit suffix; for example, index 0 gives
            ' "txtKojoKampuHojinZei01" and index 9 gives "txtKojoKampuHojinZei10". If FindControl
            ' returns Nothing, DirectCast passes the Nothing through.
            Return DirectCast(UIUtil.FindControl(Me.pnlMeisai, "txtKojoKampuHojinZei" + (index + 1).ToString("0#")), JalnorexNumericEditor)
        End Get
    End Property

    '期控除額
    Private ReadOnly Property txtKiKojoGaku(ByVal index As Integer) As JalnorexNumericEditor
        Get
            ' The name is built the same way, so index 2 gives "txtKiKojoGaku03".
            Return DirectCast(UIUtil.FindControl(Me.pnlMeisai, "txtKiKojoGaku" + (index + 1).ToString("0#")), JalnorexNumericEditor)
        End Get
    End Property

    '控除未済額
    Private ReadOnly Property txtKojoMisaiGaku(ByVal index As Integer) As JalnorexNumericEditor
        Get
            ' The name is built the same way, so index 0 gives "txtKojoMisaiGaku01".
            Return DirectCast(UIUtil.FindControl(Me.pnlMeisai, "txtKojoMisaiGaku" + (index + 1).ToString("0#")), JalnorexNumericEditor)
        End Get
    End Property

    '当期控除額
    Private ReadOnly Property txtTokiKojoGaku(ByVal index As Integer) As JalnorexNumericEditor
        Get
            ' The name is built the same way, so index 0 gives "txtTokiKojoGaku01".
            Return DirectCast(UIUtil.FindControl(Me.pnlMeisai, "txtTokiKojoGaku" + (index + 1).ToString("0#")), JalnorexNumericEditor)
        End Get
    End Property

    '翌期繰越額
    Private ReadOnly Property txtYokukiKurikoshiGaku(ByVal index As Integer) As JalnorexNumericEditor
        Get
            ' The name is built the same way, so index 1 gives "txtYokukiKurikoshiGaku02";
            ' SetDataC06x02x05xMeisai never asks for index 0.
            Return DirectCast(UIUtil.FindControl(Me.pnlMeisai, "txtYokukiKurikoshiGaku" + (index + 1).ToString("0#")), JalnorexNumericEditor)
        End Get
    End Property

    ''' <summary>
    ''' 連動項目共通Validated
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKojoKampuHojinZei_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                               Handles txtTotalKojoKampuHojinZeiDojo.Validated, txtTotalTokiKojoGakuDojo.Validated, CorporateTaxRefundDeduction01.Validated, _
                                                       CorporateTaxRefundDeduction02.Validated, CorporateTaxRefundDeduction03.Validated, CorporateTaxRefundDeduction04.Validated, CorporateTaxRefundDeduction05.Validated, _
                                                       CorporateTaxRefundDeduction06.Validated, CorporateTaxRefundDeduction07.Validated, CorporateTaxRefundDeduction08.Validated, CorporateTaxRefundDeduction09.Validated, _
                                                       CorporateTaxRefundDeduction10.Validated, PeriodDeductionAmount01.Validated, PeriodDeductionAmount02.Validated, _
                                                       PeriodDeductionAmount03.Validated, PeriodDeductionAmount04.Validated, PeriodDeductionAmount05.Validated, _
                                                       PeriodDeductionAmount06.Validated, PeriodDeductionAmount07.Validated, PeriodDeductionAmount08.Validated, PeriodDeductionAmount09.Validated, _
                                                       PriorPeriodDeductionAmount10.Validated, txtTokiKojoKampuHojinZei.Validated

        ' Validated fires even when the value has not changed; CallCalcBeppyoC06x02x05 checks the
        ' Modified flags and decides whether a recalculation is needed.
        CallCalcBeppyoC06x02x05()

    End Sub

#End Region

#Region "制御クラス"


    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' 計算（控除還付法人税額明細書 M_HtsC06x02x05x・M_HtsC06x02x05xMeisai分）
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Private Sub CalcControlHtsC06x02x05()

        'ロジック呼び出し

        Dim logicGW As New HtsC06x02x05CalcLogicGW
        ' This empty DataSet is replaced by the one CalcControl returns.
        Dim ds As New System.Data.DataSet

        '制御計算
        ds = logicGW.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        ' The control calculation result is merged into the input data; no redisplay follows,
        ' because this runs from PageSave as the page is being left.
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)

        ' The returned DataSet is disposed only after SetCalcData has used it.
        ds.Dispose()
        ds = Nothing
        logicGW = Nothing


    End Sub

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' 計算呼び出し（連動項目変更イベント）
    ''' </summary>
    ''' <history>
    ''' </history>
    '''   2012/12/14
    ''' ------------------------------------------------------------------------------
    Private Sub CallCalcBeppyoC06x02x05()

        ' A failure in the check or the recalculation is shown in a dialog instead of escaping the
        ' Validated event.
        Try

            ' Recalculation runs only when at least one watched control has Modified set, so
            ' tabbing through fields without editing them starts no server call.
            If Me.CorporateTaxRefundDeduction01.Modified _
                OrElse Me.CorporateTaxRefundDeduction02.Modified _
                OrElse Me.CorporateTaxRefundDeduction03.Modified _
                OrElse Me.CorporateTaxRefundDeduction04.Modified _
                OrElse Me.CorporateTaxRefundDeduction05.Modified _
                OrElse Me.CorporateTaxRefundDeduction06.Modified _
                OrElse Me.CorporateTaxRefundDeduction07.Modified _
                OrElse Me.CorporateTaxRefundDeduction08.Modified _
                OrElse Me.CorporateTaxRefundDeduction09.Modified _
                OrElse Me.CorporateTaxRefundDeduction10.Modified _
                OrElse Me.PeriodDeductionAmount01.Modified _
                OrElse Me.PeriodDeductionAmount02.Modified _
                OrElse Me.PeriodDeductionAmount03.Modified _
                OrElse Me.PeriodDeductionAmount04.Modified _
                OrElse Me.PeriodDeductionAmount05.Modified _
                OrElse Me.PeriodDeductionAmount06.Modified _
                OrElse Me.PeriodDeductionAmount07.Modified _
                OrElse Me.PeriodDeductionAmount08.Modified _
                OrElse Me.PeriodDeductionAmount09.Modified _
                OrElse Me.PriorPeriodDeductionAmount10.Modified _
                OrElse Me.txtTokiKojoKampuHojinZei.Modified _
                OrElse Me.txtTotalKojoKampuHojinZeiDojo.Modified _
                OrElse Me.txtTotalTokiKojoGakuDojo.Modified Then

                'ロジック呼び出し
                Call CalcBeppyoC06x02x05()

                'Modifiedの解除
                For intIndex As Integer = 0 To Me.ShinkokushoInputData.HtsC06x02x05MeisaiData.M_HtsC06x02x05Meisai.Count - 1
                    ' The Modified flags are reset for each detail row's two input fields and for
                    ' the override field, so the next Validated event for the same edit does not
                    ' recalculate again.
                    Me.txtKojoKampuHojinZei(intIndex).Modified = False
                    Me.txtKiKojoGaku(intIndex).Modified = False
                Next
                ' The override field is reset separately because it is not one of the indexed
                ' detail controls.
                Me.txtTokiKojoKampuHojinZei.Modified = False

            End If

        Catch ex As Exception

            'エラーメッセージを表示して、処理を終了する
            Dim strMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' 計算（控除還付法人税額明細書 M_HtsC06x02x05x・M_HtsC06x02x05xMeisai分）
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' ------------------------------------------------------------------------------
    Private Sub CalcBeppyoC06x02x05()

        ' The Try keeps a failure in reading, calculating or redisplaying inside this method; the
        ' dialog is the only result.
        Try

            'ロジック呼び出し

            Dim logicGW As New HtsC06x02x05CalcLogicGW
            ' This empty DataSet is replaced by the one CalcBeppyo returns.
            Dim ds As New System.Data.DataSet

            'ロジック呼び出し
            GetData()
            '別表計算
            ds = logicGW.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
            HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)
            ' The order matters: GetData first, so the calculation sees the latest screen values,
            ' then SetCalcData, then SetData to show the results. SetData raises IsSettingData,
            ' which keeps the change handlers from starting another recalculation during the
            ' redisplay.
            Me.SetData()

            ' The returned DataSet is disposed only after its data has been merged and shown.
            ds.Dispose()
            ds = Nothing
            logicGW = Nothing

        Catch ex As Exception

            'エラーメッセージを表示して、処理を終了する
            Dim strMessage As String = ex.Message
            ' An error shows a dialog and leaves the screen as it was when the failure happened.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(strMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

End Class
