' Declares the controls of a data-entry page built on frmHtsTreePageBase: labels, date editors,
' numeric amount editors, one check editor and line controls. Each is held in a Friend WithEvents
' field, so other code in the assembly can reach it and handlers bound with Handles attach
' automatically. The constructor calls InitializeComponent, which must run before any of these
' fields is used, because each stays Nothing until assigned. Dispose releases the components
' container, then passes control to the base class.
Imports Jalnorex.Pap05.Jalnorex.Data
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.Service

''' <summary>
''' 災害復旧TreePageテンプレート（frmHtsTreePageTemplate）
''' </summary>
''' <remarks>設計書参照「災害復旧」</remarks>
''' <history>
''' 2018/06/05　新規作成
''' </history>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHtsSaigaiEkikin

    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The labels ending in No share name stems with amount editors declared further down, for
    ''' example lblTokiEkikinSannyuGakuNo and txtTokiEkikinSannyuGaku, so renaming one of a stem
    ''' usually means checking the other.
    ''' </summary>
    Friend WithEvents lblTokiEkikinSannyuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiEkikinSannyuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiKimatsuGenzaiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiTorikuzushiTotalNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenIgaiTorikuzushiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenTorikuzushiGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The four date fields share one editor type, JalnorexDateTimeEditor3.
    ''' txtShuzenLateKanryoNendoFrom and txtShuzenLateKanryoNendoTo are declared as a separate pair.
    ''' </summary>
    Friend WithEvents txtSaigaiDate As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new editor instance detaches Handles-bound
    ''' handlers from the old control and attaches them to the new one, with no explicit AddHandler
    ''' or RemoveHandler.
    ''' </summary>
    Friend WithEvents txtSaigaiAfter1YearDate As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtShuzenLateKanryoNendoFrom As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtShuzenLateKanryoNendoTo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    ''' <summary>
    ''' txtTorikuzushiGaku, txtEkikinSannyuGaku, txtYoTorikuzushiGaku and
    ''' txtLastTorikuzushiNendoGaku are declared as JalnorexResultNumericEditor. The other amount
    ''' fields use JalnorexNumericEditor. Changing a field's type here must be matched wherever the
    ''' control is created and cast.
    ''' </summary>
    Friend WithEvents txtTorikuzushiGaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' txtHokenkinHotenGaku uses the plain JalnorexNumericEditor type, unlike the
    ''' JalnorexResultNumericEditor fields on either side of it.
    ''' </summary>
    Friend WithEvents txtHokenkinHotenGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtEkikinSannyuGaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtYoTorikuzushiGaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtLastTorikuzushiNendoGaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblTorikuzushiGakuEn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKishuGenzaiGakuUchi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKishuGenzaiGakuEn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' From here to txtSashihikiKimatsuGenzaiGaku, all amount fields share the
    ''' JalnorexNumericEditor type.
    ''' </summary>
    Friend WithEvents txtKishuGenzaiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeimuKeisanTokubetsuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShuzenTorikuzushiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShuzenIgaiTorikuzushiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiTorikuzushiTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKimatsuSaigaiTokubetsuZandaka As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiEkikinSannyuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenkiEkikinSannyuGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSashihikiKimatsuGenzaiGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' This is the only JalnorexCheckEditor among the fields declared here, and its name shares the
    ''' LastTorikuzushiNendo stem with the result editor txtLastTorikuzushiNendoGaku.
    ''' </summary>
    Friend WithEvents chkLastTorikuzushiNendoKbn As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    ''' <summary>
    ''' The JalnorexLine fields are numbered 30 to 38 but are not declared in numeric order, so look
    ''' a line up by its full name rather than by its position in this list.
    ''' </summary>
    Friend WithEvents JalnorexLine32 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Labels with suffixes 1 and 2 come in pairs under one stem, such as lblHisaiShisanName1 and
    ''' lblHisaiShisanName2, while lblShuzenDate and lblShuzenKoujiName stand alone.
    ''' </summary>
    Friend WithEvents lblToukiSonkinSannyuGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblToukiSonkinSannyuGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenHiyouKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenHiyouKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenDate As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenKoujiName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaiShisanSaimoku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaiShisanSaimoku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaiShisanAddless As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaiShisanName2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaiShisanName1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHisaiShisan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These No labels continue the set begun at lblTokiEkikinSannyuGakuNo but are declared in a
    ''' separate group.
    ''' </summary>
    Friend WithEvents lblToukiSonkinSannyuGakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenHiyouKingakuNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenDateNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenKoujiNameNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel

#Region "定数"

    ''' <summary>
    ''' 一覧の列数
    ''' </summary>
    Private Const ColumnCount As Integer = 8

#End Region

    ''' <summary>
    ''' Each new instance starts with this flag set to False, so any code that reads it before
    ''' assigning it sees False.
    ''' </summary>
    Private isFunctionShoriKbn As Boolean = False

    ''' <summary>
    ''' The constructor takes no arguments, so the form designer and callers can create the page
    ''' directly. InitializeComponent creates the controls and assigns them to the fields above.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not during finalization, so the
        ' container is released only then. The Nothing check covers the case where components was
        ' never assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This call sits outside the If, so the base form releases its resources on both the
        ' explicit path and the finalizer path.
        MyBase.Dispose(disposing)
    End Sub

End Class
