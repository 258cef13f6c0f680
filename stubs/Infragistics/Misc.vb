' Stand-in for the Infragistics control library (Infragistics.Win.Misc): label, button and group box.

Namespace Infragistics.Win.Misc

    Public Class ControlBase
        Inherits UltraControlBase
    End Class

    ''' <summary>Label: its text drawn in the appearance's colours and alignment, with an inner and an outer border.</summary>
    Public Class UltraLabel
        Inherits ControlBase

        Public Property BorderStyleInner As UIElementBorderStyle
        Public Property BorderStyleOuter As UIElementBorderStyle
        ''' <summary>
        ''' HotTrackAppearance is stored but never applied in this stub, unlike Infragistics, which
        ''' switches the label to it while the mouse is over it.
        ''' </summary>
        Public Property HotTrackAppearance As AppearanceBase
        ''' <summary>
        ''' ImageTransparentColor is ignored by this stub's painting, whereas Infragistics draws
        ''' that colour of the label's image as transparent.
        ''' </summary>
        Public Property ImageTransparentColor As Color

        ''' <summary>Space kept between the border and the text: Width on the left and right, Height above and below.</summary>
        Public Shadows Property Padding As Size

        Public Sub New()
            TabStop = False
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim back = PaintBackColor()
            If back <> Color.Transparent AndAlso back <> Color.Empty Then
                Using b As New SolidBrush(back)
                    e.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            End If
            Dim img = Appearance.ImageBackground
            If img IsNot Nothing Then e.Graphics.DrawImage(img, ClientRectangle)
            Dim textArea = Rectangle.Inflate(ClientRectangle, -Padding.Width, -Padding.Height)
            TextRenderer.DrawText(e.Graphics, Text, Font, textArea, PaintForeColor(), Appearance.TextFlags())
            Dim border = If(Appearance.BorderColor <> Color.Empty, Appearance.BorderColor, SystemColors.ControlDark)
            If BorderStyleOuter = UIElementBorderStyle.Solid OrElse BorderStyleInner = UIElementBorderStyle.Solid Then
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, border, ButtonBorderStyle.Solid)
            ElseIf BorderStyleOuter = UIElementBorderStyle.Etched OrElse BorderStyleInner = UIElementBorderStyle.Etched Then
                ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, Border3DStyle.Etched)
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>Button: clicked by mouse, Space or PerformClick; closes its dialog with DialogResult.</summary>
    Public Class UltraButtonBase
        Inherits ControlBase
        Implements IButtonControl

        Private pressed As Boolean

        Public Property DialogResult As DialogResult Implements IButtonControl.DialogResult

        Public Sub New()
            SetStyle(ControlStyles.Selectable, True)
        End Sub

        Public Sub NotifyDefault(value As Boolean) Implements IButtonControl.NotifyDefault
        End Sub

        Public Sub PerformClick() Implements IButtonControl.PerformClick
            If CanSelect OrElse (Visible AndAlso Enabled) Then OnClick(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            Dim form = FindForm()
            If form IsNot Nothing AndAlso DialogResult <> DialogResult.None Then form.DialogResult = DialogResult
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then
                pressed = True
                Focus()
                Invalidate()
            End If
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            pressed = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnKeyUp(e As KeyEventArgs)
            If e.KeyCode = Keys.Space Then PerformClick()
            MyBase.OnKeyUp(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            Invalidate()
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            Invalidate()
            MyBase.OnLostFocus(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using b As New SolidBrush(PaintBackColor())
                e.Graphics.FillRectangle(b, ClientRectangle)
            End Using
            ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, If(pressed, Border3DStyle.Sunken, Border3DStyle.Raised))
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, PaintForeColor(), Appearance.TextFlags())
            If Focused Then ControlPaint.DrawFocusRectangle(e.Graphics, Rectangle.Inflate(ClientRectangle, -3, -3))
            MyBase.OnPaint(e)
        End Sub
    End Class

    Public Class UltraButton
        Inherits UltraButtonBase
    End Class

    ''' <summary>Space kept inside a group box's frame; changing a side re-lays the box out.</summary>
    Public Class GroupBoxPadding
        Private ReadOnly owner As Control
        Private _left, _top, _right, _bottom As Integer

        Friend Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property Left As Integer
            Get
                Return _left
            End Get
            Set(value As Integer)
                _left = value : Apply()
            End Set
        End Property

        Public Property Top As Integer
            Get
                Return _top
            End Get
            Set(value As Integer)
                _top = value : Apply()
            End Set
        End Property

        Public Property Right As Integer
            Get
                Return _right
            End Get
            Set(value As Integer)
                _right = value : Apply()
            End Set
        End Property

        Public Property Bottom As Integer
            Get
                Return _bottom
            End Get
            Set(value As Integer)
                _bottom = value : Apply()
            End Set
        End Property

        Private Sub Apply()
            owner.Padding = New Padding(_left, _top, _right, _bottom)
        End Sub
    End Class

    ''' <summary>Group box: a frame with its caption at the top, holding controls.</summary>
    Public Class UltraGroupBox
        Inherits ControlBase

        Public Property HeaderAppearance As AppearanceBase = New Appearance()
        Public Property ContentAreaAppearance As AppearanceBase = New Appearance()
        ''' <summary>
        ''' In this stub any BorderStyle other than None paints the same etched frame, whereas
        ''' Infragistics draws the style chosen.
        ''' </summary>
        Public Property BorderStyle As GroupBoxBorderStyle = GroupBoxBorderStyle.Etched
        ''' <summary>
        ''' ViewStyle is kept but never read in this stub, unlike Infragistics, where it changes how
        ''' the box is drawn.
        ''' </summary>
        Public Property ViewStyle As GroupBoxViewStyle
        ''' <summary>
        ''' UseMnemonic is ignored here: the caption is drawn without NoPrefix, so an ampersand
        ''' always becomes an underline, whereas Infragistics shows it as plain text when this is
        ''' False.
        ''' </summary>
        Public Property UseMnemonic As Boolean = True
        Public ReadOnly Property ContentPadding As GroupBoxPadding

        Public Sub New()
            TabStop = False
            SetStyle(ControlStyles.ContainerControl, True)
            ContentPadding = New GroupBoxPadding(Me)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim back = If(ContentAreaAppearance.BackColor <> Color.Empty, ContentAreaAppearance.BackColor, PaintBackColor())
            If back <> Color.Transparent Then
                Using b As New SolidBrush(back)
                    e.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            End If
            Dim textSize = TextRenderer.MeasureText(Text, Font)
            Dim top = If(Text = "", 0, textSize.Height \ 2)
            Dim frame As New Rectangle(0, top, Width - 1, Height - top - 1)
            If BorderStyle <> GroupBoxBorderStyle.None Then
                ControlPaint.DrawBorder3D(e.Graphics, frame, Border3DStyle.Etched)
            End If
            If Text <> "" Then
                Dim fore = If(HeaderAppearance.ForeColor <> Color.Empty, HeaderAppearance.ForeColor, PaintForeColor())
                Dim textRect As New Rectangle(8, 0, textSize.Width, textSize.Height)
                Using b As New SolidBrush(back)
                    e.Graphics.FillRectangle(b, textRect)
                End Using
                TextRenderer.DrawText(e.Graphics, Text, Font, textRect, fore, TextFormatFlags.Left)
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

End Namespace
