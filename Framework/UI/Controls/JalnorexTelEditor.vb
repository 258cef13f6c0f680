Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' A telephone number in three fields (area code, exchange, number) with hyphens between them. Value / Tel is
    ''' the number as "03-1234-5678"; DBValue the same, DBNull when all three are empty. It shows a taken-over number,
    ''' which the user may overwrite.
    ''' </summary>
    Public Class JalnorexTelEditor
        Inherits UserControl
        Implements IErrorField, JalnorexControlBase

        ''' <summary>
        ''' The three fields are public, so a screen can reach each part directly as well as through
        ''' Tel1, Tel2 and Tel3.
        ''' </summary>
        Public ReadOnly txtTel1 As New JalnorexTextEditor()
        Public ReadOnly txtTel2 As New JalnorexTextEditor()
        Public ReadOnly txtTel3 As New JalnorexTextEditor()

        Private ReadOnly lblHyphen1 As New Label With {.Text = "-", .AutoSize = False, .TextAlign = ContentAlignment.MiddleCenter}
        Private ReadOnly lblHyphen2 As New Label With {.Text = "-", .AutoSize = False, .TextAlign = ContentAlignment.MiddleCenter}
        Private ReadOnly m_Error As New ErrorMark()
        Private ReadOnly m_OverWrite As OverWriteState
        Private m_ReadOnlyAll As Boolean

        Public Event OverWriteCheckedChanged()

        Public Sub New()
            For Each txt As JalnorexTextEditor In {txtTel1, txtTel2, txtTel3}
                ' Each part is limited to five characters.
                txt.MaxLength = 5
                txt.ImeMode = ImeMode.Disable
                ' Enter moves focus to the next control and Shift+Enter to the previous one, so
                ' the user steps through the three parts like separate fields.
                txt.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
                ' A double-click on any of the three fields is raised as the double-click of the
                ' whole control.
                AddHandler txt.DoubleClick, Sub(sender, e) Me.OnDoubleClick(e)
            Next
            Me.Controls.AddRange(New Control() {txtTel1, lblHyphen1, txtTel2, lblHyphen2, txtTel3})
            Me.Size = New Size(160, 20)
            ' The overwrite state is given SetEditable, so switching overwrite on or off changes
            ' all three fields together, and a callback that raises OverWriteCheckedChanged.
            m_OverWrite = New OverWriteState(Me, AddressOf SetEditable, Sub() RaiseEvent OverWriteCheckedChanged())
            m_OverWrite.Show()
        End Sub

        Public Property Tel1 As String
            Get
                Return txtTel1.Text
            End Get
            Set(ByVal value As String)
                txtTel1.Text = value
            End Set
        End Property

        Public Property Tel2 As String
            Get
                Return txtTel2.Text
            End Get
            Set(ByVal value As String)
                txtTel2.Text = value
            End Set
        End Property

        Public Property Tel3 As String
            Get
                Return txtTel3.Text
            End Get
            Set(ByVal value As String)
                txtTel3.Text = value
            End Set
        End Property

        Public Property Value As String
            Get
                ' Three empty parts give an empty string rather than "--", which DBValue then
                ' turns into DBNull.
                If Tel1 = String.Empty AndAlso Tel2 = String.Empty AndAlso Tel3 = String.Empty Then Return String.Empty
                ' An empty middle part still keeps both hyphens: "03", "", "5678" gives
                ' "03--5678".
                Return String.Join("-", {Tel1, Tel2, Tel3})
            End Get
            Set(ByVal value As String)
                ' Nothing is read as empty. A value with no hyphen goes wholly into Tel1.
                Dim parts As String() = If(value, String.Empty).Split("-"c)
                Tel1 = If(parts.Length > 0, parts(0), String.Empty)
                Tel2 = If(parts.Length > 1, parts(1), String.Empty)
                ' Any further hyphens stay in the third part: "03-1234-5678-9" gives Tel3
                ' "5678-9", so joining the parts again returns the same text.
                Tel3 = If(parts.Length > 2, String.Join("-", parts.Skip(2)), String.Empty)
            End Set
        End Property

        Public Property Tel As String
            Get
                Return Me.Value
            End Get
            Set(ByVal value As String)
                Me.Value = value
            End Set
        End Property

        Public Property DBValue As Object
            Get
                ' The empty text that Value gives for three empty parts is stored as DBNull.
                Return If(Me.Value = String.Empty, CObj(DBNull.Value), Me.Value)
            End Get
            Set(ByVal value As Object)
                ' Nothing or DBNull clears all three parts. Any other value must convert to a
                ' string.
                Me.Value = If(value Is Nothing OrElse IsDBNull(value), String.Empty, CStr(value))
            End Set
        End Property

        Public Property TelFont As Font
            Get
                ' The font is read from the first field only. The setter keeps all three the same.
                Return txtTel1.Font
            End Get
            Set(ByVal value As Font)
                For Each txt As JalnorexTextEditor In {txtTel1, txtTel2, txtTel3}
                    txt.Font = value
                Next
            End Set
        End Property

        ''' <summary>All three fields read-only.</summary>
        Public Property ReadOnlyAll As Boolean
            Get
                Return m_ReadOnlyAll
            End Get
            Set(ByVal value As Boolean)
                m_ReadOnlyAll = value
                ' The current overwrite state is applied again, so the new ReadOnlyAll takes
                ' effect at once instead of waiting for the next overwrite change.
                SetEditable(m_OverWrite.IsOverWrite)
            End Set
        End Property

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

        Private Sub SetEditable(ByVal editable As Boolean)
            For Each txt As JalnorexTextEditor In {txtTel1, txtTel2, txtTel3}
                ' ReadOnlyAll always wins: while it is set, the fields stay read-only even when
                ' overwrite makes them editable.
                txt.ReadOnly = m_ReadOnlyAll OrElse Not editable
                ' Each time editability changes, the fields take the control's own background
                ' colour.
                txt.BackColor = Me.BackColor
            Next
        End Sub

        Public Sub SetError() Implements IErrorField.SetError
            ' The mark is set on the whole control and on every part, and ClearError removes both
            ' in the same way.
            m_Error.SetError(Me)
            For Each txt As JalnorexTextEditor In {txtTel1, txtTel2, txtTel3}
                txt.SetError()
            Next
        End Sub

        Public Sub ClearError() Implements IErrorField.ClearError
            m_Error.ClearError(Me)
            For Each txt As JalnorexTextEditor In {txtTel1, txtTel2, txtTel3}
                txt.ClearError()
            Next
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim hyphen As Integer = 10
            ' The width left after two 10-pixel hyphens is split three ways, with at least 1 pixel
            ' each. At the default 160 pixels, (160 - 20) \ 3 = 46.
            Dim width As Integer = System.Math.Max(1, (Me.ClientSize.Width - hyphen * 2) \ 3)
            ' With width 46, the fields start at x 0, 56 and 112 and the hyphens at 46 and 102.
            ' The 2 pixels lost to the integer division stay empty at the right.
            txtTel1.SetBounds(0, 0, width, Me.ClientSize.Height)
            lblHyphen1.SetBounds(width, 0, hyphen, Me.ClientSize.Height)
            txtTel2.SetBounds(width + hyphen, 0, width, Me.ClientSize.Height)
            lblHyphen2.SetBounds(width * 2 + hyphen, 0, hyphen, Me.ClientSize.Height)
            txtTel3.SetBounds(width * 2 + hyphen * 2, 0, width, Me.ClientSize.Height)
        End Sub

    End Class

End Namespace
