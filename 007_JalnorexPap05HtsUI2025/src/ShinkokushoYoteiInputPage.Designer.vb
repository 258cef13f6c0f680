Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Common2.UI

Partial Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    Friend WithEvents txtKeiriSekininshaName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents JalnorexLine120 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine122 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblDaihyoName2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblDaihyoName1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtDaihyoName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtDaihyoFrigana As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblDaihyoFrigana As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine115 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtHojinName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtHojinFurigana As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblHojinFurigana As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTelNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShozaiti1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShozaiti2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine97 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtKeiriSekininshaFurigana As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblKeiriSekininshaFurigana As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine123 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine128 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine133 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine136 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine137 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKimatsuShihonKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine114 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine117 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine118 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine119 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine116 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine82 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine84 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine75 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine67 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine65 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine64 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblNo7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine44 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblNo6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine46 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblNo5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblNo4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblNo2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine28 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTEkiyo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine66 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine80 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine83 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine78 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents pnlShoriJiko As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblShinkokuKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
End Class
