Imports System.Data.SqlTypes
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.Data.BaseDB
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06x05
    Inherits frmHtsTreePageBase

#Region "コントロール定義"

#End Region

End Class
