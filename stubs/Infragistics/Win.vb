' Stand-in for the Infragistics control library (Infragistics.Win): appearances and the common base of its controls.

Namespace Infragistics.Win

    ''' <summary>Font settings of an appearance.</summary>
    Public Class FontData
        Public Property Name As String
        Public Property SizeInPoints As Single
        Public Property StrikeoutAsString As String
    End Class

    ''' <summary>Colours, alignment (as HAlign/VAlign or as "Left"/"Center"/"Right", "Top"/"Middle"/"Bottom") and images a control is drawn with.</summary>
    Public Class AppearanceBase
        Public Property BackColor As Color = Color.Empty
        Public Property BackColorDisabled As Color = Color.Empty
        Public Property ForeColor As Color = Color.Empty
        Public Property ForeColorDisabled As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property TextHAlignAsString As String = ""
        Public Property TextVAlignAsString As String = ""
        Public Property TextHAlign As HAlign
        Public Property TextVAlign As VAlign
        Public Property BorderColor3DBase As Color = Color.Empty
        Public Property Image As Object
        Public Property ImageBackground As Image
        Public Property ImageHAlign As HAlign
        Public Property ImageVAlign As VAlign
        Public ReadOnly Property FontData As New FontData()

        ''' <summary>Text flags of the alignment, centred on each axis unless set.</summary>
        Public Function TextFlags() As TextFormatFlags
            Dim f = TextFormatFlags.WordBreak
            Select Case If(TextHAlignAsString <> "", TextHAlignAsString, TextHAlign.ToString())
                Case "Left" : f = f Or TextFormatFlags.Left
                Case "Right" : f = f Or TextFormatFlags.Right
                Case Else : f = f Or TextFormatFlags.HorizontalCenter
            End Select
            Select Case If(TextVAlignAsString <> "", TextVAlignAsString, TextVAlign.ToString())
                Case "Top" : f = f Or TextFormatFlags.Top
                Case "Bottom" : f = f Or TextFormatFlags.Bottom
                Case Else : f = f Or TextFormatFlags.VerticalCenter
            End Select
            Return f
        End Function
    End Class

    Public Class Appearance
        Inherits AppearanceBase
    End Class

    ''' <summary>Base of the controls: the appearance, the colour behind it and the theme switches.</summary>
    Public Class UltraControlBase
        Inherits Control
        Implements ISupportInitialize

        Private _appearance As AppearanceBase

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        End Sub

        Public Property Appearance As AppearanceBase
            Get
                If _appearance Is Nothing Then _appearance = New Appearance()
                Return _appearance
            End Get
            Set(value As AppearanceBase)
                ' Only replacing the appearance repaints here; changing a colour on the current
                ' appearance waits for the next paint, whereas Infragistics repaints on such a
                ' change.
                _appearance = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Colour painted behind the control when its appearance sets none.</summary>
        Public Property BackColorInternal As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        ''' <summary>
        ''' These theme and rendering switches are only stored in this stub and change nothing
        ''' drawn, unlike Infragistics.
        ''' </summary>
        Public Property UseOsThemes As DefaultableBoolean
        Public Property UseHotTracking As DefaultableBoolean
        Public Property SupportThemes As Boolean
        Public Property TextRenderingMode As TextRenderingMode

        Protected Function PaintBackColor() As Color
            If Not Enabled AndAlso Appearance.BackColorDisabled <> Color.Empty Then Return Appearance.BackColorDisabled
            Return If(Appearance.BackColor <> Color.Empty, Appearance.BackColor, BackColor)
        End Function

        Protected Function PaintForeColor() As Color
            If Not Enabled Then Return If(Appearance.ForeColorDisabled <> Color.Empty, Appearance.ForeColorDisabled, SystemColors.GrayText)
            Return If(Appearance.ForeColor <> Color.Empty, Appearance.ForeColor, ForeColor)
        End Function

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            Invalidate()
            MyBase.OnTextChanged(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
    End Class

End Namespace
