Partial Class frmHtsC06x02x05
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents txtTotalTokiKojoGakuDojo As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTotalKojoKampuHojinZeiDojo As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiKojoTokiKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSubTotalTokiKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSubTotalKojoMisaiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSubTotalKiKojoGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSubTotalKojoKampuHojinZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtTotalYokukiKurikoshiGakuDojoSoto As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTotalKojoMisaiGakuDojoSoto As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTotalKojoKampuHojinZeiDojoSoto As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblYen2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

End Class
