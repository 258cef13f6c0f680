Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsC20
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents txtKbn4 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKintoWarigaku3 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtJugyoinsu3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGetsusu3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKuCode3 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKbn3 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKintoWarigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtJugyoinsu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGetsusu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKuCode2 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKbn2 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblTyukanShinkokuKeisanKikan3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTyukanShinkokuKeisanKikan2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTyukanShinkokuKeisanKikan1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKintoWarigaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKintoWarigaku1 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblJugyoinsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtJugyoinsu1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGetsusu1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblGetsusu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKuCode1 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKuCode As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblShiteiToshiShinkokuKeisan2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblGokei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTogaiHojinAllJugyoinsuGokei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTogaiShityosonJugyoinsuGokei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiritsuTekiyoJugyoinsuGokei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtMeisho2 As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtTogaiShityosonJugyoinsu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiritsuTekiyoJugyoinsu2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShozaiti As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtMeisho1 As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblTogaiShityosonJimushoJigyosho As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTogaiHojinAllJugyoinsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTogaiShityosonJugyoinsu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTogaiShityosonJugyoinsu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTogaiShityosonJugyoinsu1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblBunkatsuKijun As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuTekiyoJugyoinsu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuTekiyoJugyoinsu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuTekiyoJugyoinsu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtZeiritsuTekiyoJugyoinsu1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSashihiki2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihiki1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMikomiNofugaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuShityosonminzei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSanteiKikanGetsusu3 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblSanteiKikanGetsusu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSanteiKikanGetsusu4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSanteiKikanGetsusu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
End Class
End Namespace
