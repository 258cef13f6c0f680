Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' A label on a transparent ground. IsEllipse ends text that does not fit with "..."; IsVertical writes the
    ''' text top to bottom, one character under the other.
    ''' </summary>
    Public Class JalnorexTransparentLabel
        Inherits Label

        Private m_IsVertical As Boolean

        Public Sub New()
            Me.BackColor = Color.Transparent
            Me.TabStop = False
        End Sub

        Public Property IsEllipse As Boolean
            Get
                Return Me.AutoEllipsis
            End Get
            Set(ByVal value As Boolean)
                Me.AutoEllipsis = value
            End Set
        End Property

        Public Property IsVertical As Boolean
            Get
                Return m_IsVertical
            End Get
            Set(ByVal value As Boolean)
                m_IsVertical = value
                ' Invalidate repaints at once, switching between the base painting and the
                ' per-character drawing below.
                Me.Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If Not m_IsVertical Then
                ' Horizontal text is drawn by Label itself, so IsEllipse only has an effect here.
                MyBase.OnPaint(e)
                Return
            End If
            ' Line breaks are removed, so every remaining character takes one cell of Font.Height
            ' in a single column.
            Dim text As String = If(Me.Text, "").Replace(vbCr, "").Replace(vbLf, "")
            Dim lineHeight As Integer = Me.Font.Height
            Dim top As Integer = 0
            ' Top alignments keep top at 0. With height 100, font height 12 and 5 characters, the
            ' column is 60 tall: Middle starts at 20, Bottom at 40. A column taller than the label
            ' gives a negative top and is cut off.
            Select Case Me.TextAlign
                Case ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight
                    top = (Me.ClientSize.Height - lineHeight * text.Length) \ 2
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                    top = Me.ClientSize.Height - lineHeight * text.Length
            End Select
            Dim color As Color = If(Me.Enabled, Me.ForeColor, SystemColors.GrayText)
            For i As Integer = 0 To text.Length - 1
                Dim cell As New Rectangle(0, top + i * lineHeight, Me.ClientSize.Width, lineHeight)
                ' Each character is centred across the full width, so the left, centre or right
                ' part of TextAlign has no effect here.
                TextRenderer.DrawText(e.Graphics, text(i).ToString(), Me.Font, cell, color, TextFormatFlags.HorizontalCenter Or TextFormatFlags.NoPadding)
            Next
        End Sub

    End Class

End Namespace
