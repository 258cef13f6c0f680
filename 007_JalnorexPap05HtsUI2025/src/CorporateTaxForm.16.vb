Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Every field here is WithEvents, so methods can attach to its events with a Handles clause.
    ''' Assigning a new control to a field moves those handlers to the new instance, and dropping
    ''' WithEvents turns each such Handles clause into a compile error. txtSanteiKikanGetsusu2 is
    ''' typed as JalnorexResultNumericEditor while txtSanteiKikanGetsusu1 uses
    ''' JalnorexNumericEditor, so changing either type changes which members code can call on that
    ''' field.
    ''' </summary>
    Friend WithEvents txtSanteiKikanGetsusu2 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblmm2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSanteiKikanGetsusu1 As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The Warigaku labels in this run are all plain JalnorexLabel fields. The one input among them
    ''' is txtSozeiHojinzeiWrigakuKojo, a plain numeric editor; use its name exactly as spelled when
    ''' referring to it.
    ''' </summary>
    Friend WithEvents lblNofuKintoWarigaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKintoWarigaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuKintoWarigaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuToukiKintoWarigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSanteiKikanGetsusu1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtSozeiHojinzeiWrigakuKojo As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSozeiHojinzeiWrigakuKojo As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuToukiHojinzeiWarigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiHojizeiWarigaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiHojizeiWarigaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKasoKeiriHojinzeiKojo As Framework.UI.JalnorexLabel
    Friend WithEvents lblGaikokuHojinzeiKojo As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The KazeiHyojunHojinzeigaku group mixes types. The 1_1, 1_3 and 2_1 editors are plain
    ''' numeric editors and 2_3 is a result editor. Label parts 2_3 and 2_5 are transparent labels,
    ''' while 2_2 and 2_4 are ordinary labels.
    ''' </summary>
    Friend WithEvents txtKazeiHyojunHojinzeigaku1_3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblEn2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKazeiHyojunHojinzeigaku2_3 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKakko4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiHyojunHojinzeigaku2_5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKazeiHyojunHojinzeigaku2_4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakko3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiHyojunHojinzeigaku2_3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKazeiHyojunHojinzeigaku2_2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKazeiHyojunHojinzeigaku2_1 As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' CorpTaxStandardAmount2Editor and CorpTaxStandardAmount1Editor are result editors that do not
    ''' use the txt prefix of the other editors, so a search by prefix will not find them.
    ''' </summary>
    Friend WithEvents CorpTaxStandardAmount2Editor As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKazeiHyojunHojinzeigaku2_1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKazeiHyojunHojinzeigaku1_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents CorpTaxStandardAmount1Editor As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKakko1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakko2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuHojinzeiWarigaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuHojinzeiWarigaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuShityosonminzei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYokukiTyukanShinkokuYohi1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYokukiTyukanShinkokuYohi2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKigenEntyoShobunUmu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKigenEntyoShobunUmu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKigenEntyoShobunUmu3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblGinko As Framework.UI.JalnorexLabel
    Friend WithEvents lblShiten As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKiso4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKiso3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblyy, lblmm and lbldd are three separate label fields, so each can be positioned or shown
    ''' independently of the others and of lblShinkokuNengappi.
    ''' </summary>
    Friend WithEvents lblyy As Framework.UI.JalnorexLabel
    Friend WithEvents lblmm As Framework.UI.JalnorexLabel
    Friend WithEvents lbldd As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuNengappi As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninIn As Framework.UI.JalnorexLabel
    Friend WithEvents lblTsushinDateIn As Framework.UI.JalnorexLabel
    Friend WithEvents lblHasshinNengetsu As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeiriSekininshaName2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeiriSekininshaName1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTelNo1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuKiso2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle_2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShoriKbn As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The panels are declared in the order 4, 2, 1, 3, with pnlKanyoZeirishi between them. The
    ''' suffix tells them apart, and these declarations do not state which controls each panel
    ''' contains.
    ''' </summary>
    Friend WithEvents pnlHtsC20_4 As Framework.UI.JalnorexPanel
    Friend WithEvents pnlKanyoZeirishi As Framework.UI.JalnorexPanel
    Friend WithEvents pnlHtsC20_2 As Framework.UI.JalnorexPanel
    Friend WithEvents pnlHtsC20_1 As Framework.UI.JalnorexPanel
    Friend WithEvents pnlHtsC20_3 As Framework.UI.JalnorexPanel
End Class
End Namespace
