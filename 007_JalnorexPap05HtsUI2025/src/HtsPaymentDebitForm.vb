' Declares the private state that members of partial form class frmHtsC06x05x04, derived from
' frmHtsTreePageBase, share: a component container, two Boolean flags and a strJigyoYoshikiKbn
' value.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Gsk.Data.Hts
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

<ClassVersionAttribute("1.5.0")> Partial Public Class frmHtsC06x05x04
    Inherits frmHtsTreePageBase

    Private components As System.ComponentModel.IContainer

#Region "フィールド"
	''' <summary>
	''' As an uninitialized Boolean field this starts as False.
	''' </summary>
	Private IsRendoCheck As Boolean                                             '事業コード・契約住宅コードが変更されたか

    ''' <summary>
    ''' Starts at the default of type strJigyoYoshikiKbn until it is assigned.
    ''' </summary>
    Private nowJigyoYoshikiKbn As strJigyoYoshikiKbn
	Private isPageAfterSelect As Boolean 'Pageを選択したか？
#End Region
End Class
