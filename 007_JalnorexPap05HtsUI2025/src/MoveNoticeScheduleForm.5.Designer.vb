Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    Friend WithEvents txtTsuki08 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJugyoshaTotal07 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJimushoName07 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTsuki07 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJugyoshaTotal06 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTsuki06 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJimushoName06 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtJugyoshaTotal05 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJimushoName05 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTsuki05 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJugyoshaTotal04 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJimushoName04 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTsuki04 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJugyoshaTotal03 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTsuki03 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJimushoName03 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtJugyoshaTotal02 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJimushoName02 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTsuki02 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJugyoshaTotal01 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblCiyodaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtJimushoName01 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTsuki01 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblOld As Framework.UI.JalnorexLabel
    Friend WithEvents lblNin2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtOldTsuki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSecchiDate As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtHaishiDate As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtSpecialShuOverNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialShuUnderNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuOverNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuUnderNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherDofukenNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialOverNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialUnderNengaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialShuOverCalcUp As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialShuOverCalcDown As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialShuUnderCalcUp As Framework.UI.JalnorexResultNumericEditor
End Class
