' Sets up a detail sheet and a totals sheet on a tree-page form, keeps their vertical scroll
' positions in step, and recalculates when certain cells change. Load sets up key navigation and
' marks row 10 of each column group as a result cell. The two Scroll handlers copy the top row
' from one sheet to the other, so either sheet can drive the scrolling. A change notification in
' rows 1 or 2 stores the active value and then calls CalcBeppyoHtsB16x06. Each handler except
' KeyDown shows exceptions through UIUtil.ShowErrorMessage rather than letting them escape.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Partial Public Class frmHtsB16x06_2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#Region "'Load'イベント"
    Private Sub frmHtsB16x06_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            '画面初期化処理

            shtKintoShokyaku.Controller.IsFocusMoveOnEnter = False 'Enterキー押下時のセルフォーカス移動を制御する
            shtKintoShokyaku.Controller.IsCellMoveOnTab = True 'Tabキー押下時のセルフォーカス移動を制御する
            shtKintoShokyaku.Controller.IsMoveOnTab = False 'Tabキー押下時のシート移動を制御する

            shtKintoShokyaku.Controller.InitCell()

            ' Columns are visited in steps of MeisaiColumnCount: with a step of 3 and 9 columns,
            ' these are 0, 3 and 6. The check skips cells already marked as result cells.
            For i As Integer = 0 To shtKintoShokyaku.MaxColumns - 1 Step MeisaiColumnCount
                If shtKintoShokyaku.Controller.IsResultCell(New Position(i, 10)) = False Then
                    shtKintoShokyaku.Controller.SetResultCell(New Position(i, 10), True)
                End If
            Next

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Try
        End Try
    End Sub
#End Region

#Region "Scrollイベント"
    Private Sub shtKintoShokyaku_Scroll(sender As Object, e As System.EventArgs) Handles shtKintoShokyaku.Scroll
        Try

            ' The totals sheet always stays at column 0 and only follows the detail sheet's row.
            shtKintoShokyakuGokei.TopLeft = New Position(0, shtKintoShokyaku.TopLeft.Row)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Try
        End Try
    End Sub
#End Region

#Region "Scrollイベント"
    Private Sub shtKintoShokyakuGokei_Scroll(sender As Object, e As System.EventArgs) Handles shtKintoShokyakuGokei.Scroll
        Try

            ' Keeps the detail sheet's current column and takes only the row from the totals
            ' sheet.
            shtKintoShokyaku.TopLeft = New Position(shtKintoShokyaku.TopLeft.Column, shtKintoShokyakuGokei.TopLeft.Row)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Try
        End Try
    End Sub
#End Region

#Region "CellNotifyイベント"
    Private Sub shtKintoShokyaku_CellNotify(sender As Object, e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtKintoShokyaku.CellNotify
        Try
            ' Only the notification whose enum value is 9 is acted on, and only in rows 1 and 2.
            If e.Name = CType(9, GrapeCity.Win.ElTabelle.CellNotifyEvents) Then
                If shtKintoShokyaku.ActivePosition.Row = 1 OrElse
                   shtKintoShokyaku.ActivePosition.Row = 2 Then
                    ' The active cell's value is written into the sheet before the recalculation
                    ' is called.
                    shtKintoShokyaku(shtKintoShokyaku.ActivePosition.Column, shtKintoShokyaku.ActivePosition.Row).Value = shtKintoShokyaku.ActiveCell.Value
                    CalcBeppyoHtsB16x06()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Try
        End Try
    End Sub
#End Region

#Region "KeyDownイベント"
    Private Sub shtKintoShokyaku_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles shtKintoShokyaku.KeyDown
        ' There is no Try block here, so exceptions from Sheet_KeyDown propagate.
        Sheet_KeyDown(sender, e, shtKintoShokyaku)
    End Sub
#End Region

End Class
