' Declares the controls of a form page that inherits frmHtsTreePageBase, along with its
' constructor and its Dispose override. The Imports brings in the namespace that holds
' ClassVersionAttribute, which tags the class with a version string. The constructor runs
' InitializeComponent, which creates the controls held in these fields, and every field stays
' Nothing until it returns. Because the fields are Friend WithEvents, assigning a control to one
' hooks up any method in the class that names it in a Handles clause. Dispose frees the components
' container and then hands off to the base class.
Imports Jalnorex.Pap05.Framework.Library.Attribute

<ClassVersionAttribute("11.4.0")>
Partial Public Class frmHtsB07x04
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The order of these declarations has no effect on layout, z-order or tab order, which come
    ''' from control properties and the order in which controls are added to their parents.
    ''' </summary>
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' The JalnorexLine numbers run out of sequence and with gaps, such as 41, 42, 45 and then 1,
    ''' because they are only part of each name; a new line needs a unique name, not a gap filled by
    ''' position.
    ''' </summary>
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' From here to lblShihonTotal4, each numeric editor has labels sharing its stem, for example
    ''' txtRiekiTotal with lblRiekiTotal1, lblRiekiTotal2 and lblRiekiTotalNo. That pairing is only
    ''' by name, but renaming an editor also means changing every Handles clause that names it.
    ''' </summary>
    Friend WithEvents pnlSonkinSannyu As Framework.UI.JalnorexPanel
    Friend WithEvents lblKessonkinYokukiChosei As Framework.UI.JalnorexLabel
    Friend WithEvents lblKurikoshiKessonGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShizaiTeikyoOtherGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblRiekiTotal2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The declared type must be the type InitializeComponent assigns to this field, or a base
    ''' class of it, or the assignment will not compile.
    ''' </summary>
    Friend WithEvents txtRiekiTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblRiekiTotalNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblRiekiTotal1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtShizaiTeikyoOtherGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShizaiTeikyoOtherGaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtShizaiTeikyoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSaimuMenjoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShizaiTeikyoGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblShizaiTeikyoGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaimuMenjoGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaimuMenjoGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaimuMenjoRiekiUchiwake As Framework.UI.JalnorexLabel
    Friend WithEvents txtShihonTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShihonTotal3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonTotal2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKessonGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSashihikiKessonGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtKurikoshiKessonGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShihonTotalNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblKurikoshiKessonGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSashihikiKessonGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSashihikiKessonGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiKessonGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonKingakuKeisan As Framework.UI.JalnorexLabel
    Friend WithEvents lblKurikoshiKessonGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonTotal1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonTotal4 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' optKaisan and optMinjiSaisei act as one exclusive choice only if they end up in the same
    ''' parent container, which is decided where the controls are added, not by these declarations.
    ''' </summary>
    Friend WithEvents pnlMinjiSaisei As Framework.UI.JalnorexPanel
    Friend WithEvents optKaisan As Framework.UI.JalnorexRadioButton
    Friend WithEvents optMinjiSaisei As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKessonJogaiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChoseimaeKessonYokukiKurikoshi2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is the only field declared as JalnorexResultNumericEditor. The other amount fields use
    ''' JalnorexNumericEditor, so changing this field's type changes which editor class
    ''' InitializeComponent must create for it.
    ''' </summary>
    Friend WithEvents txtShotokuSashihikiTotal As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtTokiKojoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseimaeKessonYokukiKurikoshi As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokiKojoGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKojoGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonJogaiGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblChoseimaeKessonYokukiKurikoshiNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKojoGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuSashihikiTotalNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtKessonJogaiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShotokuSashihikiTotal1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChoseimaeKessonYokukiKurikoshi1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKessonJogaiGaku1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These three Total editors are separate controls from the per-item editors with the same
    ''' stem, such as txtKessonJogaiGaku beside txtKessonJogaiGakuTotal, so handlers and value reads
    ''' must name the exact field wanted.
    ''' </summary>
    Friend WithEvents txtChoseimaeKessonYokukiKurikoshiTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKessonJogaiGakuTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihikKessonYokukiKurikoshiTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblYen2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYen1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The lblMeisai labels reuse stems from the editors above, as with lblMeisaiKessonJogaiGaku1
    ''' through 6, and the trailing numbers are part of each name, not an index that code can loop
    ''' over.
    ''' </summary>
    Friend WithEvents lblMeisaiKessonJogaiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKessonJogaiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiChoseimaeKessonYokukiKurikoshi2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiChoseimaeKessonYokukiKurikoshi1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKessonJogaiGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKessonJogaiGaku4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKessonJogaiGaku5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiSashihikKessonYokukiKurikoshi1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiSashihikKessonYokukiKurikoshi2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiJigyoNendoDate As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiTotal As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiChoseimaeKessonYokukiKurikoshiNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKessonJogaiGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiSashihikKessonYokukiKurikoshiNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKessonJogaiGaku6 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' shtKessonkinYokukiChosei, dgdKessonkinYokukiChosei and lblKessonkinYokukiChosei share a stem
    ''' but are a JalnorexSheetEx, an ElTabelle WorkBook and a label, so code working on the table
    ''' must pick the field of the right type.
    ''' </summary>
    Friend WithEvents shtKessonkinYokukiChosei As Framework.UI.JalnorexSheetEx
    ''' <summary>
    ''' This field uses the GrapeCity ElTabelle WorkBook type rather than a Framework.UI control.
    ''' Its setup and events follow that library's API, not the Jalnorex wrappers.
    ''' </summary>
    Friend WithEvents dgdKessonkinYokukiChosei As GrapeCity.Win.ElTabelle.WorkBook
    ''' <summary>
    ''' Declared after the grid fields, but declaration position does not place it on the page.
    ''' </summary>
    Friend WithEvents lblShotokuSashihikiTotal As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' Any code in the constructor that touches a control field must come after
    ''' InitializeComponent; before that call each field is Nothing and no Handles-clause handler is
    ''' attached yet.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, where other managed objects
        ' must not be touched; components is also Nothing when no component was ever put in the
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, including disposing = False, so the base class always gets its own
        ' cleanup after this class's.
        MyBase.Dispose(disposing)
    End Sub

End Class
