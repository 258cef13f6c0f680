Partial Class frmHtsYoteiDofukenSono2
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    Friend WithEvents JalnorexLine86 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine131 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents lblYoteiShinkokuZeigaku11 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblYoteiShinkokuZeigaku10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuzeigakuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtZenJigyonendoChihozeiTokubetsu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblZenJigyonendoChihozeiTokubetsuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTokubetsuzeigaku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblZenJigyonendoChihozeiTokubetsu3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblZenJigyonendoChihozeiTokubetsu2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokubetsuzeigakuZenTsukisu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine120 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine187 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine119 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine113 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokubetsuzeigaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZenJigyonendoChihozeiTokubetsu1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtHeadZeiJimusho As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblD1ShunyuWarigaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblD1ShihonWarigaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblD1FukakachiWarigaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblD1ShotokuWarigaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents lblHeadJimusho As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents txtShinkokuToDate As Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents txtShinkokuFromDate As Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents txtTominzeiKintowariCalc As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtZenTsukisu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ShotokuWarigakuZenTsukisu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTominzeiYoteiShinkokuBunbo As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTominzeiKintowariTsukisu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToDate As Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents txtFromDate As Framework.UI.JalnorexDateTimeEditor
End Class
