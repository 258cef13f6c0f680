Imports Jalnorex.Pap05.Framework.UI.Utility.Diagnostics
Imports Jalnorex.Pap05.Framework.UI.Utility.Linq
Imports Jalnorex.Pap05.Framework.UI.Utility.UI
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsB14x09
    Inherits frmHtsTreePageBase

#Region "コントロール変数"
#End Region

End Class
