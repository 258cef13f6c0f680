Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.ElTabelle

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.1")> _
Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase

End Class
