' Holds part of a Windows Forms class built on frmHtsShinkokushoYoteiInputTreePageBase: ten
' private Boolean flags, two untyped lists, a guide-result object, a selected code string and
' three IME components declared WithEvents so that handlers can attach to them. The constructor
' builds the designer components, and Dispose releases them before passing control to the base
' class.
Imports Jalnorex.Pap05.Framework.Data.LinqTo
Imports Jalnorex.Pap05.Framework.Platform.Entity
Imports Jalnorex.Pap05.Framework.Platform.Property
Imports Jalnorex.Pap05.Framework.Structs
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Validate
Imports Jalnorex.Pap05.Framework.UI.Utility
Imports Jalnorex.Pap05.Framework.Utilities
Imports Jalnorex.Pap05.Gsk.Data.Linq002
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.GridCustomControl
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Gsk.Data2025.Table._001
Imports <xmlns:ns="https://disclosure.edinet-fsa.go.jp/2013/tse/k-uyoteishinkokusho">

Imports GrapeCity.Win.Input

Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsShinkokushoYosokuTodofukenWebAPIClient
Imports Jalnorex.Pap05.Gsk.Data2025.Table._043
Imports Jalnorex.Pap05.Gsk.Data2025.RelatedEntity._043
Imports Jalnorex.Pap05.Framework.Platform.Reflection
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Framework.UI.Variables
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway.GskCodeMasterWebAPIClient
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway.Tusin200CodeMasterWebAPIClient
Imports Common2.Data
Imports Common2_5.Data
Imports Common2.UI
Imports Common2_5.UI

Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    ''' <summary>申告書の事業の種目区分</summary>
    Private Property JigyoShumokuKbn As Boolean
    ''' <summary>申告書の所在地種目区分</summary>
    Private Property ShitenAddressKbn As Boolean
    ''' <summary>申告書の前期課税計算項目を表示するフラグ</summary>
    Private Property ZenkiShisanOverKbn As Boolean
    ''' <summary>申告書の本店所在地</summary>
    Private Property HontenAddressKbn As Boolean
    ''' <summary>申告書の法人名区分</summary>
    Private Property HojinFuriganaKbn As Boolean
    ''' <summary>申告書の法人名区分</summary>
    Private Property HojinNameKbn As Boolean
    ''' <summary>申告書の代表者名区分</summary>
    Private Property DaihyoshaFuriganaKbn As Boolean
    ''' <summary>申告書の代表者名区分</summary>
    Private Property DaihyoshaNameKbn As Boolean
    ''' <summary>申告書の経理責任者名氏名区分</summary>
    Private Property KeiriSekininshaNameKbn As Boolean
    ''' <summary>申告書の経理責任者名フリガナ区分</summary>
    Private Property KeiriSekininshaFuriganaKbn As Boolean

    ''' <summary>
    ''' Both lists are created with each form instance, so they start empty rather than Nothing;
    ''' ArrayList stores Object, so items need a cast when read back.
    ''' </summary>
    Dim arrListText As New ArrayList
    Dim arrListCode As New ArrayList
    ''' <summary>
    ''' Created eagerly with its default constructor, so the field is never Nothing before any code
    ''' reassigns it.
    ''' </summary>
    Dim guideResult As New GuideResultData
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so it can be compared or measured before any
    ''' value is assigned.
    ''' </summary>
    Dim selectedTodoufukenCode As String = ""

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 破棄処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer container is released only on an explicit Dispose call; a finalizer call
        ' passes False and must not touch other managed objects, and the Nothing check covers a
        ' form with no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class cleanup always runs, whatever the disposing flag is, and only after this
        ' class has released its own container.
        MyBase.Dispose(disposing)
    End Sub

    '2019/10/25 add-strat （法人名、代表者名、本店所在地のパターンが複数の場合のみ利用）
    ' 法人名_フリガナ
    Friend WithEvents HojinFurigana As New IME
    ' 代表者名_フリガナ
    Friend WithEvents DaihyoFurigana As New IME
    '2019/10/25 add-end

    '2023/04/28 add-start 
    '経理責任者名・フリガナ
    Friend WithEvents KeiriSekininshaFurigana As New IME
    '2023/04/28 add-end

#Region "Windows フォーム デザイナーで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    '2021/04/19 [MOD]５類型特別辺関連 Start 当期の法人税の項目から改正に伴い変更
    '2021/04/19 [MOD]５類型特別辺関連 End
#End Region

End Class
