Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Hts.UI.ServiceGateway2025
Imports Common2.Data
Imports Common2.UI
Imports Infragistics.Win


Partial Public Class frmHtsC06x05x03x02
    Inherits frmHtsTreePageBase


#Region "デザイナー用・コントロール宣言"

#End Region

End Class
