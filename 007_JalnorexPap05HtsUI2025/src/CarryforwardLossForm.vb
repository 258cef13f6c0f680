' Holds the designer-managed half of a page form derived from frmHtsTreePageBase: its labels,
' numeric editors, drawn lines, a combo editor, and a GrapeCity ElTabelle workbook with a sheet,
' plus two private fields of page state. The constructor has to run InitializeComponent before any
' of these fields are touched, because until then they are all Nothing. Dispose releases the
' components container only during explicit disposal, then always hands off to the base class.
Imports Jalnorex.Pap05.Framework.UI
Imports System.Reflection.MethodBase
Imports GrapeCity.Win.ElTabelle

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsC06x11
    Inherits frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents means that assigning a control to a field attaches any
    ''' Handles-clause handlers for it, and reassigning the field detaches them from the old
    ''' control. Friend access lets other code in the same assembly reach the controls directly.
    ''' </summary>
    Friend WithEvents lblMeisaiKessonJogaiGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKessonJogaiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiChoseimaeKessonYokukiKurikoshi2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiChoseimaeKessonYokukiKurikoshi1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKessonJogaiGaku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKessonJogaiGaku4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKessonJogaiGaku5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiSashihikKessonYokukiKurikoshi1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiSashihikKessonYokukiKurikoshi2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiJigyoNendoDate As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiTotal As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiChoseimaeKessonYokukiKurikoshiNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKessonJogaiGakuNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiSashihikKessonYokukiKurikoshiNo As Framework.UI.JalnorexLabel
    Friend WithEvents lblMeisaiKessonJogaiGaku6 As Framework.UI.JalnorexLabel
    Friend WithEvents shtKessonkinYokukiChosei As Framework.UI.JalnorexSheetEx
    ''' <summary>
    ''' This is the ElTabelle workbook control that is placed on the form, declared alongside the
    ''' sheet field above.
    ''' </summary>
    Friend WithEvents dgdKessonkinYokukiChosei As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents txtShotokuKojogoGakuAfter As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShotokuKojogoGakuAfter1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents lblShotokuKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKojogoGakuAfter2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShizaiTeikyoOtherGaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKojogoGakuBefore5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShotokuKojogoGakuBefore3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShotokuKojogoGakuBefore2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKojogoGakuBefore1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKojogoGakuBefore4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKojogoGakuBefore6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKojogoGakuAfter5 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShotokuKojogoGakuAfter3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShotokuKojogoGakuAfter4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShotokuKojogoGakuAfter6 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents lblTokiKojoGakuJodanNo As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiKojoGakuJodan As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokiKojoGakuJodan2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKojoGaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKojoGakuGedan2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiKojoGakuGedan1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiKojoGakuGedan As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTokiKojoGakuGedanNo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents YenLabel2 As Framework.UI.JalnorexLabel
    Friend WithEvents BusinessFormatKindLabel As Framework.UI.JalnorexLabel
    Friend WithEvents BusinessFormatKindCombo As Framework.UI.JalnorexComboEditor

#Region "ﾌｨｰﾙﾄﾞ"

    ''' <summary>
    ''' This field has no initializer, so it starts at the default value of strJigyoYoshikiKbn until
    ''' some code assigns it.
    ''' </summary>
    Private nowJigyoYoshikiKbn As strJigyoYoshikiKbn


    ''' <summary>
    ''' 事業年度が変わって、画面の選択事業年度が変更されたかどうか判定
    ''' </summary>
    ''' <remarks>画面判定用</remarks>
    Private isPageAfterSelect As Boolean = False

#End Region

    ''' <summary>
    ''' InitializeComponent creates, configures and assigns every WithEvents control field, so any
    ''' setup that uses those controls belongs after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' This attribute makes the debugger treat the method as non-user code, so with Just My Code
    ''' enabled, stepping passes over it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that the base class still disposes the form even if disposing the
        ' container throws.
        Try
            ' When disposing is False, the call comes from finalization, where other managed
            ' objects must not be touched. The Nothing check covers a form whose designer never
            ' created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Dispose is what releases the form itself and the controls it hosts.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
