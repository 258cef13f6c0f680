Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsY06x04x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    Friend WithEvents txtSpecialShuUnderCalcDown As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuOverCalcUp As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuOverCalcDown As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuUnderCalcUp As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSpecialJuUnderCalcDown As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherDofukenCalc As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialOverCalcUp As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialOverCalcDown As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialUnderCalcUp As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOtherSpecialUnderCalcDown As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtOldDate As Framework.UI.JalnorexDateTimeEditor3
End Class
End Namespace
