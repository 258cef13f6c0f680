Partial Public Class frmHtsC06x05
    Inherits frmHtsTreePageBase

    Friend WithEvents lblTokubetsuJigyoEkikinsannyu3 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuJigyoSonkinsannyu2 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuJigyoEkikinsannyu2 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuJigyoSonkinsannyu1 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuJigyoEkikinsannyu1 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtPatentJotoSpecialKojoSogaku As Global.Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblPatentJotoSpecialKojoSogakuNo As Global.Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine47 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblPatentJotoSpecialKojoSogaku2 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblPatentJotoSpecialKojoSogaku1 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChubuKukoSeibiJumbiKinSonkinsannyu2 As Global.Jalnorex.Pap05.Framework.UI.JalnorexLabel

End Class
