Partial Class frmHtsJigyoshoInfoEntry
    Inherits HtsBase

    Friend WithEvents lblTsukisuTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblMatsujitsuKbnTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblJugyoshasuTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyozeiTitle As Framework.UI.JalnorexLabel
    Friend WithEvents cboShurui As Framework.UI.JalnorexComboEditor
    Friend WithEvents txtTsukisu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents cboMatsujitsuKbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblJuminzeiTitle As Framework.UI.JalnorexLabel
    Friend WithEvents txtJuminzei As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtJigyoshosu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblJigyoshosuTitle As Framework.UI.JalnorexLabel
    Friend WithEvents txtShihonkin As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtBunkatsuKijunTani1 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtBunkatsuKijunTani2 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtJigyoshoName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblJigyoshoInfoTitle As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyozei As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtJugyoshasu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents pnlJigyozei As Framework.UI.JalnorexPanel
    Friend WithEvents lblJigyozeiJugyoshasuTitle As Framework.UI.JalnorexLabel
    Friend WithEvents txtTel As Framework.UI.JalnorexTelEditor
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
End Class
