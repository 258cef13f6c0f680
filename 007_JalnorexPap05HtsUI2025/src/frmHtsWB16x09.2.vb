Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsWB16x09
    Inherits frmHtsTreePageBase3

#Region "Fields"

#End Region
End Class
