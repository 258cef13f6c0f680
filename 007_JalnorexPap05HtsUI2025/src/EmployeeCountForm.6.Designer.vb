Partial Class frmHtsC06x04x03
    Inherits frmHtsTreePageBase

    Friend WithEvents txtTsuki12 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJimushoName12 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtJugyoshaTotal11 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJimushoName11 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTsuki11 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJugyoshaTotal10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJimushoName10 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTsuki10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJugyoshaTotal09 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTsuki09 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJimushoName09 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtJugyoshaTotal08 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJimushoName08 As Framework.UI.JalnorexTextEditor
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
    Friend WithEvents WardLabel As Framework.UI.JalnorexLabel
    Friend WithEvents txtJimushoName01 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTsuki01 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblOld As Framework.UI.JalnorexLabel
    Friend WithEvents PeopleLabel2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtOldTsuki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSecchiDate As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtHaishiDate As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtOldDate As Framework.UI.JalnorexDateTimeEditor3
End Class
