' Declares part of a form class built on frmHtsTreePageBase and tagged with class version 1.4.1,
' holding a designer component container and three private state fields.
Imports Jalnorex.Pap05.Gsk.Data.GskDataSet.jusyoshikuchosonDataTable
Imports Jalnorex.Pap05.Hts.Data2025.Data2025DataSet
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Navigation
Imports Jalnorex.Pap05.Framework.Library

<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersion("1.4.1")>
Partial Public Class frmHtsC06x05x05
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

#Region " 定数 "

#End Region

#Region " 変数 "
    ''' <summary>
    ''' Both Boolean flags here start as False until some code assigns them.
    ''' </summary>
    Private IsRendoCheck As Boolean
    Private nowJigyoYoshikiKbn As strJigyoYoshikiKbn
    Private isPageAfterSelect As Boolean

#Region "構造体定義"

#End Region

#End Region

End Class
