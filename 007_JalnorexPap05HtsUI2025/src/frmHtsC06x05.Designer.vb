Partial Public Class frmHtsC06x05
    Inherits frmHtsTreePageBase

    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo22 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo3KasanBumpaiChoseiForeignGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKasanBumpaiChoseiForeignGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo21 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo9 As Framework.UI.JalnorexLabel
    Friend WithEvents txt03KasanBumpaiChoseiForeignGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents txtTokubetsuJigyoEkikinsannyu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokubetsuJigyoEkikinsannyuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents txtTokubetsuJigyoSonkinsannyu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokubetsuJigyoSonkinsannyuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShotokuTotal11 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShotokuTotal10 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoYoshikiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents cboJigyoYoshikiKbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents txt07Shokei As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt16KariKei As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt15Shokei As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt18SaiKariKei As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt20KobutsuShotoku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt27ShotokuKingakuSashihikiKei As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt24ShotokuKingakuSashihikiKei As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt23Shokei As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtShotokuTotal As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt21ShakaiHokenIryoShotoku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents pnlIryoHojinShotokuKeisanSakuseiKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optIryoHojinShotokuKeisanSakuseiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optIryoHojinShotokuKeisanSakuseiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblIryoHojinShotokuKeisanSakuseiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo4 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl04GaikokuhojinZei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuJigyoSonkinsannyu3 As Framework.UI.JalnorexLabel
End Class
