Partial Class frmHtsChukanNofuGakuIkkatsuInput
    Inherits frmHtsTreePageBase

    Friend WithEvents txtJigyoChihohojintokubetsuTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblDofukenZeiTotal As Framework.UI.JalnorexLabel
    Friend WithEvents txtDofukenZeiTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblAllTotal As Framework.UI.JalnorexLabel
    Friend WithEvents txtAllTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents shtChukanNofuGakuDofukenKazeiHojin As Framework.UI.JalnorexSheetEx
    Friend WithEvents pnlChihoHojin As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents lblChihoHojinZei As Framework.UI.JalnorexLabel
    Friend WithEvents txtChihoHojinZei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents lblTitleChihoHojin As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents lblChihoHojinZeiTotal As Framework.UI.JalnorexLabel
    Friend WithEvents txtChihoHojinZeiTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents pnlGaikeiStandardKazeiHojinIgaiSono2 As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents dgdChukanNofuGakuDofukenSono2 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtChukanNofuGakuDofukenSono2 As Framework.UI.JalnorexSheetEx
    Friend WithEvents pnlGaikeiStandardKazeiHojinSono2 As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents dgdGaikeiStandardKazeiHojinSono2 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtChukanNofuGakuDofukenKazeiHojinSono2 As Framework.UI.JalnorexSheetEx
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents shtChukanNofuGakuShichoson As Framework.UI.JalnorexSheetEx
End Class
