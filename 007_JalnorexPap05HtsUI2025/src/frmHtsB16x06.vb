' Declares the controls of a form built on frmHtsTreePageBase: a title and subtitle label, a group
' box, a panel, many line and label controls, and two GrapeCity ElTabelle WorkBook grids. It also
' holds two scroll constants and two Boolean flags that start False. The constructor builds the
' form through InitializeComponent, and Dispose releases the components container before passing
' control to the base class.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("10.0.2")>
Partial Public Class frmHtsB16x06
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events, and Friend lets code in the
    ''' same assembly reach them.
    ''' </summary>
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents lblSubTitle1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Two separate WorkBook grids, dgdKintoShokyaku and dgdKintoShokyakuGokei, each with its own
    ''' events.
    ''' </summary>
    Friend WithEvents dgdKintoShokyaku As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdKintoShokyakuGokei As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlKurikoshiShokyaku As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents lblKintoLine2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKintoLine1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents lblKintoLine3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents lblKintoLine4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKintoLine5 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKintoLine6 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKintoLine7 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents lblKintoLine8 As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' These are compile-time constants private to this class, with the middle value 250 below the
    ''' maximum 508.
    ''' </summary>
    Private Const ScrollMaxValue As Integer = 508
    Private Const ScrollMidValue As Integer = 250
    ''' <summary>
    ''' Each new form starts with both flags False, and as instance fields every open form keeps its
    ''' own pair.
    ''' </summary>
    Private IsLeavingCell As Boolean = False
    Private IsInsertColumn As Boolean = False

    ''' <summary>
    ''' The constructor's only step is InitializeComponent, so the WithEvents fields hold Nothing
    ''' until something assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, and the Nothing check skips
        ' a form that has no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so frmHtsTreePageBase always gets its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

End Class
