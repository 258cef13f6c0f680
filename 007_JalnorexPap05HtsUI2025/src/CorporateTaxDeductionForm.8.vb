' Partial form logic for a tree-page entry screen that keeps a recalculated amount field and a
' detail sheet in step with their overwrite (上書) state. Focus events on the previous-period base
' balance editor turn the F5 overwrite-toggle key on and off. Switching overwrite off or
' committing an edit calls CalcBeppyo to refresh computed values. ReSetResultCell walks the detail
' sheet after a column is added or removed and reapplies each revised acquisition cost cell's
' result and write-only state from the stored detail rows.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.Common
Imports Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoData2025
Imports Jalnorex.Pap05.Hts.UI2025.Common
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Infragistics.Win.Misc
Imports Jalnorex.Pap05.Framework.UI.UIUtil

Partial Public Class frmHtsB06x15
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Row indices of the detail sheet, used as the row half of a Position.
    ''' </summary>
    Private Enum MeisaiSheetRowIndex
        ColumnHeaderRow = 0         '列ヘッダー
        JigyoShumoku = 1            '事業種目
        ShisanShurui = 2            '資産の種類
        MachineName = 3             '設備名称
        Saimoku = 4                 '細目
        ShutokuDate = 5             '取得日
        JigyoDate = 6               '事業供用日
        ShutokuGaku = 7             '取得価額
        AsshukuHikiateKin = 8       '圧縮引当金
        KaiteiShutokuGakuKbn = 9    '改訂取得価額区分
        KaiteiShutokuGaku = 10      '改訂取得価額
    End Enum

    '上書切り替え
    Private Sub UwagakiRendoControl_Enter(sender As System.Object, e As System.EventArgs) _
            Handles txtZenkiKijunZanGaku.Enter
        Try
            ' The F5 overwrite toggle is labelled and enabled only while this field has focus, and
            ' Leave clears it again.
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    '上書切り替え
    Private Sub UwagakiRendoControl_Leave(sender As System.Object, e As System.EventArgs) _
            Handles txtZenkiKijunZanGaku.Leave
        Try
            UclBaseFunction.F5KeyText = String.Empty
            UclBaseFunction.F5Enabled = False
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub UwagakiRendoControl_OverWriteCheckedChanged() _
            Handles txtZenkiKijunZanGaku.OverWriteCheckedChanged
        Try
            ' Skipped while data is being loaded, so filling the screen does not trigger a
            ' recalculation.
            If Me.IsSettingData Then Return
            ' A recalculation happens only when overwrite is switched off, so that the computed
            ' value replaces the typed one.
            If Not CType(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite Then
                CalcBeppyo()
            End If
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    '上書き連動Validated後
    Private Sub UwagakiRendoControl_Validated(sender As System.Object, e As System.EventArgs) _
            Handles txtZenkiKijunZanGaku.Validated
        Try
            Dim targetControl As JalnorexResultNumericEditor = CType(sender, JalnorexResultNumericEditor)
            If targetControl.Modified Then
                CalcBeppyo()
                ' Clearing Modified after the recalculation means a later Validated without a new
                ' edit does not recalculate again.
                targetControl.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub SetNValue(targetControl As JalnorexResultNumericEditor, value As Object, isOverWrite As Boolean)
        ' The overwrite flag is applied before the value, so the editor takes the value in its
        ' intended state.
        targetControl.IsOverWrite = isOverWrite
        HtsCommon.SetNValue(targetControl, value)
    End Sub

    ''' <summary>
    ''' isAddKbn True means a column was inserted at targetColIndex, False means one was removed
    ''' there.
    ''' </summary>
    Private Sub ReSetResultCell(isAddKbn As Boolean, targetColIndex As Integer)
        Dim targetCount As Integer = 0
        ' Detail columns start at index 8 and repeat every ColumnCount columns.
        For ColI As Integer = 8 To shtMeisai.MaxColumns - 1 Step ColumnCount
            If isAddKbn AndAlso ColI = targetColIndex Then
                If Not shtMeisai.Controller.IsResultCell(New Position(ColI, MeisaiSheetRowIndex.KaiteiShutokuGaku)) Then
                    shtMeisai.Controller.SetResultCell(New Position(ColI, MeisaiSheetRowIndex.KaiteiShutokuGaku), True)
                End If
                ' An inserted column has no stored row yet, so its cell is writable and
                ' targetCount does not advance.
                shtMeisai.Controller.SetCellWriteOnly(New Position(ColI, MeisaiSheetRowIndex.KaiteiShutokuGaku), False)
            Else
                ' After a removal, the removed row's entry is skipped. For example, with removal
                ' at the second column, column 1 uses row 0 and column 2 uses row 2.
                If Not isAddKbn AndAlso ColI = targetColIndex Then targetCount += 1
                If targetCount < Me.ShinkokushoInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai.Count Then
                    If Not shtMeisai.Controller.IsResultCell(New Position(ColI, MeisaiSheetRowIndex.KaiteiShutokuGaku)) Then
                        shtMeisai.Controller.SetResultCell(New Position(ColI, MeisaiSheetRowIndex.KaiteiShutokuGaku), True)
                    End If
                    shtMeisai.Controller.SetCellWriteOnly(New Position(ColI, MeisaiSheetRowIndex.KaiteiShutokuGaku), Me.ShinkokushoInputData.HtsB06x15MeisaiData.M_HtsB06x15Meisai(targetCount).KaiteiShutokuGakuUwagakiKbn)
                    targetCount += 1
                Else
                    If Not shtMeisai.Controller.IsResultCell(New Position(ColI, MeisaiSheetRowIndex.KaiteiShutokuGaku)) Then
                        shtMeisai.Controller.SetResultCell(New Position(ColI, MeisaiSheetRowIndex.KaiteiShutokuGaku), True)
                    End If
                    shtMeisai.Controller.SetCellWriteOnly(New Position(ColI, MeisaiSheetRowIndex.KaiteiShutokuGaku), False)
                End If
            End If
        Next
    End Sub

End Class
