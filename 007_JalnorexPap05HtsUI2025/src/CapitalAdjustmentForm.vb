''' <summary>
''' 法人事業概況説明書
''' </summary>
<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.0")>
Partial Public Class frmHtsC06x05x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ''' <summary>
    ''' Designer-style component container; it stays Nothing until assigned, since no initializer is
    ''' given.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "定数宣言"

    ''' <summary>
    ''' Kept as the String "2", so comparisons against it are text comparisons, not numeric ones.
    ''' </summary>
    Private Const SeisanHojin As String = "2"

#End Region

#Region "変数宣言"

    '表示前ロード判定フラグ

#End Region

End Class
