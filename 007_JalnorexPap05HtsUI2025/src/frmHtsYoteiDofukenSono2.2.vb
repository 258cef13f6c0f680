' Designer-side part of a form derived from frmHtsShinkokushoYoteiInputTreePageBase that builds
' its controls, releases them on dispose, and holds a flag, a guide result, a selected code and
' three Ime components.
Imports System.Diagnostics
Imports MessageControl.MessageControl


Imports GrapeCity.Win.MultiRow

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.TreePageBase2
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Common2.UI


Partial Public Class frmHtsYoteiDofukenSono2
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    Sub New()
        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit dispose with an existing container frees the components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。

    Protected IsSettingData As Boolean = False
    Dim guideResult As New GuideResultData
    ''' <summary>
    ''' Starts empty rather than Nothing, so it can be compared without a null check.
    ''' </summary>
    Private selectedTodoufukenCode As String = ""

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class bind to these events.
    ''' </summary>
    Friend WithEvents HojinFurigana As New GrapeCity.Win.Input.Ime '法人名（フリガナ）
    Friend WithEvents DaihyoFurigana As New GrapeCity.Win.Input.Ime '代表者氏名（フリガナ）
    Friend WithEvents KeiriSekininshaFurigana As New GrapeCity.Win.Input.Ime '経理責任者（フリガナ）

End Class
