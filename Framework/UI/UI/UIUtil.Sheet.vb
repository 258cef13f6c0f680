Imports System.Drawing
Imports GrapeCity.Win.ElTabelle

Namespace Pap05.Framework.UI

    Partial Public Class UIUtil

        ''' <summary>Shows state on the sheet cell at position (colours, whether it can be entered) and records it.</summary>
        Public Shared Sub SetResultTextStateEX(ByVal sheet As JalnorexSheetEx, ByVal position As Position, ByVal state As TextState)
            sheet.CellStates(New Position(position.Column, position.Row)) = state
            Dim cell As Cell = sheet(position)
            Select Case state
                Case TextState.Result
                    cell.BackColor = ResultBackColor
                Case TextState.Calculated
                    cell.BackColor = CalculatedBackColor
                Case TextState.Invalid
                    cell.BackColor = sheet.DisabledBackColor
                    cell.ForeColor = sheet.DisabledForeColor
                    cell.CanActivate = False
                    Return
                Case Else
                    cell.BackColor = SystemColors.Window
            End Select
            cell.ForeColor = SystemColors.WindowText
            cell.CanActivate = True
        End Sub

        ''' <summary>The state last set on the sheet cell at position (Normal when none was).</summary>
        Public Shared Function GetResultTextStateEX(ByVal sheet As JalnorexSheetEx, ByVal position As Position) As TextState
            Dim state As TextState
            If sheet.CellStates.TryGetValue(New Position(position.Column, position.Row), state) Then Return state
            Return TextState.Normal
        End Function

    End Class

End Namespace
