' Drives one page of a tree-navigated form. On entry it recalculates all data, fills the controls
' and focuses the first input. On leaving, it runs the page check, and only when that check
' returns False does it copy the controls back, run the page's server calculation and merge the
' result into the shared input data. Edits in the bound numeric editors trigger CalcBeppyo. F5 is
' relabelled and enabled only while one of the two foreign-tax boxes has focus.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB06x02x02
    Inherits frmHtsTreePageBase

#Region " Properties "
    ''' <summary>
    ''' Returns HtsData as HtsShinkokushoInputData; every read and write of input data on this page
    ''' goes through this property.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            Return HtsData
        End Get
    End Property
#End Region

#Region " PageSelect "
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' A True result from PageCheck returns True at once, so nothing is saved and F9 stays
            ' as it was; on the other path the function returns its default False.
            If Me.PageCheck Then
                Return True
            End If
            Me.PageSave()
            Me.SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage("画面遷移時(前)にエラーが発生しました。", ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

    Protected Overrides Sub PageAfterSelect()
        Try
            ' Recalculation runs before SetData so the controls are filled from freshly computed
            ' input data.
            HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
            Me.SetData()
            ' Focus goes to the first foreign-tax box before F9 is enabled.
            Me.txtNofuKojoForeignHojinZei.Select()
            Me.SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage("画面遷移時(後)にエラーが発生しました。", ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region " Page Check Save Method "
    Protected Overrides Function PageCheck() As Boolean
        ' A True from the base check is passed straight through, and the date check is skipped.
        If MyBase.PageCheck Then
            Return True
        End If

        ' Both arrays list the editors for periods 1 to 4 in the same order, so each From editor
        ' sits at the same index as its matching To editor; the result of DateCheck becomes the
        ' page check result.
        Return HtsCommon.DateCheck(Me.UserContext _
                                   , New Framework.UI.JalnorexDateTimeEditor3() {txtZenkiGengaku1KiNendoFrom, txtZenkiGengaku2KiNendoFrom, txtZenkiGengaku3KiNendoFrom, txtZenkiGengaku4KiNendoFrom} _
                                   , New Framework.UI.JalnorexDateTimeEditor3() {txtZenkiGengaku1KiNendoTo, txtZenkiGengaku2KiNendoTo, txtZenkiGengaku3KiNendoTo, txtZenkiGengaku4KiNendoTo})
    End Function
    Protected Overrides Function PageSave() As Boolean
        ' The controls are read into the input data first, because that data is converted to a
        ' DataSet and sent to the calculation.
        Me.GetData()

        Dim ds As DataSet = (New Hts.UI.ServiceGateway2025.HtsB06x02x02CalcLogicGW).CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))
        ' The calculated values are written back into the same input data, and the DataSet is then
        ' disposed.
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)
        ds.Dispose()
        ds = Nothing
    End Function
#End Region 'Pageセーブメソッド

#Region " Draw Method "
    Private Sub frmHtsB06x02x02_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            '共通部品の左寄せ設定 START
            txtZenkiGengaku1KiNendoFrom.cmbEra.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
            txtZenkiGengaku2KiNendoFrom.cmbEra.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
            txtZenkiGengaku3KiNendoFrom.cmbEra.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
            txtZenkiGengaku4KiNendoFrom.cmbEra.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
            txtZenkiGengaku1KiNendoTo.cmbEra.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
            txtZenkiGengaku2KiNendoTo.cmbEra.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
            txtZenkiGengaku3KiNendoTo.cmbEra.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
            txtZenkiGengaku4KiNendoTo.cmbEra.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
            '共通部品の左寄せ設定 END
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage("画面起動時にエラーが発生しました。", ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region " Event Method"
    '計算コントロールのValidatedイベント
    Private Sub CalcNumericEditor_Validated(sender As Object, e As System.EventArgs) Handles txtZenkiGengaku4Ki.Validated, txtZenkiGengaku3Ki.Validated, txtZenkiGengaku2Ki.Validated, txtZenkiGengaku1Ki.Validated, txtSpecialKojoForeignHojinZei.Validated, txtTokiGengakuSpecialGengaku.Validated, txtMinashiRishiKojoForeignHojinZei.Validated, txtNofuRishiKojoForeignHojinZei.Validated
        Try
            ' Every control bound to this handler must be a JalnorexNumericEditor, or the cast
            ' throws and the error message is shown.
            Dim calcBox = DirectCast(sender, JalnorexNumericEditor)
            ' Recalculation runs only when the value was edited. Clearing Modified afterwards
            ' stops a later Validated with no new input from recalculating again.
            If calcBox.Modified = True Then
                Me.CalcBeppyo()
                calcBox.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage("計算コントロールの検証後処理でエラーが発生しました。", ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtKojoForeignHojinZei_Enter(sender As Object, e As EventArgs) Handles txtMinashiKojoForeignHojinZei.Enter, txtNofuKojoForeignHojinZei.Enter
        Try
            ' When UclBaseFunction is Nothing, the F5 change is skipped.
            If Not IsNothing(Me.UclBaseFunction) Then
                '表示を上書き入力切替に変更する。
                Me.UclBaseFunction.F5KeyText = "上書切替"
                '押下可能にする。
                Me.UclBaseFunction.F5Enabled = True
            End If
        Catch ex As Exception
            ' The exception's own message is used as the error text here.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtKojoForeignHojinZei_Leave(sender As Object, e As EventArgs) Handles txtMinashiKojoForeignHojinZei.Leave, txtNofuKojoForeignHojinZei.Leave
        Try
            ' This reverses the Enter handler, so F5 is usable only while one of the two boxes has
            ' focus.
            If Not IsNothing(Me.UclBaseFunction) Then
                '表示を削除する。
                Me.UclBaseFunction.F5KeyText = String.Empty
                '押下不可能にする。
                Me.UclBaseFunction.F5Enabled = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

End Class
