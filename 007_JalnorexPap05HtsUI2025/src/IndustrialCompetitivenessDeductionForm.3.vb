' Drives one input page of a tax-form workflow that holds 17 paired start/end date editors, amount
' editors and override-capable result editors. PageAfterSelect runs the full HtsCommon
' calculation, loads the controls through SetData and enables F9. Edits to dates and amounts then
' call CalcBeppyo. PageBeforeSelect runs PageCheck and, only if it passes, calls PageSave and
' disables F9. The IsSettingData flag is shared with the Validated and OverWriteCheckedChanged
' handlers so that loading values from code does not start a recalculation. The F5 key toggles the
' override state of six result editors.
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

#Region " フィールド"
#End Region

#Region " プロパティー"
    ''' <summary>
    ''' 申告書入力データ
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' CType returns Nothing when HtsData is Nothing and throws InvalidCastException when
            ' it holds another type, so callers test this property for Nothing before using it.
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property
    ''' <summary>
    ''' HTS基本情報
    ''' </summary>
    Private ReadOnly Property BasicInfoData() As HtsBasicInfoData
        Get
            ' Reads through ShinkokushoInputData without a Nothing check, so this property throws
            ' NullReferenceException when no input data is set.
            Return ShinkokushoInputData.HtsBasicInfoData
        End Get
    End Property

    ''' <summary>
    ''' Exposes the M_HtsChokaKoseigakuMeisai table of the current input data set; it throws like
    ''' BasicInfoData when ShinkokushoInputData is Nothing.
    ''' </summary>
    Private ReadOnly Property MyData() As HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiDataTable
        Get
            Return ShinkokushoInputData.HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisai
        End Get
    End Property

#End Region

#Region " メソッド"

#Region "オーバーライドメソッド"


    ''' <summary>
    ''' ページの保存処理を行います。
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        ' Any exception from GetData or CalcControl is shown in a message box instead of being
        ' propagated. The function has no Return, so it always yields False, including after an
        ' error.
        Try
            If ShinkokushoInputData Is Nothing Then
                Exit Function
            End If
            ' Reads the control values back into the data before CalcControl runs, so CalcControl
            ' works on the values the user just entered.
            GetData(True)
            CalcControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
    ''' <summary>
    ''' データのチェックを行います。
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean
        ' A True result from the base check means an error was already found, and it is passed on
        ' without running the date-pair checks below.
        If MyBase.PageCheck() = True Then
            Return True
        End If

        '開始と終了のエラーカラークリア
        Dim fromCtl() As JalnorexDateTimeEditor3 = {txtOkinawaKikaishutokuJigyonendoFrom1, txtOkinawaKikaishutokuJigyonendoFrom2, txtOkinawaKikaishutokuJigyonendoFrom3, txtOkinawaKikaishutokuJigyonendoFrom4, _
                                                    txtChushoTokuteiKeieiKojoJigyonendoFrom1, txtChushoTokuteiKeieiKojoJigyonendoFrom2, _
                                                    txtSangyoKyosoryokuHandotaiJigyonendoFrom1, txtSangyoKyosoryokuHandotaiJigyonendoFrom2, txtSangyoKyosoryokuHandotaiJigyonendoFrom3, _
                                                    txtSangyoKyosoryokuTokuteiJigyonendoFrom1, txtSangyoKyosoryokuTokuteiJigyonendoFrom2, txtSangyoKyosoryokuTokuteiJigyonendoFrom3, txtSangyoKyosoryokuTokuteiJigyonendoFrom4, _
                                                    txtFukkoSangyoKikaiShutokuJigyonendoFrom1, txtFukkoSangyoKikaiShutokuJigyonendoFrom2, txtFukkoSangyoKikaiShutokuJigyonendoFrom3, txtFukkoSangyoKikaiShutokuJigyonendoFrom4}
        ' Pairs with fromCtl by index: element i of each array must be the start and end of the
        ' same row. Both arrays hold 17 editors in the same row order. If toCtl were shorter, the
        ' loops indexed by fromCtl.Length would throw.
        Dim toCtl() As JalnorexDateTimeEditor3 = {txtOkinawaKikaishutokuJigyonendoTo1, txtOkinawaKikaishutokuJigyonendoTo2, txtOkinawaKikaishutokuJigyonendoTo3, txtOkinawaKikaishutokuJigyonendoTo4, _
                                                    txtChushoTokuteiKeieiKojoJigyonendoTo1, txtChushoTokuteiKeieiKojoJigyonendoTo2, _
                                                    txtSangyoKyosoryokuHandotaiJigyonendoTo1, txtSangyoKyosoryokuHandotaiJigyonendoTo2, txtSangyoKyosoryokuHandotaiJigyonendoTo3, _
                                                    txtSangyoKyosoryokuTokuteiJigyonendoTo1, txtSangyoKyosoryokuTokuteiJigyonendoTo2, txtSangyoKyosoryokuTokuteiJigyonendoTo3, txtSangyoKyosoryokuTokuteiJigyonendoTo4, _
                                                    txtFukkoSangyoKikaiShutokuJigyonendoTo1, txtFukkoSangyoKikaiShutokuJigyonendoTo2, txtFukkoSangyoKikaiShutokuJigyonendoTo3, txtFukkoSangyoKikaiShutokuJigyonendoTo4}

        ' Clears every highlight before checking, so a pair corrected since the last check loses
        ' its red marking even though the check below stops at the first bad pair.
        For i As Integer = 0 To fromCtl.Length - 1
            fromCtl(i).ClearError()
            toCtl(i).ClearError()
        Next

        For i As Integer = 0 To fromCtl.Length - 1
            ' Xor is True when exactly one side of the pair is empty, so a row left completely
            ' blank passes. Example: start entered and end empty marks only the end editor.
            If fromCtl(i).DBValue Is DBNull.Value Xor toCtl(i).DBValue Is DBNull.Value Then
                ' Marks the empty side, which is the one the user must fill in.
                If fromCtl(i).DBValue Is DBNull.Value Then
                    fromCtl(i).SetError()
                    UIUtil.ShowMessage(UserContext, "Hts_Err_Date")
                    fromCtl(i).Focus()
                    Return True
                End If
                toCtl(i).SetError()
                UIUtil.ShowMessage(UserContext, "Hts_Err_Date")
                toCtl(i).Focus()
                Return True
            ElseIf fromCtl(i).DBValue IsNot DBNull.Value AndAlso _
                    toCtl(i).DBValue IsNot DBNull.Value Then
                '共に入力されている時
                If toCtl(i).Value < fromCtl(i).Value Then
                    fromCtl(i).SetError()
                    toCtl(i).SetError()
                    UIUtil.ShowMessage(UserContext, "Hts_Err_Date")
                    fromCtl(i).Focus()
                    Return True
                End If
            End If
        Next
        ' Reached only when all 17 pairs are complete-or-blank and in order.
        Return False
    End Function
    ''' <summary>
    ''' ページの遷移前処理
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Runs the check before saving, so invalid dates are never written back. On failure it
        ' returns True and skips PageSave and SetF9KeyDisable. A caught exception leaves the
        ' result at False.
        Try
            If PageCheck() Then
                Return True
            End If
            PageSave()
            SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' フォームデータセットロード後(基本条件)
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' With no input data, the calculation and loading are skipped, but focus and F9 are
            ' still set.
            If ShinkokushoInputData IsNot Nothing Then
                '付表２計算①(この中で計算②８も)
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                '付表３～９
                SetData()
            End If
            ' Places the cursor on the first amount field after the controls have been filled.
            txtChushoKikaiShutokuChokaKoseigaku1.Select()
            SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region
#Region "計算処理系"

    ''' <summary>
    ''' 開始・終了日付Validate処理
    ''' </summary>
    Private Sub txtJigyonendoFrom_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles _
            txtOkinawaKikaishutokuJigyonendoFrom1.Validated, txtOkinawaKikaishutokuJigyonendoFrom2.Validated, txtOkinawaKikaishutokuJigyonendoFrom3.Validated, txtOkinawaKikaishutokuJigyonendoFrom4.Validated, _
            txtChushoTokuteiKeieiKojoJigyonendoFrom1.Validated, txtChushoTokuteiKeieiKojoJigyonendoFrom2.Validated, _
            txtSangyoKyosoryokuHandotaiJigyonendoFrom1.Validated, txtSangyoKyosoryokuHandotaiJigyonendoFrom2.Validated, txtSangyoKyosoryokuHandotaiJigyonendoFrom3.Validated, _
            txtSangyoKyosoryokuTokuteiJigyonendoFrom1.Validated, txtSangyoKyosoryokuTokuteiJigyonendoFrom2.Validated, txtSangyoKyosoryokuTokuteiJigyonendoFrom3.Validated, txtSangyoKyosoryokuTokuteiJigyonendoFrom4.Validated, _
            txtFukkoSangyoKikaiShutokuJigyonendoFrom1.Validated, txtFukkoSangyoKikaiShutokuJigyonendoFrom2.Validated, txtFukkoSangyoKikaiShutokuJigyonendoFrom3.Validated, txtFukkoSangyoKikaiShutokuJigyonendoFrom4.Validated
        ' Runs for every start-date editor. Only a JalnorexResultDateTimeEditor3 whose override is
        ' off is skipped, so other editor types always recalculate.
        Try
            If TypeOf sender Is JalnorexResultDateTimeEditor3 AndAlso _
                Not DirectCast(sender, JalnorexResultDateTimeEditor3).IsOverWrite Then
                Exit Sub
            End If
            '再計算期間別表
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' 開始・終了日付Validate処理
    ''' </summary>
    Private Sub txtJigyonendoTo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles _
            txtOkinawaKikaishutokuJigyonendoTo1.Validated, txtOkinawaKikaishutokuJigyonendoTo2.Validated, txtOkinawaKikaishutokuJigyonendoTo3.Validated, txtOkinawaKikaishutokuJigyonendoTo4.Validated, _
            txtChushoTokuteiKeieiKojoJigyonendoTo1.Validated, txtChushoTokuteiKeieiKojoJigyonendoTo2.Validated, _
            txtSangyoKyosoryokuHandotaiJigyonendoTo1.Validated, txtSangyoKyosoryokuHandotaiJigyonendoTo2.Validated, txtSangyoKyosoryokuHandotaiJigyonendoTo3.Validated, _
            txtSangyoKyosoryokuTokuteiJigyonendoTo1.Validated, txtSangyoKyosoryokuTokuteiJigyonendoTo2.Validated, txtSangyoKyosoryokuTokuteiJigyonendoTo3.Validated, txtSangyoKyosoryokuTokuteiJigyonendoTo4.Validated, _
            txtFukkoSangyoKikaiShutokuJigyonendoTo1.Validated, txtFukkoSangyoKikaiShutokuJigyonendoTo2.Validated, txtFukkoSangyoKikaiShutokuJigyonendoTo3.Validated, txtFukkoSangyoKikaiShutokuJigyonendoTo4.Validated
        ' Mirror of the start-date handler for the end-date editors. Keep both Handles lists in
        ' step with the arrays in PageCheck.
        Try
            If TypeOf sender Is JalnorexResultDateTimeEditor3 AndAlso _
                Not DirectCast(sender, JalnorexResultDateTimeEditor3).IsOverWrite Then
                Exit Sub
            End If
            '再計算期間別表
            CalcBeppyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates after a user edit to any of the 17 amounts that can be deducted in the current
    ''' year.
    ''' </summary>
    Private Sub txtTokiKojoKanogaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtOkinawaKikaishutokuTokiKojoKanogaku4.Validated, txtOkinawaKikaishutokuTokiKojoKanogaku3.Validated, txtOkinawaKikaishutokuTokiKojoKanogaku2.Validated, txtOkinawaKikaishutokuTokiKojoKanogaku1.Validated, _
        txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.Validated, txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.Validated, _
        txtSangyoKyosoryokuHandotaiKojoKanogaku1.Validated, txtSangyoKyosoryokuHandotaiKojoKanogaku2.Validated, txtSangyoKyosoryokuHandotaiKojoKanogaku3.Validated, _
        txtSangyoKyosoryokuTokuteiKojoKanogaku1.Validated, txtSangyoKyosoryokuTokuteiKojoKanogaku2.Validated, txtSangyoKyosoryokuTokuteiKojoKanogaku3.Validated, txtSangyoKyosoryokuTokuteiKojoKanogaku4.Validated, _
        txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.Validated, txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.Validated, txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.Validated, txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.Validated

        ' DirectCast throws when the sender is not a JalnorexNumericEditor. That exception is
        ' caught and shown like any other.
        Try
            Dim ctl As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            '手入力では設定しない
            If IsSettingData Then
                ' Values written by SetData also raise Validated. Leaving here keeps a load from
                ' triggering CalcBeppyo.
                Exit Sub
            End If
            '入力時だけ処理する
            If ctl.Modified Then
                '再計算期間別表
                CalcBeppyo()
                ' Resetting Modified means that leaving the field again without typing does not
                ' recalculate a second time.
                ctl.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Covers the carried-over amount editors, including the KyuyoUp series 2 through 10; there is
    ''' no handler for a first KyuyoUp editor. The logic is the same as
    ''' txtTokiKojoKanogaku_Validated.
    ''' </summary>
    Private Sub txtChokaKoseigaku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtOkinawaKikaishutokuChokaKoseigaku1.Validated, txtOkinawaKikaishutokuChokaKoseigaku2.Validated, txtOkinawaKikaishutokuChokaKoseigaku3.Validated, txtOkinawaKikaishutokuChokaKoseigaku4.Validated, _
        txtChushoKikaiShutokuChokaKoseigaku1.Validated, txtChushoKikaiShutokuChokaKoseigaku2.Validated, _
        txtChushoTokuteiKeieiKojoChokaKoseigaku1.Validated, txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.Validated, _
        txtSangyoKyosoryokuHandotaiChokaKoseigaku1.Validated, txtSangyoKyosoryokuHandotaiChokaKoseigaku2.Validated, txtSangyoKyosoryokuHandotaiChokaKoseigaku3.Validated, _
        txtSangyoKyosoryokuTokuteiChokaKoseigaku1.Validated, txtSangyoKyosoryokuTokuteiChokaKoseigaku2.Validated, txtSangyoKyosoryokuTokuteiChokaKoseigaku3.Validated, txtSangyoKyosoryokuTokuteiChokaKoseigaku4.Validated, _
        txtFukkoSangyoKikaiShutokuChokaKoseigaku1.Validated, txtFukkoSangyoKikaiShutokuChokaKoseigaku2.Validated, txtFukkoSangyoKikaiShutokuChokaKoseigaku3.Validated, txtFukkoSangyoKikaiShutokuChokaKoseigaku4.Validated, _
        txtKyuyoUpKojoChokaKoseigaku2.Validated, txtKyuyoUpKojoChokaKoseigaku3.Validated, txtKyuyoUpKojoChokaKoseigaku4.Validated, txtKyuyoUpKojoChokaKoseigaku5.Validated, _
        txtKyuyoUpKojoChokaKoseigaku6.Validated, txtKyuyoUpKojoChokaKoseigaku7.Validated, txtKyuyoUpKojoChokaKoseigaku8.Validated, txtKyuyoUpKojoChokaKoseigaku9.Validated, txtKyuyoUpKojoChokaKoseigaku10.Validated
        ' Same guard order as the amount handler: first the load flag, then the Modified flag, and
        ' Modified is cleared only after CalcBeppyo succeeds.
        Try
            Dim ctl As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            '手入力では設定しない
            If IsSettingData Then
                Exit Sub
            End If
            '入力時だけ処理する
            If ctl.Modified Then
                '再計算期間別表
                CalcBeppyo()
                ctl.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Enables F5 with the label 上書切替 only while one of the six Chusho result editors has focus, so
    ''' MyF5KeyDown can act on the focused editor.
    ''' </summary>
    Private Sub ResultEditor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.Enter, txtChushoTokuteiKeieiKojoJigyonendoFrom1.Enter, txtChushoTokuteiKeieiKojoJigyonendoTo1.Enter, txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.Enter, txtChushoTokuteiKeieiKojoJigyonendoFrom2.Enter, txtChushoTokuteiKeieiKojoJigyonendoTo2.Enter
        Try
            Me.UclBaseFunction.F5KeyText = "上書切替"
            Me.UclBaseFunction.F5Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Clears and disables F5 again when focus leaves one of those six editors, so F5 is not
    ''' offered on other fields.
    ''' </summary>
    Private Sub ResultEditor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.Leave, txtChushoTokuteiKeieiKojoJigyonendoFrom1.Leave, txtChushoTokuteiKeieiKojoJigyonendoTo1.Leave, txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.Leave, txtChushoTokuteiKeieiKojoJigyonendoFrom2.Leave, txtChushoTokuteiKeieiKojoJigyonendoTo2.Leave

        Try
            Me.UclBaseFunction.F5KeyText = ""
            Me.UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The handler receives no sender, so it reads the override state from ActiveControl instead.
    ''' </summary>
    Private Sub ResultEditor_OverWriteCheckedChanged() Handles _
        txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.OverWriteCheckedChanged, txtChushoTokuteiKeieiKojoJigyonendoFrom1.OverWriteCheckedChanged, txtChushoTokuteiKeieiKojoJigyonendoTo1.OverWriteCheckedChanged, txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.OverWriteCheckedChanged, txtChushoTokuteiKeieiKojoJigyonendoFrom2.OverWriteCheckedChanged, txtChushoTokuteiKeieiKojoJigyonendoTo2.OverWriteCheckedChanged
        Try
            '手入力では設定しない
            If IsSettingData Then
                Exit Sub
            End If
            ' Defaults to True, so when the active control is neither result editor type, no
            ' recalculation happens.
            Dim isOverWrite As Boolean = True
            If TypeOf Me.ActiveControl Is JalnorexResultDateTimeEditor3 Then
                isOverWrite = DirectCast(Me.ActiveControl, JalnorexResultDateTimeEditor3).IsOverWrite
            ElseIf TypeOf Me.ActiveControl Is JalnorexResultNumericEditor Then
                isOverWrite = DirectCast(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite
            End If
            '解除された時だけ処理する
            If Not isOverWrite Then
                '再計算期間別表
                CalcBeppyo()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Flips IsOverWrite on the focused result editor. When any other control is active, F5 does
    ''' nothing here.
    ''' </summary>
    Private Sub MyF5KeyDown() Handles Me.F5KeyDown

        Try
            If TypeOf Me.ActiveControl Is JalnorexResultDateTimeEditor3 Then
                Dim ctl As JalnorexResultDateTimeEditor3 = DirectCast(Me.ActiveControl, JalnorexResultDateTimeEditor3)
                ctl.IsOverWrite = Not ctl.IsOverWrite
            ElseIf TypeOf Me.ActiveControl Is JalnorexResultNumericEditor Then
                Dim ctl As JalnorexResultNumericEditor = DirectCast(Me.ActiveControl, JalnorexResultNumericEditor)
                ctl.IsOverWrite = Not ctl.IsOverWrite
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


#End Region

#Region "内部メソッド"
    ''' <summary>
    ''' Sets IsSettingData around SetDataFuhyo so that the Validated and OverWriteCheckedChanged
    ''' handlers above exit early while values are written from code.
    ''' </summary>
    Private Sub SetData()
        '手入力では設定しない
        IsSettingData = True

        '付表２までのデータをセットする
        SetDataFuhyo()

        '手入力では設定しない
        IsSettingData = False
    End Sub
#End Region

#End Region

End Class
