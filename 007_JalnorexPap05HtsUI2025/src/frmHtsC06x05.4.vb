Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Data.Utility
Imports Jalnorex.Pap05.Hts.Data.Logic
Imports Jalnorex.Pap05.Hts.Data.Common
Imports Jalnorex.Pap05.Hts.Data
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Framework.Library.Image
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Hts.Data2025.Common
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI.Core
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway.JalnorexPdfSavingParameters

Partial Public Class frmHtsC06x05
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナで必要です。"

#End Region

End Class
