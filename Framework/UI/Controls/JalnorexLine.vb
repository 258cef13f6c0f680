Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' A ruled line of a form-like screen: from FromPoint to ToPoint when they are set, else along the middle of the
    ''' control, across (horizontal) or down (vertical) as the control is wide or tall. LineColor (or ForeColor),
    ''' LineWidth and LineStyle draw it.
    ''' </summary>
    Public Class JalnorexLine
        Inherits Control

        ''' <summary>The kind of rule the designer picked; the drawing follows the control's shape and the line settings.</summary>
        Public Enum LineTypes
            ''' <summary>
            ''' Members take the values 0, 1, 2 and so on in the order they are written, so a new
            ''' member inserted anywhere renumbers every member after it; m_LineType starts as A
            ''' because an enum field is 0 until it is set.
            ''' </summary>
            [A]
            [Alternating]
            [ArrowLineBoth]
            [B]
            [BackSlash]
            [Beeline]
            [Below]
            [BES]
            [Bias]
            [BLACKThinLine]
            [BLACKVerticalLine]
            [BLBoldLSingleLS]
            [BLHeadLS]
            [Bold]
            [Border]
            [BorderBottom]
            [Bot_Vertical]
            [Bot_Vertical_With_Line_Clear]
            [Both]
            [Bottom]
            [Bottom_Right]
            [BottomDashed]
            [BottomDoubleLine]
            [BottomLine]
            [BottomRight]
            [Box]
            [BoxLine]
            [BoxMiddle]
            [BRACKETS_L]
            [BRDownRightZero]
            [BTHIN]
            [Cell]
            [Col]
            [Column]
            [Column_Type1]
            [ControlLine]
            [corner3]
            [Corner4]
            [CornerB]
            [CornerLTR]
            [Cross]
            [CtlDropDown]
            [Custom27]
            [Dash]
            [DashDot]
            [DashDot2]
            [DashDotDot]
            [DashDotLine]
            [Dashed]
            [DashedVertical]
            [DashLine]
            [DashPatternLine]
            [dgMid]
            [DiagBR]
            [Diagonal]
            [DiagonalDown]
            [DiagonalLine]
            [DiagonalUp]
            [DiagonalUpperLeft]
            [Dot]
            [DotCHA]
            [Dotted]
            [DottedLine]
            [DottedMenueLine]
            [DottedRow]
            [Dottet]
            ''' <summary>
            ''' Double needs its brackets because it is a Visual Basic keyword; the same holds for
            ''' Single further down.
            ''' </summary>
            [Double]
            [DoubleHor]
            [DoubleRight]
            [DoubleSurround]
            [DoubleThick]
            [Down_Right_Lost_Space]
            [Empty]
            [EmptySingle]
            [FadeLine]
            [FB]
            [Flat]
            [Frame]
            [FromLeftUpToRightDown]
            [Full]
            [FullSurround]
            [GrayFillStyle]
            [Group]
            [H]
            [H1W]
            [H_Bold]
            [H_NORMAL]
            [H_SOLID]
            [H_TB]
            [Hair]
            [Height]
            [Hidariue_Kakomi]
            [Holizontal]
            [Hor]
            [Horizen]
            [Horizental]
            [Horizon]
            [Horizon1]
            [Horizon_]
            [HORIZON_LINE]
            [Horizonal]
            [HorizonalDotted]
            [HorizonalLine]
            [HorizonBold]
            [HorizonLine]
            ''' <summary>
            ''' Visual Basic compares identifiers without regard to case, so a new member must
            ''' differ from every existing one by more than case: HORIZONTAL, for example, would
            ''' clash with Horizontal.
            ''' </summary>
            [Horizontal]
            [Horizontal1]
            [HORIZONTAL_BOLD]
            [Horizontal_Inner]
            [Horizontal_Line]
            [Horizontal_LT]
            [Horizontal_Solid]
            [Horizontal_Solid_Single]
            [Horizontal_Up]
            [HorizontalAndVertical]
            [HorizontalBold]
            [HorizontalCenteredVertical]
            [HorizontalDotted]
            [HorizontalDouble]
            [HorizontalDoubleLine]
            [HorizontalLeft]
            [HorizontalLightLight]
            [HorizontalLine]
            [HorizontalMiddle]
            [HorizontalSolid]
            [HorizontalSolidLine]
            [HorizontalTransparentLine]
            [HorizontalUnder]
            [HorizonUnder]
            [Horz]
            [Horz_Solid]
            [HorzDashLine]
            [HRIZONTAL]
            [Inset]
            ''' <summary>
            ''' Identifiers may use any Unicode letters, so members such as this one and those at
            ''' the end of the list are written partly or wholly in Japanese.
            ''' </summary>
            [I横軸]
            [I縦軸]
            [JalnorexLineD_U]
            [JalnorexLineNoC]
            [JalnorexLineNoR]
            [KikanHenkanTop]
            [KnjTyuukanSen]
            [KomoiTate2]
            [L]
            [Lb]
            [Left]
            [LEFT_DOWN]
            [LEFT_Up]
            [LeftAndRight]
            [LeftBottom]
            [LeftBottom_Right]
            [LeftBottomRight]
            [LeftDouble]
            [LeftDown]
            [LeftRightLine]
            [LeftSolidRightNothing]
            [LeftToRight_Thin]
            [LeftVirtical]
            [Lh]
            [Line]
            [Line1]
            [Line2Double_LeftBlack_Under]
            [Line_Gray]
            [line_Horizon]
            [Line_Horizonal800]
            [LINE_HORIZONTAL]
            [line_Vertical]
            [LINE_VERTICAL_LEFT]
            [LineA1]
            [LineH]
            [LineH1]
            [LineH2]
            [LineHorizontal]
            [LineHorizontalLeft]
            [LineStyleDot]
            [LineStyleSolid]
            [LinesTypeHorizontal]
            [LinesTypeVertical]
            [LineV]
            [LineVertical]
            [lltDotted]
            [lltSolid]
            [LongSpacedDot]
            [LongVer]
            [LowerTriangle]
            [Lt]
            [Maru]
            [Medium]
            [MenueLine]
            [Middle_Vertically]
            [MisakiUp]
            [None]
            [Normal]
            [Oblique]
            [One]
            [Others]
            [outline]
            [OutSide_Left_Line]
            [Perimeter]
            [Perpendicular]
            [PILLAR]
            [POINT]
            [Portrait]
            [Portrait2]
            [PrintDotted]
            [Rectangle]
            [RectangleFill]
            [Regular]
            [Relationship]
            [ReportLine]
            [ReverseDiagonal]
            [Right]
            [RIGHT_LEG_1]
            [RightBottom]
            [RightBottomToLeftTop]
            [RightDown]
            [RightLine]
            [RightTopTo]
            [RollDown]
            [RollRight]
            [Row]
            [Row_Top]
            [Row_Type1]
            [Sep]
            [SERIES]
            [ShortVer]
            [Simple]
            [Single]
            [Single1]
            [SingleDot]
            [SingleHorizontal]
            [SingleLine]
            [SingleSolidLine]
            [SingleVertical]
            [Slanted]
            [SlantedWithFill]
            [Slash]
            [SlashBottomRight]
            [Small]
            [SmallHor]
            [Solid]
            [Solid2]
            [Solid_i]
            [SolidBold]
            [SolidFillDarkHatch]
            [SolidLine]
            [SolidThick]
            [SolidVertical]
            [solidWithDoubleLine]
            [Square]
            [Standard]
            [StdDoubleLine]
            [StdSingleLine]
            [StdVertLine]
            [STR浦]
            [Tate]
            [Tbl_h]
            [Tbl_h_Dotted]
            [Tbl_v]
            [ThickLine]
            [Thin]
            [THIN_BROKEN_LINE]
            [THIN_DOTTED_LINE]
            [ThinLine]
            [Top]
            [TOP_LEG_2]
            [Top_Line]
            [Top_Right]
            [TopAndBottom]
            [TopBottomLine]
            [TopDo]
            [TopHorizontal]
            [TopLeft]
            [TopLeft_BottomRight]
            [TopLeftOuter]
            [TopLine]
            [TopMiddle]
            [TopRight]
            [TopSolidBottomNothing]
            [TopToBottom_Thick]
            [TWO]
            [Type3]
            [TypeA]
            [TypeB]
            [typeDiagonal]
            [typeDotted]
            [TypeF]
            [typeSolid]
            [ULine_SLine]
            [Upper]
            [UR]
            [V]
            [V3D]
            [V3D2]
            [V_Bold]
            [V_LR]
            [V_NORMAL]
            [V_SOLID]
            [Vartical]
            [vbHorizon]
            [vbVertical]
            [Ver]
            [Vert]
            [VertDashLine]
            [Vertial]
            [Vertical]
            [Vertical1]
            [Vertical2]
            [VERTICAL_LINE]
            [Vertical_LT]
            [Vertical_Solid]
            [Vertical_Solid_Single]
            [Vertical_Thick]
            [VerticalBoldLeft]
            [VerticalDarkDarkLightLight]
            [VerticalDot]
            [VerticalDots]
            [VerticalDotted]
            [VerticalDottedLine]
            [VerticalF]
            [VerticalHorizontalAndCross]
            [VerticalInner]
            [VerticalLeft]
            [VerticalLeftCross]
            [VerticalLine]
            [VerticalLine1]
            [VerticallLine]
            [VerticalMiddle]
            [VerticalNoneScrollDownLine]
            [VerticalOuter]
            [VerticalRight]
            [VerticalRightInvert]
            [VerticalSingleLine]
            [VerticalSolid]
            [VerticalStart]
            [VerticalStraightBypass]
            [VertLeft]
            [Vetical]
            [Virtical]
            [VisiblePageline]
            [Vl]
            [WarigakuNagare]
            [WHITE]
            [Wide]
            [Wide_T]
            [Win]
            [WithOut_Upper_Left]
            [X]
            [Y]
            [Yoko]
            [YokoHankaku]
            [YokoNijyuu]
            [タブ]
            [下_青線]
            [下線]
            [二重線_網掛け]
            [単線]
            [右下寄り]
            [四角_左上背景]
            [新様式ボタン下ライン]
            [横]
            [横実線]
            [横線_太]
            [点線]
            [立て_黒点線]
            [縦]
            [縦実線]
            [縦線_中線のみ]
            [縦線_細]
        End Enum

        ''' <summary>
        ''' With these defaults a new line is solid and 1 pixel wide, and it takes its colour from
        ''' ForeColor because LineColor is Empty; FromPoint and ToPoint are both (0,0), so they are
        ''' equal and OnPaint takes the path that follows the control's shape.
        ''' </summary>
        Private m_LineType As LineTypes
        Private m_LineStyle As DashStyle = DashStyle.Solid
        Private m_LineWidth As Integer = 1
        Private m_LineColor As Color = Color.Empty
        Private m_FromPoint As Point = Point.Empty
        Private m_ToPoint As Point = Point.Empty

        Public Sub New()
            ' ResizeRedraw repaints on every resize, which the default line needs because its
            ' position comes from Width and Height; SupportsTransparentBackColor lets BackColor be
            ' Color.Transparent; OptimizedDoubleBuffer keeps a repaint from flickering.
            Me.SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            ' A line never takes focus when the user tabs through the screen.
            Me.TabStop = False
            ' Setting ForeColor here keeps the line from taking the parent's ForeColor, so a line
            ' with no LineColor draws black.
            Me.ForeColor = Color.Black
        End Sub

        Public Property LineType As LineTypes
            Get
                Return m_LineType
            End Get
            Set(ByVal value As LineTypes)
                m_LineType = value
                ' Each setter invalidates the control, so the next paint uses the new value
                ' without any other call.
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' The value goes straight into Pen.DashStyle in OnPaint; Solid, the default, draws an
        ''' unbroken line.
        ''' </summary>
        Public Property LineStyle As DashStyle
            Get
                Return m_LineStyle
            End Get
            Set(ByVal value As DashStyle)
                m_LineStyle = value
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' OnPaint draws nothing when the width is zero or less; any positive width is passed to
        ''' the Pen unchanged.
        ''' </summary>
        Public Property LineWidth As Integer
            Get
                Return m_LineWidth
            End Get
            Set(ByVal value As Integer)
                m_LineWidth = value
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Color.Empty means ForeColor is used; a colour whose alpha is 0, such as
        ''' Color.Transparent, draws nothing at all.
        ''' </summary>
        Public Property LineColor As Color
            Get
                Return m_LineColor
            End Get
            Set(ByVal value As Color)
                m_LineColor = value
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' The points are in this control's client coordinates, and anything outside the client
        ''' area is clipped; they are used only when they differ, so FromPoint (5,5) with ToPoint
        ''' (5,5) falls back to the line through the middle.
        ''' </summary>
        Public Property FromPoint As Point
            Get
                Return m_FromPoint
            End Get
            Set(ByVal value As Point)
                m_FromPoint = value
                Me.Invalidate()
            End Set
        End Property

        Public Property ToPoint As Point
            Get
                Return m_ToPoint
            End Get
            Set(ByVal value As Point)
                m_ToPoint = value
                Me.Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' LineColor takes precedence, and ForeColor is the fallback when LineColor is Empty.
            Dim color As Color = If(m_LineColor.IsEmpty, Me.ForeColor, m_LineColor)
            ' Returning before the pen is made skips all drawing for an invisible colour or a
            ' non-positive width.
            If color.A = 0 OrElse m_LineWidth <= 0 Then Return
            ' Using disposes the pen after every paint, so no GDI+ pen is held between repaints.
            Using pen As New Pen(color, m_LineWidth)
                pen.DashStyle = m_LineStyle
                ' Explicit points come first, so once they differ the control's shape no longer
                ' decides the direction.
                If m_FromPoint <> m_ToPoint Then
                    e.Graphics.DrawLine(pen, m_FromPoint, m_ToPoint)
                ElseIf Me.Width >= Me.Height Then
                    ' A pen wider than 1 is centred on this row, so at width 3 it covers about
                    ' rows 4 to 6, and in a control only 2 pixels high part of it is clipped.
                    Dim y As Integer = Me.Height \ 2
                    e.Graphics.DrawLine(pen, 0, y, Me.Width, y)
                Else
                    ' At 10 by 100, x is 5 and the rule runs from (5,0) to (5,100).
                    Dim x As Integer = Me.Width \ 2
                    e.Graphics.DrawLine(pen, x, 0, x, Me.Height)
                End If
            End Using
        End Sub

    End Class

End Namespace
