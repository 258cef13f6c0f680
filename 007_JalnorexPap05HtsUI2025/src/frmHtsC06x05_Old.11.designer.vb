Partial Class frmHtsC06x05_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents txt16KariKei As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt15Shokei As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShotokuTotal As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt27ShotokuKingakuSashihikiKei As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt24ShotokuKingakuSashihikiKei As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt23Shokei As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt20KobutsuShotoku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt18SaiKariKei As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt17GaikokuJigyoKizokuShotoku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt07Shokei As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt01ShotokuKobetsuShotoku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtBiko As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txt25KurikoshiSonkinSaigaiSonkinTokiKojo As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt06ItenShisanJodoRieki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt12TokuteiMokutekiToshihojinSonkinSannyu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt14HitekikakugoItenshisanJodoSonshitsu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine45 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lbl18SaiKariKei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lbl16KariKei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txt34KobutsuShotoku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt33KosanzeiKobutsuKakaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt32SeisanhinShunyu As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt31KobutsuSanteiShotoku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine46 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txt30GaikokuJigyoShotoku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
End Class
