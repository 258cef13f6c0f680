' Declares the controls of a form page that derives from frmHtsTreePageBase: numeric editors,
' labels, line shapes, one panel and two ElTabelle workbooks. Every field is Friend WithEvents, so
' other parts of this partial class can bind handlers to them with Handles clauses, and any code
' in the same assembly can reach them. This part holds no logic, construction or layout, and each
' field stays Nothing until something assigns a control to it.
Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

#Region "Components"

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new control to it moves every Handles-bound
    ''' handler from the old instance to the new one. A control created without going through the
    ''' field receives none of those handlers.
    ''' </summary>
    Friend WithEvents txtTokiRiekiKessonOther As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKasan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblGensan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The Kasan editors end in 1 or 2, or have no suffix. Renaming any field that a Handles clause
    ''' or other code names by identifier stops the class from compiling until those references
    ''' change too.
    ''' </summary>
    Friend WithEvents txtKasanShichosonZei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasanShichosonZei2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasanNozeiJutoKin1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasanHojinZei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasanHojinZei2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasanShokyakuChokagaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasanShokyakuChokagaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasanFusannyugaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasanFutaiZei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasanNozeiJutoKin2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtGensanKurimodoshiKanpuKin3 pairs by name with lblGensanKurimodoshiKanpuKin3, which is
    ''' declared further down. The other Gensan editors here end in 1 or 2.
    ''' </summary>
    Friend WithEvents txtGensanKurimodoshiKanpuKin3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGensanFusannyugaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGensanKagonoKanpuKin2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGensanJigyoZeigaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGensanJigyoZeigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGensanKurimodoshiKanpuKin1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGensanKagonoKanpuKin1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGensanFusannyugaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGensanNinyoGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGensanNinyoGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The Shokei, KariKei, GensanShokei, Gokei and Sokei totals each come as four editors, with
    ''' suffixes 1, 2, 31 and 32. A change to one column's suffix has to be repeated across all of
    ''' these groups to keep them aligned.
    ''' </summary>
    Friend WithEvents txtKasanShokei31 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasanShokei32 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasanShokei2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKasanShokei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKifuFusannyugaku3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtItenShisanJoto3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShotokuKessonGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShotokuKessonGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihikiKei2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihikiKei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtItenShisanJoto1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Each Asterisk label carries the same stem as a row of editors declared nearby, such as
    ''' TokiKojoGaku, SashihikiKei or Sokei. Renaming a row should keep its label's name in step.
    ''' </summary>
    Friend WithEvents lblTokiKojoGakuAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKessonGakuAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiKeiAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblItenShisanJotoAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSokeiAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSokei32 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSokei31 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSokei2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSokei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGokei32 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGokei31 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGokei2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGokei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblGokeiAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtGaikokuHojinZei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKojoShotokuZei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKifuFusannyugaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The labels ending in Other share stems with single editors declared just above:
    ''' GaikokuHojinZei, KojoShotokuZei and KifuFusannyugaku. They are labels only, so they hold
    ''' text rather than numeric values.
    ''' </summary>
    Friend WithEvents lblGaikokuHojinZeiOther As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojoShotokuZeiOther As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKifuFusannyugakuOther As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKariKeiAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKariKei31 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKariKei32 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKariKei2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKariKei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblGensanShokeiAsterisk As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtGensanShokei31 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGensanShokei32 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGensanShokei2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGensanShokei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents pnlHojinShotokuCalcKani As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' JalnorexLine29, JalnorexLine23, JalnorexLine85, JalnorexLabel2 and JalnorexLabel3 keep
    ''' generic numbered names. What each one marks has to be read from where it is placed or used,
    ''' not from its name.
    ''' </summary>
    Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' dgdGensan and dgdKasan are GrapeCity ElTabelle WorkBook grids. They are the only fields
    ''' whose type lies outside the Jalnorex UI namespace, so their events and members follow that
    ''' library rather than the Jalnorex controls. Their names match the Gensan and Kasan editor
    ''' groups.
    ''' </summary>
    Friend WithEvents dgdGensan As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents dgdKasan As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine85 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblGensanKurimodoshiKanpuKin3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblKasanFutaiZeiOther and lblKasanFusannyugakuOther share stems with txtKasanFutaiZei1 and
    ''' txtKasanFusannyugaku. lblKasanShokei31 matches the 31 column of the Kasan subtotal editors.
    ''' </summary>
    Friend WithEvents lblKasanFutaiZeiOther As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKasanFusannyugakuOther As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKasanShokei31 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNozeiJutoKin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
#End Region

End Class
