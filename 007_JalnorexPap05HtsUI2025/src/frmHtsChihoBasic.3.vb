' Drives one tax-return input page: screen values are read into the shared ShinkokushoInputData,
' sent through HtsChihoBasicCalcLogicGW for calculation, and the returned DataSet is merged back
' and redisplayed. Recalculation is triggered in four ways: an edited amount field is validated,
' an overwrite state changes, the page is opened (full calculation), or the page is saved
' (CalcControl). F5 flips overwrite mode on five amount fields, and their Enter and Leave handlers
' enable it only when JigyoYoshikiKbn and IsNHojinKojinRendoKbn allow. IsSettingData is raised
' around programmatic fills so the overwrite handler skips its recalculation. The refund bank
' fields can be copied from the first M_HtsB010Common row.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Hts.Data2025.HtsChihoBasicInfoData

Partial Public Class frmHtsChihoBasic
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "コントロール内定義"
    ''' <summary>
    ''' 非表示になるボタン、テキストの中をクリアし、使用不可にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction()
        ' UclBaseFunction can be Nothing, in which case nothing is changed. Otherwise the F5
        ' caption is emptied and F5 is disabled, and F5KeyDown then ignores presses because it
        ' checks F5Enabled first.
        If Not IsNothing(Me.UclBaseFunction) Then
            Me.UclBaseFunction.F5KeyText = ""
            Me.UclBaseFunction.F5Enabled = False
        End If
    End Sub

#Region "上書き"

    ''' <summary>
    ''' 上書き時計算処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtShotokuToukiKojoGaku_OverWriteCheckedChanged() Handles txtShotokuToukiKojoGaku.OverWriteCheckedChanged, txtKazeiStandardKampuKojoGaku.OverWriteCheckedChanged, txtShotokuGaku.OverWriteCheckedChanged, txtKazeiStandardSpecialKojoGaku.OverWriteCheckedChanged, txtShotokuGaikokuHojinZei.OverWriteCheckedChanged
        Try
            ' IsSettingData is True while btnHoujinInyou_Click or M_HtsBeppyoRelation_SetData fill
            ' fields in code. Returning here keeps those fills from starting a server calculation
            ' partway through.
            If Me.IsSettingData Then
                Exit Sub
            End If
            Dim ghdl As New HtsChihoBasicCalcLogicGW
            Dim dsCalcResult As New DataSet

            ' GetData must come first, so the calculation works on what is on screen rather than
            ' on the values stored earlier.
            GetData()
            ' The input data is converted to a DataSet, run through CalcBeppyo, and merged into an
            ' empty DataSet, which SetCalcData then writes back into ShinkokushoInputData.
            dsCalcResult.Merge(ghdl.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData)))

            'dsCalcResult取込
            HtsCommon.SetCalcData(dsCalcResult, ShinkokushoInputData)

            ' SetData shows the recalculated values. Any exception in these steps is caught below
            ' and shown as a message, and steps already done are not undone.
            SetData()

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(errmsg, ex))
        End Try
    End Sub

    ''' <summary>
    ''' F5KeyDown上書き
    ''' </summary>
    Private Sub frmHtsChihoBasic_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' F5Enabled is set by the Enter and Leave handlers of the five overwrite fields, so
            ' pressing F5 while any other control has focus does nothing.
            If Not Me.UclBaseFunction.F5Enabled Then Exit Sub

            ' Select Case True runs the first Case whose expression is True, which here is the
            ' field that has focus. If none of the five has focus, nothing changes.
            Select Case True
                '--------------------------------------------------------------
                '  上書き
                '--------------------------------------------------------------
                Case Me.txtShotokuToukiKojoGaku.Focused
                    ' Each press flips IsOverWrite, so a second press returns the field to its
                    ' earlier state.
                    Me.txtShotokuToukiKojoGaku.IsOverWrite = Not Me.txtShotokuToukiKojoGaku.IsOverWrite
                Case Me.txtKazeiStandardKampuKojoGaku.Focused
                    Me.txtKazeiStandardKampuKojoGaku.IsOverWrite = Not Me.txtKazeiStandardKampuKojoGaku.IsOverWrite
                Case Me.txtShotokuGaku.Focused
                    Me.txtShotokuGaku.IsOverWrite = Not Me.txtShotokuGaku.IsOverWrite
                Case Me.txtKazeiStandardSpecialKojoGaku.Focused
                    Me.txtKazeiStandardSpecialKojoGaku.IsOverWrite = Not Me.txtKazeiStandardSpecialKojoGaku.IsOverWrite
                Case Me.txtShotokuGaikokuHojinZei.Focused
                    Me.txtShotokuGaikokuHojinZei.IsOverWrite = Not Me.txtShotokuGaikokuHojinZei.IsOverWrite
            End Select

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(errmsg, ex))
        End Try
    End Sub

#Region "Enterイベント"

#Region "上書き"

    ''' <summary>
    '''  F5ボタンEnabled対応 Enter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtShotokuToukiKojoGaku_Enter(sender As Object, e As System.EventArgs) Handles txtShotokuToukiKojoGaku.Enter
        ' This needs M_HtsBasicInfo to hold at least one row. F5 is offered for this field only
        ' when JigyoYoshikiKbn is "0", and the matching Leave handler uses the same test, so
        ' enabling and disabling stay paired.
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            Me.EnabledFunction()
        End If
    End Sub

    ''' <summary>
    '''  F5ボタンEnabled対応 Enter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtKazeiStandardKampuKojoGaku_Enter(sender As Object, e As System.EventArgs) Handles txtKazeiStandardKampuKojoGaku.Enter
        ' There is no condition here: F5 is enabled on every entry to this field and disabled on
        ' every exit.
        Me.EnabledFunction()
    End Sub

    ''' <summary>
    '''  F5ボタンEnabled対応 Leave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtShotokuToukiKojoGaku_Leave(sender As Object, e As System.EventArgs) Handles txtShotokuToukiKojoGaku.Leave
        ' This uses the same "0" test as the Enter handler. For any other value F5 was never
        ' enabled here, so there is nothing to turn off.
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            Me.DisabledFunction()
        End If
    End Sub

    ''' <summary>
    '''  F5ボタンEnabled対応 Leave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtKazeiStandardKampuKojoGaku_Leave(sender As Object, e As System.EventArgs) Handles txtKazeiStandardKampuKojoGaku.Leave
        Me.DisabledFunction()
    End Sub

    ''' <summary>
    '''  F5ボタンEnabled対応 Enter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtShotokuGaku_Enter(sender As Object, e As System.EventArgs) Handles txtShotokuGaku.Enter
        ' Both tests must pass: IsNHojinKojinRendoKbn, which M_HtsBeppyoRelation_SetData_Sabu
        ' fills from the relation row, and JigyoYoshikiKbn equal to "0".
        If Me.IsNHojinKojinRendoKbn AndAlso ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            Me.EnabledFunction()
        End If
    End Sub

    ''' <summary>
    '''  F5ボタンEnabled対応 Leave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtShotokuGaku_Leave(sender As Object, e As System.EventArgs) Handles txtShotokuGaku.Leave
        ' This is the same two-part test as the Enter handler, so F5 is disabled on exit in
        ' exactly the cases where it was enabled on entry.
        If Me.IsNHojinKojinRendoKbn AndAlso ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            Me.DisabledFunction()
        End If
    End Sub

    ''' <summary>
    '''  F5ボタンEnabled対応 Enter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtKazeiStandardSpecialKojoGaku_Enter(sender As Object, e As System.EventArgs) Handles txtKazeiStandardSpecialKojoGaku.Enter
        Try
            ' Only the relation flag is tested here, not JigyoYoshikiKbn. The Try block turns any
            ' failure into a message, so it does not propagate out of the Enter event.
            If Me.IsNHojinKojinRendoKbn Then
                Me.EnabledFunction()
            End If

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(errmsg, ex))
        End Try
    End Sub

    ''' <summary>
    '''  F5ボタンEnabled対応 Leave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtKazeiStandardSpecialKojoGaku_Leave(sender As Object, e As System.EventArgs) Handles txtKazeiStandardSpecialKojoGaku.Leave
        Try
            ' This is the same single-flag test as the Enter handler above.
            If Me.IsNHojinKojinRendoKbn Then
                Me.DisabledFunction()
            End If

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(errmsg, ex))
        End Try
    End Sub

    ''' <summary>
    '''  F5ボタンEnabled対応 Enter
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtShotokuGaikokuHojinZei_Enter(sender As Object, e As System.EventArgs) Handles txtShotokuGaikokuHojinZei.Enter
        ' This is the same two-part condition used for txtShotokuGaku.
        If Me.IsNHojinKojinRendoKbn AndAlso ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            Me.EnabledFunction()
        End If
    End Sub

    ''' <summary>
    '''  F5ボタンEnabled対応 Leave
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtShotokuGaikokuHojinZei_Leave(sender As Object, e As System.EventArgs) Handles txtShotokuGaikokuHojinZei.Leave
        If Me.IsNHojinKojinRendoKbn AndAlso ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            Me.DisabledFunction()
        End If
    End Sub
#End Region
#End Region
#End Region
#End Region

    ''' <summary>
    ''' 一覧より選択されている帳票が開かれた場合の処理を記述します。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            '--------------------------------------------------------------
            '  ファンクションキーの表示を初期化
            '--------------------------------------------------------------
            If Not IsNothing(Me.UclBaseFunction) Then
                ' Every function key this page uses starts disabled each time the page opens. F5
                ' comes back only through the Enter handlers of the overwrite fields.
                Me.UclBaseFunction.F5Enabled = False        '上書き
                Me.UclBaseFunction.F6Enabled = False        'コード表
                Me.UclBaseFunction.F7Enabled = False        '登録
                Me.UclBaseFunction.F8Enabled = False        '欄外入力
                Me.UclBaseFunction.F9Enabled = False
                Me.UclBaseFunction.F11Enabled = False       '再計算
            End If

            '最新データの取得
            If Not ShinkokushoInputData Is Nothing Then
                ' Nothing is calculated or shown unless both the input data and its
                ' HtsChihoBasicInfoData exist. The order matters: the full calculation runs before
                ' SetData so that fresh values are displayed, and SetControlsStateByJigyoYoshiki
                ' runs after setUwagakiMode, so its UseOverWrite = False settings are applied
                ' last.
                If Not ShinkokushoInputData.HtsChihoBasicInfoData Is Nothing Then
                    '計算処理
                    HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                    'データの設定
                    SetData()
                    '上書きモードの設定
                    setUwagakiMode()
                    '事業様式区分に応じてコントロールの状態を切り替える
                    SetControlsStateByJigyoYoshiki()
                End If
            End If

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(errmsg, ex))
        End Try
    End Sub
    ''' <summary>
    ''' ページのチェック処理
    ''' </summary>
    ''' <returns>【戻り値】true：エラーあり false：エラーなし</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            '--------------------------------------------------------------
            '  ページのチェックを行う
            '--------------------------------------------------------------
            If Me.PageCheck() Then
                ' True is the error result and stops before saving. When the checks pass, PageSave
                ' runs and the function reaches its end without a Return, so it yields Boolean's
                ' default False.
                Return True
            End If

            '--------------------------------------------------------------
            '  保存処理を行う
            '--------------------------------------------------------------
            Me.PageSave()

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            ' After an exception the message is shown and the function ends without a Return, so
            ' it also yields False.
            UIUtil.ShowErrorMessage(GetErrorMessage(errmsg, ex))
        End Try
    End Function

    ''' <summary>
    ''' 画面表示されているデータの保存処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        Try
            ' Without input data, nothing is calculated or read from the screen.
            If Not IsNothing(Me.ShinkokushoInputData) Then

                Dim ghdl As New HtsChihoBasicCalcLogicGW
                Dim dsCalcResult As New DataSet

                ' This calls CalcControl, not the CalcBeppyo used by the field handlers. It runs
                ' on ShinkokushoInputData as it stands, before the screen has been read.
                dsCalcResult.Merge(ghdl.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData)))

                'dsCalcResult取込
                HtsCommon.SetCalcData(dsCalcResult, Me.ShinkokushoInputData)

                ' GetData runs after the calculated results have been merged, so the screen
                ' contents are written into ShinkokushoInputData last. PageSave has no Return
                ' statement, so it yields False on every path.
                GetData()
            End If

        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(errmsg, ex))
        End Try
    End Function

    ''' <summary>
    ''' 法人引用ボタンクリックイベント。M_HtsB010Commonのデータを、該当する項目にセットする
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub btnHoujinInyou_Click(sender As Object, e As EventArgs) Handles btnHoujinInyou.Click
        ' Raising IsSettingData stops the overwrite handler from recalculating while
        ' SetDataB010Common writes the bank fields. It is lowered again once the copy finishes.
        Me.IsSettingData = True
        SetDataB010Common()
        Me.IsSettingData = False
    End Sub

#Region "還付金融機関"

    ''' <summary>
    ''' 「M_HtsB010Common」テーブルに存在するデータを、該当する項目にセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB010Common()
        ' When there are no M_HtsB010Common rows, nothing is copied. Otherwise only the first row
        ' is used.
        If 0 < Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count Then
            Dim htsB010CommonRow As HtsB010CommonData.M_HtsB010CommonRow = Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)

            ' When the branch-name column is DBNull and KampuKinyuShitenKbn is "1", the branch
            ' field gets the fixed text "本店". In every other case the stored branch name is
            ' copied. Bank name and account number are copied the same way in both branches.
            If htsB010CommonRow.NKampuKinyuShitenName Is DBNull.Value AndAlso htsB010CommonRow.KampuKinyuShitenKbn = "1" Then
                SetNValue(Me.txtKampuKinyuBankName, htsB010CommonRow.NKampuKinyuBankName)
                SetNValue(Me.txtKampuKinyuShitenName, "本店")
                SetNValue(Me.txtKampuKinyuKozaNumber, htsB010CommonRow.NKampuKinyuKozaNumber)
            Else
                SetNValue(Me.txtKampuKinyuBankName, htsB010CommonRow.NKampuKinyuBankName)
                SetNValue(Me.txtKampuKinyuShitenName, htsB010CommonRow.NKampuKinyuShitenName)
                SetNValue(Me.txtKampuKinyuKozaNumber, htsB010CommonRow.NKampuKinyuKozaNumber)
            End If

            ' A deposit type already entered is kept. The field is filled only when it is blank
            ' and the row's KampuKinyuYokinName is exactly "普通" or "当座", and the value written
            ' comes from NKampuKinyuYokinName.
            If Me.txtKampuKinyuYokinName.Text.Trim = "" Then
                If htsB010CommonRow.KampuKinyuYokinName = "普通" OrElse htsB010CommonRow.KampuKinyuYokinName = "当座" Then
                    SetNValue(Me.txtKampuKinyuYokinName, htsB010CommonRow.NKampuKinyuYokinName)
                End If
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' 別表計算を行い、画面に表示します。
    ''' </summary>
    Private Sub CalcBeppyoHtsChihoBasic()
        ' This is the same GetData, CalcBeppyo, SetCalcData, SetData sequence as the overwrite
        ' handler, but it has no IsSettingData check and no Try block. Exceptions therefore reach
        ' the calling Validated handler.
        Dim ghdl As New HtsChihoBasicCalcLogicGW
        Dim dsCalcResult As New DataSet

        GetData()
        dsCalcResult.Merge(ghdl.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData)))

        'dsCalcResult取込
        HtsCommon.SetCalcData(dsCalcResult, Me.ShinkokushoInputData)

        SetData()
    End Sub

#Region "別表の型を取得する"

    ''' <summary>
    ''' 「HTS_B_M_B010Relation」のデータを、該当する項目にセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub M_HtsBeppyoRelation_SetData()
        ' IsSettingData brackets the call the same way btnHoujinInyou_Click does, so the overwrite
        ' handler stays quiet during the fill.
        Me.IsSettingData = True

        M_HtsBeppyoRelation_SetData_Sabu()

        Me.IsSettingData = False
    End Sub

    ''' <summary>
    ''' 「HTS_B_M_B010Relation」のデータを、該当する項目にセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub M_HtsBeppyoRelation_SetData_Sabu()
        ' When there are no relation rows, IsNHojinKojinRendoKbn keeps its previous value.
        ' Otherwise only the first row's HojinKojinRendoKbn is used. This flag gates several
        ' Enter, Leave and Validated handlers on the page.
        If 0 < Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Count Then
            Dim htsBeppyoRelationRow As HtsBeppyoRelationData.M_HtsBeppyoRelationRow = Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0)

            Me.IsNHojinKojinRendoKbn = htsBeppyoRelationRow.HojinKojinRendoKbn
        End If
    End Sub

#End Region

#Region "再計算処理"

    ''' <summary>
    ''' txtShotokuToshiKuriireGaku_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtShotokuToshiKuriireGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShotokuToshiKuriireGaku.Validated
        ' Modified is True only after an edit, so moving focus through the field without typing
        ' does not call the server. Clearing it after the calculation makes the next Validated do
        ' nothing unless there is a new edit. If the calculation throws, the flag stays set.
        If Me.txtShotokuToshiKuriireGaku.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtShotokuToshiKuriireGaku.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtShotokuToshiModoshiGaku_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtShotokuToshiModoshiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShotokuToshiModoshiGaku.Validated
        ' This follows the same edit-then-clear pattern: recalculate once per edit, then reset
        ' Modified.
        If Me.txtShotokuToshiModoshiGaku.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtShotokuToshiModoshiGaku.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtShotokuGaikokuHojinZei_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtShotokuGaikokuHojinZei_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShotokuGaikokuHojinZei.Validated
        ' This field also flips overwrite mode with F5. Here a recalculation happens only when its
        ' text was actually edited.
        If Me.txtShotokuGaikokuHojinZei.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtShotokuGaikokuHojinZei.Modified = False
        End If
    End Sub

#Region "標準税額控除"

    ''' <summary>
    ''' txtKazeiStandardKampuKojoGaku_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtKazeiStandardKampuKojoGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiStandardKampuKojoGaku.Validated
        ' This field recalculates on any edit, whatever the relation flag says.
        If Me.txtKazeiStandardKampuKojoGaku.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtKazeiStandardKampuKojoGaku.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtShunyuGaku_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtShunyuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShunyuGaku.Validated
        ' This is the same edit-then-clear pattern, with no mode condition.
        If Me.txtShunyuGaku.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtShunyuGaku.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtShotokuGaku_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtShotokuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The edit is ignored while IsNHojinKojinRendoKbn is True, and Modified then stays set. If
        ' the flag later becomes False, the next Validated recalculates.
        If Not Me.IsNHojinKojinRendoKbn AndAlso Me.txtShotokuGaku.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtShotokuGaku.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtShotokuKasanShotokuZei_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtShotokuKasanShotokuZei_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShotokuKasanShotokuZei.Validated
        ' This uses the same relation-flag rule: with the flag True, an edit neither recalculates
        ' nor clears Modified.
        If Not Me.IsNHojinKojinRendoKbn AndAlso Me.txtShotokuKasanShotokuZei.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtShotokuKasanShotokuZei.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtKazeiStandardZeigaku_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtKazeiStandardZeigaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiStandardZeigaku.Validated
        ' This uses the same relation-flag rule as the income amount fields above.
        If Not Me.IsNHojinKojinRendoKbn AndAlso Me.txtKazeiStandardZeigaku.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtKazeiStandardZeigaku.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtKazeiStandardShitohitokuZeigaku_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtKazeiStandardShitohitokuZeigaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiStandardShitohitokuZeigaku.Validated
        ' This uses the same relation-flag rule: it recalculates only when the flag is False and
        ' the text was edited.
        If Not Me.IsNHojinKojinRendoKbn AndAlso Me.txtKazeiStandardShitohitokuZeigaku.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtKazeiStandardShitohitokuZeigaku.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtKazeiStandardSpecialKojoGaku_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtKazeiStandardSpecialKojoGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKazeiStandardSpecialKojoGaku.Validated
        ' Unlike most Validated handlers on this page, this one catches exceptions from the
        ' calculation and shows them as a message.
        Try
            If Me.txtKazeiStandardSpecialKojoGaku.Modified Then
                CalcBeppyoHtsChihoBasic()
                Me.txtKazeiStandardSpecialKojoGaku.Modified = False
            End If
        Catch ex As Exception
            Dim errmsg As String = ex.Message
            UIUtil.ShowErrorMessage(GetErrorMessage(errmsg, ex))
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' txtHojinShotokuGaku_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtHojinShotokuGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojinShotokuGaku.Validated
        ' The recalculation is skipped while IsNHojinKojinRendoKbn is True, and Modified is then
        ' left set.
        If Not Me.IsNHojinKojinRendoKbn AndAlso Me.txtHojinShotokuGaku.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtHojinShotokuGaku.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtTokiKakuteiGaku_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtTokiKakuteiGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiKakuteiGaku.Validated
        ' This uses the same relation-flag rule as txtHojinShotokuGaku.
        If Not Me.IsNHojinKojinRendoKbn AndAlso Me.txtTokiKakuteiGaku.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtTokiKakuteiGaku.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtShotokuToukiKojoGaku_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtShotokuToukiKojoGaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShotokuToukiKojoGaku.Validated
        ' This field recalculates on any edit, whatever the relation flag says.
        If Me.txtShotokuToukiKojoGaku.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtShotokuToukiKojoGaku.Modified = False
        End If
    End Sub

    ''' <summary>
    ''' txtShotokuGaku_Validatedイベント。別表計算を行う
    ''' </summary>
    ''' <param name="sender">イベントを発生させた対象コントロール</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub txtShotokuGaku_Validated1(ByVal sender As Object, ByVal e As EventArgs) Handles txtShotokuGaku.Validated
        ' This handler recalculates on any edit of txtShotokuGaku, whatever the value of
        ' IsNHojinKojinRendoKbn.
        If Me.txtShotokuGaku.Modified Then
            CalcBeppyoHtsChihoBasic()
            Me.txtShotokuGaku.Modified = False
        End If
    End Sub

#End Region

#Region "コントロールの状態設定"

    ''' <summary>
    ''' 事業様式区分に応じて、所得に関連するコントロールの状態を切り替える
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetControlsStateByJigyoYoshiki()
        ' This needs at least one M_HtsChihoBasicInfo row, and the test below also needs at least
        ' one M_HtsBasicInfo row.
        If 0 < Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
            Dim HtsChihoBasicInfoRow As M_HtsChihoBasicInfoRow = Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)

            ' Only the value "1" changes anything. This method never re-enables these controls, so
            ' any other value leaves them in their current state.
            If Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then
                UIUtil.SetEnable(Me.lblShotokuKingakuNoKeisan, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuGaku, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuGakuNo, False, UIUtil.TextState.Disabled)
                ' UseOverWrite is turned off before the box is disabled. The same is done for
                ' txtShotokuToukiKojoGaku and txtShotokuGaikokuHojinZei, which together with this
                ' box are the overwrite fields in this section.
                Me.txtShotokuGaku.UseOverWrite = False
                UIUtil.SetEnable(Me.txtShotokuGaku, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblKasan, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuKasanShotokuZei, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuKasanShotokuZeiNo, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.txtShotokuKasanShotokuZei, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuToshiKuriireGaku, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuToshiKuriireGakuNo, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.txtShotokuToshiKuriireGaku, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblGenzan, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuToshiModoshiGaku, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuToshiModoshiGakuNo, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.txtShotokuToshiModoshiGaku, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuSashihikiTotal, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuSashihikiTotalNo, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.txtShotokuSashihikiTotal, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuToukiKojoGaku, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuToukiKojoGakuNo, False, UIUtil.TextState.Disabled)
                Me.txtShotokuToukiKojoGaku.UseOverWrite = False
                UIUtil.SetEnable(Me.txtShotokuToukiKojoGaku, False, UIUtil.TextState.Disabled)
                ' Only the caption of lblHojinShotokuGakuNo changes here, and the label stays
                ' enabled. Nothing in this method sets the caption back for other JigyoYoshikiKbn
                ' values.
                lblHojinShotokuGakuNo.Text = "76"
                UIUtil.SetEnable(Me.lblShotokuGaikokuHojinZei, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShotokuGaikokuHojinZeiNo, False, UIUtil.TextState.Disabled)
                Me.txtShotokuGaikokuHojinZei.UseOverWrite = False
                UIUtil.SetEnable(Me.txtShotokuGaikokuHojinZei, False, UIUtil.TextState.Disabled)
                ' The revenue amount row is disabled along with the income rows under the same "1"
                ' condition.
                UIUtil.SetEnable(Me.lblShunyuGaku, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.lblShunyuGakuNo, False, UIUtil.TextState.Disabled)
                UIUtil.SetEnable(Me.txtShunyuGaku, False, UIUtil.TextState.Disabled)
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' 金額フォーマットの末尾桁を変換する
    ''' </summary>
    ''' <param name="format">対象NumberFormat</param>
    ''' <param name="isRendoOnly">連動項目か否か</param>
    Private Function ConvertKingakuFormat(format As GrapeCity.Win.Input.NumberFormat, isRendoOnly As Boolean) As GrapeCity.Win.Input.NumberFormat
        ' Digit holds the digit pattern. A decimal pattern is detected through IndexOf, which
        ' returns -1 when there is no period.
        Dim newDigit As String = format.Digit
        ' Only a period after position 0 returns the format unchanged, and in that case its Zero
        ' and Null settings are kept as they were.
        If 0 < newDigit.IndexOf("."c) Then
            Return format
        End If

        ' The last character of Digit is replaced with "0" for linked-only fields and with "#"
        ' otherwise. For example, "###,###,##0" becomes "###,###,###" when isRendoOnly is False
        ' and stays "###,###,##0" when it is True. An empty Digit makes Substring throw
        ' ArgumentOutOfRangeException.
        If isRendoOnly Then
            newDigit = newDigit.Substring(0, newDigit.Length - 1) & "0"
        Else
            newDigit = newDigit.Substring(0, newDigit.Length - 1) & "#"
        End If
        format.Digit = newDigit

        'エラー文字が表示されないように注意
        format.Zero = ""
        format.Null = ""

        Return format
    End Function
    ''' <summary>
    ''' 金額フォーマットの末尾桁を変換する
    ''' </summary>
    ''' <param name="format">対象NumberFormat</param>
    ''' <param name="isRendoOnly">連動項目か否か</param>
    Private Function ConvertKingakuFormat(format As GrapeCity.Win.Input.NumberDisplayFormat, isRendoOnly As Boolean) As GrapeCity.Win.Input.NumberDisplayFormat
        ' This applies the same steps as the NumberFormat overload, for the display format. Which
        ' overload is called depends on the argument's type at compile time.
        Dim newDigit As String = format.Digit
        If 0 < newDigit.IndexOf("."c) Then
            Return format
        End If

        ' This is the same last-character rule, so "#,##0" becomes "#,##0" when isRendoOnly is
        ' True and "#,##" when it is False.
        If isRendoOnly Then
            newDigit = newDigit.Substring(0, newDigit.Length - 1) & "0"
        Else
            newDigit = newDigit.Substring(0, newDigit.Length - 1) & "#"
        End If
        format.Digit = newDigit

        'エラー文字が表示されないように注意
        format.Zero = ""
        format.Null = ""

        Return format
    End Function
End Class
