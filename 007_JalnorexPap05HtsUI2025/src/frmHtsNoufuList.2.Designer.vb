Partial Class frmHtsNoufuList
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsNoufuListTreePageBase

#Region "コントロール"

#Region "納付額一覧1"

    Friend WithEvents pnlNofuZeigakuItiran1 As Framework.UI.JalnorexPanel

#End Region

#Region "納付額一覧4"

    Friend WithEvents pnlNofuZeigakuItiran4 As Framework.UI.JalnorexPanel

#End Region

    Friend WithEvents txtNofuKaisu2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNofuKaisu4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNofuKaisu12 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRangai As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblNofuKaisu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuKaisu4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuKaisu12 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShohizeiNofuKaisuSettei As Framework.UI.JalnorexLabel
    Friend WithEvents lblShohizeiKigen As Framework.UI.JalnorexLabel
    Friend WithEvents lblRaikiYoteiShinkokuNofuKigen As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuteiShinkokuNofuKigen As Framework.UI.JalnorexLabel

    Friend WithEvents txtShohizei2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShohizei3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTihoShohizei2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTihoShohizei3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpaceKingaku2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpaceKingaku3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpaceKingaku4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpaceKingaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKakuteiShinkokuNofuKigen As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtRaikiYoteiShinkokuNofuKigen As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtShohizeiKigen As Framework.UI.JalnorexDateTimeEditor2

    Friend WithEvents lblEn3_1 As Framework.UI.JalnorexLabel

    Friend WithEvents txtHojinzei4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents lblChihohojintokubetsuzei As Framework.UI.JalnorexLabel
    Friend WithEvents txtChihohojintokubetsuzei1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChihohojintokubetsuzei2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChihohojintokubetsuzei3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChihohojintokubetsuzei4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChihohojintokubetsuzei5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChihohojintokubetsuzei6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiDofukenminzeiKei5_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiDofukenminzeiKei5_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine65 As Framework.UI.JalnorexLine
    Friend WithEvents txtShohizei6 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblNofuOptional As Framework.UI.JalnorexLabel
    Friend WithEvents txtNofuKaisu2Optional As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNofuKaisu2Optional As Framework.UI.JalnorexLabel
    Friend WithEvents chkNofuKaisu2OptionalKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents txtHojinzeiKei6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinzeiKei4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinzeiKei3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinzeiKei2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinzeiKei1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinzeiKei5_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine76 As Framework.UI.JalnorexLine
    Friend WithEvents txtHojinzeiKei5_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHojinzeiKei As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine79 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine78 As Framework.UI.JalnorexLine
    Friend WithEvents txtChihoHojinZei6 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtChihoHojinZei5 As Framework.UI.JalnorexResultNumericEditor

#End Region

End Class
