' Defines a form page that derives from frmHtsTreePageBase and declares its designer controls: a
' GrapeCity ElTabelle WorkBook grid, several numeric editors, labels, panels, a group box and
' divider lines. The controls are declared WithEvents, so handlers in any part of this partial
' class can attach with Handles clauses. The constructor only calls InitializeComponent, which
' creates these controls, so nothing may touch them before it runs. The constants name two grid
' column indexes and a string code value.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI2025.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI2025.ServiceGateway.UI

<ClassVersion("1.8.1")> Partial Public Class frmHtsB15
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True; on the False path only the
        ' base Dispose runs.
        If disposing Then
            ' The components container may be Nothing, so this check avoids a
            ' NullReferenceException when it is disposed.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs last in both paths, after this class has released its own
        ' container.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpKoteiGuide As JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents pnlTitle As JalnorexPanel
    ''' <summary>
    ''' The grid is a GrapeCity WorkBook rather than a framework control, so its events and API come
    ''' from ElTabelle.
    ''' </summary>
    Friend WithEvents dgdKosaihiMeisai As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKosaihiMeisai As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblKojoHiyoGakuNote As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinFusannyuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShishutsuKosaiGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Each amount field is a framework numeric editor, so its value is edited and read as a number
    ''' rather than as free text.
    ''' </summary>
    Friend WithEvents txtSonkinSannyuLimitGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonkinFusannyuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTeigakuKojoLimitTsuki As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTeigakuKojoLimitGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShishutsuKosaiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTani2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKamoku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblSonkinSannyuLimitGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTani1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKojoHiyoGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKousaiHi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShishuKousaiHiMeisai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine19 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine

#End Region

#Region "メンバー定数"

    ''' <summary>中小法人の値</summary>
    Private Const ChushoHojin As String = "0"

    ''' <summary>控除額の列インデックス</summary>
    Private Const ColumnKojoGaku As Integer = 3

    ''' <summary>接待飲食費の列インデックス</summary>
    Private Const ColumnSettaiInshoku As Integer = 5

#End Region

#Region "メンバー変数"

    ''' <summary>
    ''' The constructor does not set this observer, so it stays Nothing after construction.
    ''' </summary>
    Private guiKamokuObserver As HtsGuideObserver

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' InitializeComponent must run first here, because every WithEvents field above is Nothing
    ''' until it does.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

    End Sub

#End Region

End Class
