Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The push button of the screens. ExecuteEnterClick: Enter presses the button. MoveShiftEnter: Shift+Enter
    ''' goes back to the previous input item.
    ''' </summary>
    Public Class JalnorexButton
        Inherits Infragistics.Win.Misc.UltraButton

        Public Property ExecuteEnterClick As Boolean = True
        Public Property MoveShiftEnter As Boolean

        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            If keyData = Keys.Enter AndAlso Me.ExecuteEnterClick Then
                Me.PerformClick()
                Return True
            End If
            If keyData = (Keys.Enter Or Keys.Shift) AndAlso Me.MoveShiftEnter AndAlso Me.Parent IsNot Nothing Then
                Dim form As Form = Me.FindForm()
                If form IsNot Nothing Then form.SelectNextControl(Me, False, True, True, True)
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

    End Class

End Namespace
