' Defines the fields, constructor and disposal for a Windows Forms page that inherits
' frmHtsTreePageBase. The fields hold the page's controls: a group box, separator lines, labels,
' transparent labels and numeric editors. The constructor calls InitializeComponent, which, by the
' designer pattern, builds those controls and assigns them to the fields. Dispose then releases
' the components container before handing off to the base class.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

<ClassVersionAttribute("11.1.0")>
Partial Public Class frmHtsC06x05x02x04
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Container for designer-managed components that are not child controls; Dispose checks it for
    ''' Nothing before releasing it, so a page that never filled it still disposes without error.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls; assigning a new instance to one of
    ''' these fields moves any such handlers to the new instance.
    ''' </summary>
    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiKabuChoboGaku3m As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTokuteiKabuChoboGaku3s As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiKabuChoboGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShisanGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Numeric editors for the entered amounts, mostly in Zenki/Touki pairs such as
    ''' txtZenkiShisanGaku and txtToukiShisanGaku; the label fields declared around them carry the
    ''' matching captions.
    ''' </summary>
    Friend WithEvents txtTokuteiKabuChoboKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokuteiKabuChoboRate As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenkiTokuteiKabuChoboGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToukiTokuteiKabuChoboGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenkiShisanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToukiShisanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenkiShasaiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToukiShasaiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenkiShisanChoboGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToukiShisanChoboGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblMaru2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMaru1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiKabuChoboKojoGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiKabuChoboKojoGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiKabuChoboRate2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShasaiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiKabuChoboRate1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokuteiKabuChoboGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShisanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShasaiGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShisanChoboGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoNendo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The label named with Percent sits beside txtTokuteiKabuChoboRate, which suggests a percent
    ''' figure is entered there rather than a fraction.
    ''' </summary>
    Friend WithEvents lblTokuteiKabuChoboRatePercent As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

    End Sub

    ''' <summary>
    ''' Follows the standard Dispose(Boolean) pattern: managed resources are released only when
    ''' disposing is True, meaning the call came from Dispose() and not from finalization.
    ''' </summary>
    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether or not disposing is True, so resources held by frmHtsTreePageBase and the
        ' underlying form are released; leaving this call out would leave them held.
        MyBase.Dispose(disposing)
    End Sub

End Class
