Partial Class frmHtsB05x01
    Inherits frmHtsTreePageBase

    Friend WithEvents txtMinoTodofuken2 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor

    Friend WithEvents txtMinoTodofuken5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents lblMainasu10 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents txtMinoTodofuken1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents lblMainasu6 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents txtMinoTodofuken4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents lblMainasu9 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents txtMinoTodofuken3 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor

    Friend WithEvents lblMainasu8 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents lblMainasu7 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents txtMinoHojinzei2 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor

    Friend WithEvents txtMinoHojinzei5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents lblMainasu5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents txtMinoHojinzei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents lblMainasu1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents txtMinoHojinzei4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents lblMainasu4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents txtMinoHojinzei3 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor

    Friend WithEvents lblMainasu3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents lblMainasu2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents lblMinoShityoson2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents lblMinoShityoson1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents lblMinoTodofuken2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents lblMinoTodofuken1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents lblMinoHojinzei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents lblMinoHojinzei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents lblMinoHojinzeitou3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents lblMinoHojinzeitou2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents txtNozeiJyuto1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtNozeiJyuto3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtNozeiJyuto2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtNozeiJyuto4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents lblNozeiJyuto As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents txtNozeiJyuto5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtKurikoshiSoneki4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents lblKurikoshiSoneki As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents txtKurikoshiSoneki1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtKurikoshiSoneki5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtKurikoshiSoneki3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtKurikoshiSoneki2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents lblMinoHojinzeitou1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents pnlHtsHojinTsumitate1 As Jalnorex.Pap05.Framework.UI.JalnorexPanel

    Friend WithEvents txtKbnSpace26Kin4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtKbnSpace26Kin3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtKbnSpace26Kin2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtKbnSpace26Kin1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtKbnSpace25Kin4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtKbnSpace25Kin3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtKbnSpace25Kin2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtKbnSpace25Kin1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    Friend WithEvents lblMainasu15 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox

    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel

    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine

End Class
