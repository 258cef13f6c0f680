Partial Class frmHtsC06x04x03
    Inherits frmHtsTreePageBase

    Friend WithEvents txtSpecialShuOverCalcUp As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKintowariGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKintowariGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtOtherSpecialUnderKuDown As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtOtherSpecialUnderKuUp As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtOtherSpecialOverKuDown As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtOtherSpecialOverKuUp As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtOtherSpecialUnderTsukiDown As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtOtherSpecialUnderTsukiUp As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtOtherSpecialOverTsukiDown As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtOtherSpecialOverTsukiUp As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtOtherDofukenTsuki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblOtherDofuken As Framework.UI.JalnorexLabel
    Friend WithEvents lblOtherSpecialUnder As Framework.UI.JalnorexLabel
    Friend WithEvents lblOtherSpecialOver As Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialJuUnderKuDown As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpecialJuUnderKuUp As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpecialJuOverKuDown As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpecialJuOverKuUp As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpecialJuUnderNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblSpecialJuUnder As Framework.UI.JalnorexLabel
    Friend WithEvents txtOtherSpecialUnderNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuUnderTsukiDown As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpecialJuOverTsukiDown As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSpecialJuOver As Framework.UI.JalnorexLabel
    Friend WithEvents txtSpecialJuOverNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuUnderTsukiUp As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpecialJuOverTsukiUp As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtOtherDofukenNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialShuUnderNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblSpecialShuUnder As Framework.UI.JalnorexLabel
    Friend WithEvents txtOtherSpecialOverNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialShuUnderTsukiDown As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpecialShuOverTsukiDown As Framework.UI.JalnorexNumericEditor
End Class
