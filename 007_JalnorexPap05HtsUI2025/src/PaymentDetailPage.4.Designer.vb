Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.WorkBook

Partial Class frmHtsC06x05x05
    Inherits frmHtsTreePageBase

    Friend WithEvents txtUketoriFrom04 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtUketoriTo04 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtUketoriFrom05 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtUketoriTo05 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtUketoriFrom06 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtUketoriTo06 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtUketoriFrom07 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtUketoriTo07 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtUketoriFrom08 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtUketoriTo08 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtUketoriFrom09 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtUketoriTo09 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtUketoriFrom10 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents BusinessTypeLabel As Framework.UI.JalnorexLabel
    Friend WithEvents BusinessTypeCombo As Framework.UI.JalnorexComboEditor
    Friend WithEvents txtUketoriTo10 As Framework.UI.JalnorexDateTimeEditor3
End Class
