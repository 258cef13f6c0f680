' Shows one row of the C06-11 data, chosen by the business-format combo, in editable amount boxes,
' and sends edits to a calculation gateway. When a user edit or option change triggers a
' recalculation, CalcBeppyo writes the controls into the model with GetData, converts the model to
' a DataSet and calls the gateway. It then copies the results back and redisplays them with
' SetData. IsSettingData is set while controls are being filled, so handlers skip recalculation.
' nowJigyoYoshikiKbn.editRow holds the displayed row index, and page navigation checks and saves
' on leaving and reloads on arrival.
Option Strict On

Imports Jalnorex.Pap05.Framework.[UI]
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmHtsC06x11
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Every read and write of the input model in this class goes through this cast; CType throws
    ''' if HtsData holds some other type.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property



#Region "操作処理"

    ''' <summary>
    ''' 画面Load
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub frmHtsC06x11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These state setups run before the row index is reset and the combo is filled, so the
        ' controls are configured before any row data is shown.
        SetIsHojinKojinRendoKbn()
        SetCtrlsStateByJigyoYoshikiKbnAndDenkiKyokyuGyoKbnFormat()

        ' 事業実施年段の選択行番号を初期化　後で行を選択した時に値あるフラグ用
        nowJigyoYoshikiKbn.editRow = -1

        ' Because editRow is -1 at this point, a SelectedIndexChanged raised by filling the combo
        ' skips GetData and only loads the selected row, so no control values are written into a
        ' row that was never shown.
        SetCboJigyoYoshikiKbn()

    End Sub

    ''' <summary>
    ''' F5 toggles overwrite mode only while the carryforward amount box has focus and is editable;
    ''' the Enter and Leave handlers below label and enable the key for that same window.
    ''' </summary>
    Private Sub frmHtsC06x11_F5KeyDown() Handles Me.F5KeyDown

        Try
            If ActiveControl Is txtKurikoshiKessonGaku Then
                If Not UIUtil.GetResultTextState(txtKurikoshiKessonGaku).Equals(UIUtil.TextState.ReadOnly) Then
                    ' 上書き切替
                    txtKurikoshiKessonGaku.IsOverWrite = Not txtKurikoshiKessonGaku.IsOverWrite
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' 未済・再生可能数チェックチェンジ時イベント
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub optMinjiSaisei_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        optKaisan.CheckedChanged, _
        optMinjiSaisei.CheckedChanged
        Try
            ' Both handled controls are JalnorexRadioButton, so the cast holds for every raised
            ' event.
            Dim rdo As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            ' CheckedChanged fires for the option being cleared as well as the one being set;
            ' testing Checked makes one click recalculate once, and IsSettingData suppresses it
            ' while SetData fills the controls.
            If Not IsSettingData AndAlso rdo.Checked Then
                ' 別表の計算処理
                CalcBeppyo()
                ControlEnable()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 入力チェックイベント発生時の再計算処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub CalcCtrl_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtSaimuMenjoGaku.Validated, _
        txtShizaiTeikyoGaku.Validated, _
        txtShizaiTeikyoOtherGaku.Validated, _
        txtShihonTotal.Validated, _
        txtKurikoshiKessonGaku.Validated

        Try
            Dim ctrl As GrapeCity.Win.Input.EditBase = CType(sender, GrapeCity.Win.Input.EditBase)

            ' Recalculation runs only when the user actually changed the value. Modified is
            ' cleared afterwards, so leaving the box again without editing does not recalculate a
            ' second time.
            If ctrl.Modified Then
                ' 別表の計算処理
                CalcBeppyo()
                ctrl.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtKurikoshiKessonGaku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtKurikoshiKessonGaku.Enter

        Try
            If Not UIUtil.GetResultTextState(txtKurikoshiKessonGaku).Equals(UIUtil.TextState.ReadOnly) Then
                ' F5 is labelled and enabled only when the box is editable; a read-only box leaves
                ' F5 as it was.
                UclBaseFunction.F5KeyText = "上書切替"
                UclBaseFunction.F5Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub txtKurikoshiKessonGaku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtKurikoshiKessonGaku.Leave

        Try
            ' Clears the F5 label and disables it on leaving, so F5 never toggles overwrite for
            ' another control.
            UclBaseFunction.F5KeyText = String.Empty
            UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' 入力チェックイベント発生時の再計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKurikoshiKessonGaku_OverWriteCheckedChanged() Handles txtKurikoshiKessonGaku.OverWriteCheckedChanged
        Try
            ' Turning overwrite off recalculates so the computed amount replaces the manual one;
            ' turning it on keeps the value for the user to type over. SetData sets IsOverWrite
            ' while IsSettingData is set, so loading a row does not recalculate.
            If Not IsSettingData AndAlso _
                Not txtKurikoshiKessonGaku.IsOverWrite Then

                ' 別表の計算処理
                CalcBeppyo()

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Switching from index 0 to 1 first runs GetData while editRow is still 0, saving the controls
    ''' into row 0. It then sets editRow to 1 and SetData loads row 1.
    ''' </summary>
    Private Sub cboJigyoYoshikiKbn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BusinessFormatKindCombo.SelectedIndexChanged
        '事業実施年度が選択された時

        If nowJigyoYoshikiKbn.editRow >= 0 AndAlso Not isPageAfterSelect Then
            ' データセット
            GetData()
        End If

        nowJigyoYoshikiKbn.editRow = BusinessFormatKindCombo.SelectedIndex
        SetData()

    End Sub

    ''' <summary>
    ''' 画面選択後に行う処理
    ''' </summary>
    ''' <remarks>拡張する場合に使用する</remarks>
    Protected Overrides Sub PageAfterSelect()

        Try
            ' The Finally block clears the flag even when a step throws, so later combo changes
            ' save normally.
            isPageAfterSelect = True
            ' 先に金額チェック
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            ' データ設定
            SetData()

            ' Runs after SetData so the enable states reflect the values just loaded.
            ControlEnable()

            ' 外形標準課税法人かどうか設定
            SetIsGaikeiStandardKazeiHojin()

            ' 事業実施区分と電気供給業区分のコントロール状態を設定
            SetCtrlsStateByJigyoYoshikiKbnAndDenkiKyokyuGyoKbnEnable()

            '「F9:ダイアログ」を表示する
            SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            isPageAfterSelect = False
        End Try
    End Sub

    ''' <summary>
    ''' 画面選択前に行う処理
    ''' </summary>
    ''' <returns>キャンセルフラグ</returns>
    ''' <remarks>拡張する場合に使用する
    ''' Trueを返した場合、選択をキャンセルする</remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' Returning True cancels navigation when PageCheck reports a problem. If an exception is
        ' caught, the function ends without a Return and yields False, so navigation proceeds.
        Try
            '項目チェック
            If MyBase.PageCheck() Then
                ' PageSave and hiding F9 are skipped when the page is rejected, leaving F9 visible
                ' on the page that stays selected.
                Return True
            End If

            ' 計算処理
            PageSave()

            '「F9:ダイアログ」を非表示にする
            SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

    ''' <summary>
    ''' ページの保存
    ''' </summary>
    ''' <returns>エラーの時True</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        '画面価のデータセットしてモデルに戻す
        GetData()

        'データセットからビジネスロジックに渡す型に変換する
        Dim inputDataSet As DataSet = HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData)

        '計算処理呼び出し
        Dim outputDataSet As DataSet = New HtsC06x11CalcLogicGW().CalcControl(UserContext, inputDataSet)

        '計算結果データセット格納処理
        HtsCommon.SetCalcData(outputDataSet, ShinkokushoInputData)

        ' The output DataSet is released once its values have been copied into
        ' ShinkokushoInputData.
        outputDataSet.Dispose()
        outputDataSet = Nothing

    End Function

#End Region

#Region "内部処理"
    ''' <summary>
    ''' 別表の計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo()
        '画面価のデータセットしてモデルに戻す
        GetData()
        'データセットからビジネスロジックに渡す型に変換する

        Dim inputDataSet As DataSet = HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData)

        '別表の計算処理呼び出し
        Dim outputDataSet As DataSet = New HtsC06x11CalcLogicGW().CalcBeppyo(UserContext, inputDataSet)

        '計算結果データセット格納処理
        HtsCommon.SetCalcData(outputDataSet, ShinkokushoInputData)

        outputDataSet.Dispose()
        outputDataSet = Nothing

        ' Redisplays the recalculated values, including computed totals the user cannot edit
        ' directly.
        SetData()

        ' 外形標準課税法人かどうか設定
        SetIsGaikeiStandardKazeiHojin()
    End Sub


    ''' <summary>
    ''' C06-11, C06-11明細、B07-04をコントロールにセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' Handlers for option and overwrite changes check this flag, so filling the controls here
        ' does not start a recalculation; Finally resets it if loading throws.
        IsSettingData = True
        Try
            'C06-11
            ShowMainSectionData()

            'C06-11明細
            SetDataC06x11Meisai()

            'B07-04
            SetDataB07x04()
        Finally
            IsSettingData = False
        End Try
    End Sub


#Region "C06-11"

    '--------------------------------------------------------------------
    ' C06-11
    '--------------------------------------------------------------------
    ''' <summary>
    ''' C06-11をコントロールにセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowMainSectionData()

        ' editRow must be a valid row index here; -1 or a value beyond the row count makes this
        ' indexer throw, so SetData relies on editRow being set first.
        Dim data As HtsC06x11Data.M_HtsC06x11Row = ShinkokushoInputData.HtsC06x11Data.M_HtsC06x11(nowJigyoYoshikiKbn.editRow)


        ' 債務免除益
        txtSaimuMenjoGaku.DBValue = data.NSaimuMenjoGaku
        ' 資産譲渡他
        txtShizaiTeikyoGaku.DBValue = data.NShizaiTeikyoGaku
        ' 資産譲渡他
        txtShizaiTeikyoOtherGaku.DBValue = data.NShizaiTeikyoOtherGaku
        ' 差し引き所得
        txtRiekiTotal.DBValue = data.NRiekiTotal
        ' 繰越欠損金額
        txtKurikoshiKessonGaku.DBValue = data.NKurikoshiKessonGaku
        ' 上書切替
        If Not UIUtil.GetResultTextState(txtKurikoshiKessonGaku).Equals(UIUtil.TextState.ReadOnly) Then
            ' The saved overwrite flag is restored only when the box is editable. The change
            ' raises OverWriteCheckedChanged, which is ignored because IsSettingData is set.
            txtKurikoshiKessonGaku.IsOverWrite = data.KurikoshiKessonGakuKbn
        End If
        ' 資本等の金額の計
        txtShihonTotal.DBValue = data.NShihonTotal
        ' 当該事業年度の欠損金額
        txtKessonGaku.DBValue = data.NKessonGaku
        ' 差し引き後の所得金額
        txtSashihikiKessonGaku.DBValue = data.NSashihikiKessonGaku
        ' 所得控除額 控除後（上）
        txtShotokuKojogoGakuAfter.DBValue = data.NShotokuKojogoGakuAfter
        ' 所得控除 控除前（下）
        txtShotokuKojogoGakuBefore.DBValue = data.NShotokuKojogoGakuBefore

        ' 当期控除額（上段）
        txtTokiKojoGakuJodan.DBValue = data.NTokiKojoGakuJodan
        ' 当期控除額（下段）
        txtTokiKojoGakuGedan.DBValue = data.NTokiKojoGakuGedan
        ' 調整前欠損金の控除額 の合計欄
        txtChoseimaeKessonYokukiKurikoshi.DBValue = data.NChoseimaeKessonYokukiKurikoshi
        ' 個別控除対象欠損金額 の合計欄
        txtKessonJogaiGaku.DBValue = data.NKessonJogaiGaku
        ' 翌期へ繰り越す欠損金額 の合計欄
        txtChoseimaeKessonYokukiKurikoshiTotal.DBValue = data.NChoseimaeKessonYokukiKurikoshiTotal
        ' 適用下限額により控除対象とならない欠損金額
        txtKessonJogaiGakuTotal.DBValue = data.NKessonJogaiGakuTotal
        ' 差し引き翌期へ繰り越す欠損金額
        txtSashihikKessonYokukiKurikoshiTotal.DBValue = data.NSashihikKessonYokukiKurikoshiTotal

    End Sub

#End Region

#End Region


End Class
