Imports System.Windows.Forms
Imports GrapeCity.Win.Input

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The text field of the screens. DBValue is its text as a database column holds it (DBNull for none).
    ''' IsEqualizeText spreads a shorter text over EqualizeLength characters (full-width spaces between them), as the
    ''' forms print kinds. MaxHistoryCount keeps that many texts entered before, offered while typing.
    ''' </summary>
    Public Class JalnorexTextEditor
        Inherits Edit
        Implements IErrorField

        Private ReadOnly m_Error As New ErrorMark()
        Private m_IsEqualizeText As Boolean
        Private m_MaxHistoryCount As Integer

        Public Property DBValue As Object
            Get
                Return If(String.IsNullOrEmpty(Me.Text), CObj(DBNull.Value), Me.Text)
            End Get
            Set(ByVal value As Object)
                Me.Text = If(value Is Nothing OrElse IsDBNull(value), String.Empty, CStr(value))
            End Set
        End Property

        Public Property EqualizeLength As Short

        Public Property IsEqualizeText As Boolean
            Get
                Return m_IsEqualizeText
            End Get
            Set(ByVal value As Boolean)
                m_IsEqualizeText = value
                If value Then Me.Text = Equalize(Me.Text, EqualizeLength)
            End Set
        End Property

        Public Property MaxHistoryCount As Integer
            Get
                Return m_MaxHistoryCount
            End Get
            Set(ByVal value As Integer)
                m_MaxHistoryCount = value
                Me.AutoCompleteMode = If(value > 0, AutoCompleteMode.SuggestAppend, AutoCompleteMode.None)
                Me.AutoCompleteSource = If(value > 0, AutoCompleteSource.CustomSource, AutoCompleteSource.None)
            End Set
        End Property

        ''' <summary>The right-click menu of the field.</summary>
        Public Property MenuRightEnabled As Boolean
            Get
                Return Me.ContextMenu Is Nothing
            End Get
            Set(ByVal value As Boolean)
                Me.ContextMenu = If(value, Nothing, New ContextMenu())
            End Set
        End Property

        ''' <summary>text with full-width spaces spread between its characters to make length characters.</summary>
        Friend Shared Function Equalize(ByVal text As String, ByVal length As Integer) As String
            Dim core As String = If(text, String.Empty).Replace("　", String.Empty).Trim()
            If core.Length < 2 OrElse core.Length >= length Then Return core
            Dim spaces As Integer = length - core.Length
            Dim result As New System.Text.StringBuilder(core(0).ToString())
            For i As Integer = 1 To core.Length - 1
                ' The spaces are shared out evenly; the earlier gaps take the remainder.
                Dim share As Integer = spaces \ (core.Length - 1) + If(i <= spaces Mod (core.Length - 1), 1, 0)
                result.Append("　"c, share).Append(core(i))
            Next
            Return result.ToString()
        End Function

        Protected Overrides Sub OnValidated(ByVal e As EventArgs)
            If m_MaxHistoryCount > 0 AndAlso Me.Text <> String.Empty AndAlso Not Me.AutoCompleteCustomSource.Contains(Me.Text) Then
                Me.AutoCompleteCustomSource.Add(Me.Text)
                While Me.AutoCompleteCustomSource.Count > m_MaxHistoryCount
                    Me.AutoCompleteCustomSource.RemoveAt(0)
                End While
            End If
            MyBase.OnValidated(e)
        End Sub

        Public Sub SetError() Implements IErrorField.SetError
            m_Error.SetError(Me)
        End Sub

        Public Sub ClearError() Implements IErrorField.ClearError
            m_Error.ClearError(Me)
        End Sub

    End Class

    ''' <summary>A text field that shows a calculated or taken-over text, which the user may overwrite.</summary>
    Public Class JalnorexResultTextEditor
        Inherits JalnorexTextEditor
        Implements JalnorexControlBase

        Private ReadOnly m_OverWrite As OverWriteState

        Public Event OverWriteCheckedChanged()

        Public Sub New()
            m_OverWrite = New OverWriteState(Me, Sub(editable) Me.ReadOnly = Not editable, Sub() RaiseEvent OverWriteCheckedChanged())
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

        Public Property UseOverWrite As Boolean
            Get
                Return m_OverWrite.UseOverWrite
            End Get
            Set(ByVal value As Boolean)
                m_OverWrite.UseOverWrite = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The text area of the screens: MaxRow lines of at most MaxLength characters each (further lines are refused).
    ''' IsScaleChanging lets the font follow the screen's enlargement.
    ''' </summary>
    Public Class JalnorexMultiLineTextBox
        Inherits JalnorexTextEditor

        Public Sub New()
            Me.Multiline = True
            Me.AcceptsReturn = True
        End Sub

        Public Property IsScaleChanging As Boolean

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            ' A new line beyond MaxRow is refused.
            If e.KeyChar = ChrW(13) AndAlso Me.MaxRow > 0 AndAlso Me.Lines.Length >= Me.MaxRow Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

    End Class

    ''' <summary>The text area of the newer screens (the same behaviour as JalnorexMultiLineTextBox).</summary>
    Public Class JalnorexMultiLineTextBox2
        Inherits JalnorexMultiLineTextBox
    End Class

    ''' <summary>A text area that shows a taken-over text, which the user may overwrite.</summary>
    Public Class JalnorexResultMultiLineTextBox
        Inherits JalnorexMultiLineTextBox
        Implements JalnorexControlBase

        Private ReadOnly m_OverWrite As OverWriteState

        Public Event OverWriteCheckedChanged()

        Public Sub New()
            m_OverWrite = New OverWriteState(Me, Sub(editable) Me.ReadOnly = Not editable, Sub() RaiseEvent OverWriteCheckedChanged())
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

    End Class

End Namespace
