Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway

<ClassVersionAttribute("10.1.0")> _
Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

    'FormDesignerを操作するために必要です。
    Private components As System.ComponentModel.IContainer

#Region "内部変数"
#End Region

End Class
