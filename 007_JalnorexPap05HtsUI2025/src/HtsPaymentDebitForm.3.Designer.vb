Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06x05x04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents txtKashiBiko05 As JalnorexMultiLineTextBox
    Friend WithEvents txtKashiKin05 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtUkeRishi05 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKashiAdr05 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtUkeKbn05 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKashiName05 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKashiBiko04 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKashiKin04 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtUkeRishi04 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKashiAdr04 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtUkeKbn04 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKashiName04 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKashiBiko03 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKashiKin03 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtUkeRishi03 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKashiAdr03 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtUkeKbn03 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKashiName03 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKashiBiko02 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKashiKin02 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtUkeRishi02 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKashiAdr02 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtUkeKbn02 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKashiName02 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKashiBiko01 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKashiKin01 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtUkeRishi01 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKashiAdr01 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtUkeKbn01 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKashiName01 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents lblKashiBiko As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiKin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUkeRishi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiAdr As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashitsuke As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUkeKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUketori As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNo01 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShiharaiRishiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShiharaiTotal As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCalcRishi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtCalcRishi As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine42 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblUkeRishiTatol2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUkeRishiTatol As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblCalcRishi3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlCalcRishi As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine41 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblEn1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEn2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEn3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEn4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoYoshikiKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents cboJigyoYoshikiKbn As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents JalnorexLine47 As Jalnorex.Pap05.Framework.UI.JalnorexLine
End Class
