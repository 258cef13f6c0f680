' Holds this form's per-instance state (a guide result holder, a selected code string, a
' post-selection flag and three Ime components) and its constructor and disposal.
Option Infer Off

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Imports System.Data.Common
Imports Common.UI
Imports GrapeCity.Win.Input

Partial Public Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

#Region " メンバー変数宣言 "

    Private guideResult As New GuideResultData

    Private selectedTodoufukenCode As String = ""

    '【適用科目により表示・非表示（ラベル非表示への処理追加）】
    Private isPageAfterSelect As Boolean = False ' ソース選択処理 終了フラグ

    ''' <summary>
    ''' WithEvents lets these Ime components' events be handled with Handles clauses.
    ''' </summary>
    Friend WithEvents HojinFurigana As New Ime
    Friend WithEvents DaihyoFurigana As New Ime
    Friend WithEvents KeiriSekininshaFurigana As New Ime

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
