Partial Class frmHtsC06x04x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents lblToshimaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtShuAddress As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtJugyoshaSumTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblJugyoshaSumTotal As Framework.UI.JalnorexLabel
    Friend WithEvents txtShuName As Framework.UI.JalnorexTextEditor
    Friend WithEvents optShuKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShuKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents txtShuAddressGo As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShuAddressBan As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShuAddressChome As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblShuAddressGo As Framework.UI.JalnorexLabel
    Friend WithEvents lblShuAddressBan As Framework.UI.JalnorexLabel
    Friend WithEvents lblShuAddressChome As Framework.UI.JalnorexLabel
    Friend WithEvents txtShuTsuki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShuJugyoshaTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShuJugyoshaTotal As Framework.UI.JalnorexLabel
    Friend WithEvents lblShuTsuki As Framework.UI.JalnorexLabel
    Friend WithEvents lblJuName As Framework.UI.JalnorexLabel
    Friend WithEvents txtOldAddress As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtOldName As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtHaishiName As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtSecchiName As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtJuAddressSub As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtKintowariGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtOtherSpecialUnderCalcDown As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialUnderCalcUp As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialOverCalcDown As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialOverCalcUp As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherDofukenCalc As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuUnderCalcDown As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuUnderCalcUp As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuOverCalcDown As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuOverCalcUp As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialShuUnderCalcDown As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialShuUnderCalcUp As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialShuOverCalcDown As Framework.UI.JalnorexResultNumericEditor
End Class
