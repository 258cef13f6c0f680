Option Strict Off
Option Explicit On

Partial Public Class frmHtsB06x15
    Inherits frmHtsTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents txtYokukiChoka1JigyoNendoFrom As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtYokukiChoka1JigyoNendoTo As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtYokukiChoka2JigyoNendoFrom As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtYokukiChoka2JigyoNendoTo As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents lblKuriShutoku14 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriShutoku11 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriGokei1824 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokiZeiChokaKoseiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiZeiChokaKoseiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiZeiKojoKanoGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiZeiKojoKanoGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiZeiChokaKoseiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiZeiKojoKanoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNo15 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo14 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo16 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo13 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo12 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo11 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiZeiChokaKoseiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiZeiChokaKoseiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtZenkiZeiChokaKoseiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYokukiChoka2YokukiKurikoshiSoto As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSoto2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYen2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYen1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYen5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYen4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYen3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiLimitChokaToukiKojoGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiLimitChokaToukiKojoGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtZenkiLimitChokaToukiKojoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenkiKojoKanoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblZenkiKojoKanoGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiKojoKanoGaku1 As Framework.UI.JalnorexLabel

    Private WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents lblSoto3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriShutoku19 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo25 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo23 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo22 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo24 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo21 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo20 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo19 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo17 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo18 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents txtYokukiChokaToukiShutokuYokukiKurikoshiSoto As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHojinShutokuHiyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblKuriShutokuTokiBun As Framework.UI.JalnorexLabel

#End Region
End Class
