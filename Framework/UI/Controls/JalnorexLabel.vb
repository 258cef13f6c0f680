Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The item label of the screens. JustifyFull spreads the characters evenly over the width (less
    ''' JustifyPaddingLeft and JustifyPaddingRight), as the printed forms write item names.
    ''' </summary>
    Public Class JalnorexLabel
        Inherits Infragistics.Win.Misc.UltraLabel

        Private m_JustifyFull As Boolean
        Private m_TextAlign As ContentAlignment = ContentAlignment.TopLeft
        Private m_JustifyPaddingLeft As Integer
        Private m_JustifyPaddingRight As Integer

        Public Property JustifyFull As Boolean
            Get
                Return m_JustifyFull
            End Get
            Set(ByVal value As Boolean)
                m_JustifyFull = value
                Me.Invalidate()
            End Set
        End Property

        Public Property JustifyPaddingLeft As Integer
            Get
                Return m_JustifyPaddingLeft
            End Get
            Set(ByVal value As Integer)
                m_JustifyPaddingLeft = value
                Me.Invalidate()
            End Set
        End Property

        Public Property JustifyPaddingRight As Integer
            Get
                Return m_JustifyPaddingRight
            End Get
            Set(ByVal value As Integer)
                m_JustifyPaddingRight = value
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>Where the text sits (the appearance's alignment).</summary>
        Public Property TextAlign As ContentAlignment
            Get
                Return m_TextAlign
            End Get
            Set(ByVal value As ContentAlignment)
                m_TextAlign = value
                Dim name As String = value.ToString()
                Me.Appearance.TextHAlignAsString = If(name.EndsWith("Center"), "Center", If(name.EndsWith("Right"), "Right", "Left"))
                Me.Appearance.TextVAlignAsString = If(name.StartsWith("Middle"), "Middle", If(name.StartsWith("Bottom"), "Bottom", "Top"))
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>The ground colour the designer recorded apart from BackColor (Empty: none).</summary>
        Public Property BackColor_ As Color

        ''' <summary>True while the base paints ground and border, which the justified text is drawn over.</summary>
        Private m_HidingText As Boolean

        Public Overrides Property Text As String
            Get
                Return If(m_HidingText, String.Empty, MyBase.Text)
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim text As String = If(MyBase.Text, String.Empty)
            If Not m_JustifyFull OrElse text.Length < 2 OrElse text.Contains(vbLf) Then
                MyBase.OnPaint(e)
                Return
            End If
            m_HidingText = True
            Try
                MyBase.OnPaint(e)
            Finally
                m_HidingText = False
            End Try
            ' Each character gets its own width; the rest of the width is shared out between them.
            Dim width As Integer = Me.ClientSize.Width - m_JustifyPaddingLeft - m_JustifyPaddingRight
            Dim color As Color = PaintForeColor()
            Dim charWidths As Integer() = text.Select(Function(c) TextRenderer.MeasureText(e.Graphics, c.ToString(), Me.Font, Size.Empty, TextFormatFlags.NoPadding).Width).ToArray()
            Dim gap As Single = CSng(width - charWidths.Sum()) / (text.Length - 1)
            Dim x As Single = m_JustifyPaddingLeft
            For i As Integer = 0 To text.Length - 1
                Dim cell As New Rectangle(CInt(x), 0, charWidths(i), Me.ClientSize.Height)
                TextRenderer.DrawText(e.Graphics, text(i).ToString(), Me.Font, cell, color, TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPadding)
                x += charWidths(i) + gap
            Next
        End Sub

    End Class

End Namespace
