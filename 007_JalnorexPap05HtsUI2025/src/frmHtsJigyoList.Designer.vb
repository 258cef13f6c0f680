Partial Public Class frmHtsJigyoList
    Inherits frmHtsNoufuListTreePageBase

    Friend WithEvents lblNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblTodofuken As Framework.UI.JalnorexLabel
    Friend WithEvents lblNenzeigaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTyukanNofugaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMikomiNofugaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuNofugaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokuNoufugaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMikomiNofugaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblRaikiYoteiNofugaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiNofugaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiNofugaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblRaikiYoteiNofugaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlHeader As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents txtGokei5_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGokei3_1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGokei3_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGokei5_2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents lblChihohojintokubetsuzei As Framework.UI.JalnorexLabel
    Friend WithEvents txtChihohojintokubetsuzei1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChihohojintokubetsuzei2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChihohojintokubetsuzei3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChihohojintokubetsuzei4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChihohojintokubetsuzei5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChihohojintokubetsuzei6 As Framework.UI.JalnorexResultNumericEditor

End Class
