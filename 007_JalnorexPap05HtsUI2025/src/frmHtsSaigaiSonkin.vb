' Declares the controls and state of a tree-page form built on frmHtsTreePageBase: a sheet,
' labels, a panel and a guide. The constructor has the designer code create them through
' InitializeComponent. Dispose releases the designer's component container and then the base
' form's resources.
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI
Imports FrameWork.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data.JalnorexDataClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsSaigaiSonkin : Inherits frmHtsTreePageBase

    ''' <summary>
    ''' InitializeComponent must run first, because until it does every WithEvents control field
    ''' below is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check skips the container when it was never created, and disposing is True only for
        ' an explicit Dispose call, so no managed objects are released during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the base form is cleaned up even when there is no
        ' container to dispose.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, handlers declared with Handles stay attached to whatever object is assigned
    ''' to the field, so replacing a control rewires its events.
    ''' </summary>
    Friend WithEvents shtSaigaiSonkinMeisai As Framework.UI.JalnorexSheetEx
    Friend WithEvents lblHisaiShisanName_2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaiShisanAddress As Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaiShisanName_1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaiShisanSaimoku_2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaiShisanSaimoku_1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaiShisanJigyoDate As Framework.UI.JalnorexLabel
    Friend WithEvents lblKachiGenshoChobo As Framework.UI.JalnorexLabel
    Friend WithEvents pnl1 As Framework.UI.JalnorexPanel
    Friend WithEvents lblKachiGenshoShisan As Framework.UI.JalnorexLabel
    Friend WithEvents lblKachiGenshoGaku_2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKachiGenshoGaku_1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYokuShuzenHiyouMitsumoriGaku_2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYokuShuzenHiyouMitsumoriGaku_1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblgroup4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaiShutokuGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblMiShokyakuGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaiShisanGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiMitsumoriGaku_2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiMitsumoriGaku_1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHiyouMitsumoriGaku_2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHiyouMitsumoriGaku_1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblYokuHokenKin As Framework.UI.JalnorexLabel
    Friend WithEvents guiShurui As Framework.UI.JalnorexGuide

#Region "変数"

    Const ColumnCount As Integer = 8

    ''スクロール位置定数
    ''' <summary>
    ''' This observer is not created here, so it is Nothing until code assigns it, and any use
    ''' before that fails.
    ''' </summary>
    Private guiShuruiObserver As HtsGuideObserver
#End Region

#Region "変数"

    ''' <summary>
    ''' Each of these three flags starts False for every new form instance.
    ''' </summary>
    Private isFunctionShoriKbn As Boolean = False
    Private isDispGuiKbn As Boolean = False
    Private isPrevControlFocusKbn As Boolean = False

#End Region

End Class
