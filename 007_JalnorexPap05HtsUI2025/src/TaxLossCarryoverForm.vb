Partial Public Class frmHtsB16x10
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "NumericEditor宣言"

#End Region

#Region "UserControl宣言"

#Region "Label"

#End Region

#End Region

End Class
