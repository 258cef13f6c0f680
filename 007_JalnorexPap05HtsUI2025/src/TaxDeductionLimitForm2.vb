' Declares part of the frmHtsB10x08 form, derived from frmHtsTreePageBase, holding its designer
' component container, two fixed integer counts and one Boolean flag.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.ElTabelle

<ClassVersion("11.4.0")> _
Partial Public Class frmHtsB10x08
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private Const MaxDisplayCount As Integer = 5 '表示数

    Private Const MeisaiColumnCount As Integer = 9  'ワークブック明細列数

    Private isComboBoxOpenKbn As Boolean

End Class
