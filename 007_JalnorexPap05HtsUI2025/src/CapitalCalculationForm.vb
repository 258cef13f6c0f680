Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsC06x05x02x03
    Inherits frmHtsTreePageBase

#Region "コントロールメソッド"

#Region "別表10(5)の2付表1_FormControls"
#End Region

#Region "別表10(5)の2付表1_明細（右側）"
#End Region

#Region "別表10(5)の2付表1_明細（左側）"

#End Region

#End Region

End Class
