Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI2025.Common
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data.ConstantClass2025
Imports Jalnorex.Pap05.Common.UI

Partial Public Class frmHtsJigyoList
    Inherits frmHtsNoufuListTreePageBase


#Region "デザイナ用宣言"

#End Region

End Class
