' Declares the state of the partial form class frmHtsC06x05x02x02, a tree page: the designer
' container, two Boolean flags, a business form category value and two more page flags.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025.Roudou2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


<ClassVersion("1.6.2")>
Partial Public Class frmHtsC06x05x02x02
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

#Region "Fields"
    '連動チェック結果フラグ
    Private IsRendoCheck As Boolean

    'イベントを直制御する(True:イベントを実行)
    Private IsTenyuryoku As Boolean

    '事業様式区分を保持する
    Private nowJigyoYoshikiKbn As strJigyoYoshikiKbn
#End Region

    'ページがアクティブになった直後処理
    Private isPageAfterSelect As Boolean

    ''' <summary>
    ''' Like the other Boolean flags here, it has no initializer, so it starts as False.
    ''' </summary>
    Private isCboSelectedIndexChanged As Boolean
End Class
