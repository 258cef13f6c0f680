Partial Class frmHtsWB12x13
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    Friend WithEvents txtM11_No39 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei_No38 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei_No37 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei_No36 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei_No35 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei_No34 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei_No33 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM33_No33 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM22_No33 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM11_No33 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei_No32 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM33_No32 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM22_No32 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM11_No32 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei_No31 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM33_No31 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM22_No31 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtM11_No31 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKei_No40 As Framework.UI.JalnorexNumericEditor
End Class
