Partial Class frmHtsC06x05x03x02
    Inherits frmHtsTreePageBase

    Friend WithEvents txtHakensakiAddress5 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakensakiAddress6 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakensakiAddress7 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakensakiAddress8 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakensakiAddress9 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHakensakiAddress10 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoYoshikiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents BusinessTypeCombo As Framework.UI.JalnorexComboEditor
    Friend WithEvents txtHakensakiShiharaiGakuTotal As Framework.UI.JalnorexNumericEditor
End Class
