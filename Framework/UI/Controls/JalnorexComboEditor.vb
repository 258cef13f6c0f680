Imports System.Windows.Forms
Imports GrapeCity.Win.Input

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The list field of the screens. DBValue is the picked item's value (or, in a list that takes typing, the typed
    ''' text) as a database column holds it; DBNull when nothing is picked. FindObject finds an item by its value.
    ''' </summary>
    Public Class JalnorexComboEditor
        Inherits Combo
        Implements IErrorField

        Private ReadOnly m_Error As New ErrorMark()

        Public Property DBValue As Object
            Get
                If Me.SelectedIndex >= 0 Then Return If(If(TryCast(Me.SelectedItem, ListItemBase)?.Value, Me.SelectedItem), DBNull.Value)
                If Me.DropDownStyle <> ComboBoxStyle.DropDownList AndAlso Me.Text <> String.Empty Then Return Me.Text
                Return DBNull.Value
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    Me.SelectedIndex = -1
                    If Me.DropDownStyle <> ComboBoxStyle.DropDownList Then Me.Text = String.Empty
                    Return
                End If
                Me.SelectedIndex = Me.FindObject(value)
                If Me.SelectedIndex < 0 AndAlso Me.DropDownStyle <> ComboBoxStyle.DropDownList Then Me.Text = CStr(value)
            End Set
        End Property

        ''' <summary>The display format the designer recorded; the items show their own text.</summary>
        Public Property Format As String

        ''' <summary>The index of the item (after startIndex) whose value, or text, equals value; -1 for none.</summary>
        Public Function FindObject(ByVal value As Object, Optional ByVal startIndex As Integer = -1, Optional ByVal target As TargetMember = TargetMember.Value) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return -1
            Return Me.FindStringExact(CStr(value), startIndex, target)
        End Function

        ''' <summary>The right-click menu of the field.</summary>
        Public Property MenuRightEnabled As Boolean
            Get
                Return Me.ContextMenu Is Nothing
            End Get
            Set(ByVal value As Boolean)
                Me.ContextMenu = If(value, Nothing, New ContextMenu())
            End Set
        End Property

        ''' <summary>Menus on the left and middle buttons: this program shows none.</summary>
        Public Property MenuLeftEnabled As Boolean
        Public Property MenuCenterEnabled As Boolean

        Public Sub SetError() Implements IErrorField.SetError
            m_Error.SetError(Me)
        End Sub

        Public Sub ClearError() Implements IErrorField.ClearError
            m_Error.ClearError(Me)
        End Sub

    End Class

    ''' <summary>A list field that shows a taken-over choice, which the user may overwrite (keys and the list are shut while not overwritten).</summary>
    Public Class JalnorexResultComboEditor
        Inherits JalnorexComboEditor
        Implements JalnorexControlBase

        Private ReadOnly m_OverWrite As OverWriteState
        Private m_Locked As Boolean

        Public Event OverWriteCheckedChanged()

        Public Sub New()
            m_OverWrite = New OverWriteState(Me, Sub(editable) m_Locked = Not editable, Sub() RaiseEvent OverWriteCheckedChanged())
            m_OverWrite.Show()
        End Sub

        Public Property IsOverWrite As Boolean Implements JalnorexControlBase.IsOverWrite
            Get
                Return m_OverWrite.IsOverWrite
            End Get
            Set(ByVal value As Boolean)
                m_OverWrite.IsOverWrite = value
            End Set
        End Property

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If m_Locked AndAlso e.KeyCode <> Keys.Tab AndAlso e.KeyCode <> Keys.Enter Then e.SuppressKeyPress = True : e.Handled = True
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnDropDown(ByVal e As EventArgs)
            If m_Locked Then Me.BeginInvoke(New MethodInvoker(Sub() Me.DroppedDown = False))
            MyBase.OnDropDown(e)
        End Sub

    End Class

End Namespace
