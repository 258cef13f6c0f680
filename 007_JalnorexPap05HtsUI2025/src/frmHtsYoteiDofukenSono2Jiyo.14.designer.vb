Partial Class frmHtsYoteiDofukenSono2Jiyo
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    Friend WithEvents txtD3ZennenShunyuwariKazei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ZennenShunyuwariTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblD3ZennenShunyuwariZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3ZennenShunyuwariKazeiNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD3ZennenShunyuwariTotalNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD3Shunyuwari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine49 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblD3ZennenShunyuwariKazei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3ZennenShunyuwariTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine50 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblD3ZennenShihonwariKazei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3ZennenShihonwariTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtD3ZennenShotokuwariShotokuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ZennenShotokuwariTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblD3ZennenShotokuwariTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3ZennenFukakachiwariKazeiNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD3ZennenFukakachiwariTotalNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD3ZennenShotokuwariShotokuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD3ZennenShotokuwariTotalNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD3ZennenShihonwariZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3ZennenFukakachiwariZeiritsu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3ZennenShihonwariTotalNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD3Shihonwari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblD3Fukakachiwari As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
End Class
