Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>The error mark of an input control: SetError paints its ground in the error colour, ClearError gives the ground back.</summary>
    Friend NotInheritable Class ErrorMark

        Friend Shared ReadOnly ErrorBackColor As Color = Color.FromArgb(255, 192, 192)

        Private m_Saved As Color?

        Friend Sub SetError(ByVal control As Control)
            If Not m_Saved.HasValue Then m_Saved = control.BackColor
            control.BackColor = ErrorBackColor
        End Sub

        Friend Sub ClearError(ByVal control As Control)
            If Not m_Saved.HasValue Then Return
            control.BackColor = m_Saved.Value
            m_Saved = Nothing
        End Sub

    End Class

    ''' <summary>
    ''' The overwrite state of a result field: while not overwritten the field shows the calculated result and takes no
    ''' input; overwritten (double-click, when UseOverWrite) it takes the user's figure, shown in the overwrite colours.
    ''' </summary>
    Friend NotInheritable Class OverWriteState

        Friend Shared ReadOnly OverWriteBackColor As Color = Color.FromArgb(255, 230, 230)

        Private ReadOnly m_Control As Control
        Private ReadOnly m_SetEditable As Action(Of Boolean)
        Private ReadOnly m_Changed As Action
        Private m_IsOverWrite As Boolean

        Friend Sub New(ByVal control As Control, ByVal setEditable As Action(Of Boolean), ByVal changed As Action)
            m_Control = control
            m_SetEditable = setEditable
            m_Changed = changed
            AddHandler control.DoubleClick, AddressOf Control_DoubleClick
        End Sub

        Friend Property UseOverWrite As Boolean = True

        ''' <summary>The text colour of an overwritten figure (Empty: the control's own).</summary>
        Friend Property LiteralColor As Color = Color.Empty

        Friend Property IsOverWrite As Boolean
            Get
                Return m_IsOverWrite
            End Get
            Set(ByVal value As Boolean)
                If m_IsOverWrite = value Then Return
                m_IsOverWrite = value
                Show()
                m_Changed()
            End Set
        End Property

        Friend Sub Show()
            m_Control.BackColor = If(m_IsOverWrite, OverWriteBackColor, UIUtil.ResultBackColor)
            If m_IsOverWrite AndAlso Not LiteralColor.IsEmpty Then m_Control.ForeColor = LiteralColor
            m_SetEditable(m_IsOverWrite)
        End Sub

        Private Sub Control_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
            If UseOverWrite AndAlso m_Control.Enabled Then IsOverWrite = Not IsOverWrite
        End Sub

    End Class

End Namespace
