' Declares a print-instruction form built on frmFwkPrintShijiBase, with controls for entering a
' submission date, choosing a report type and item-print option, and buttons for per-form output
' and showing a previous filing. Alongside the controls it keeps fixed code values for category
' checks, flags for registered data and date presence, a report-result object, and copies of
' loaded input data, so that working data can be restored after it is edited. The constructor
' builds the controls, and Dispose releases them.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway


<ClassVersionAttribute("11.4.7")> _
Partial Public Class frmHtsShinkokushoChihoOutput
    Inherits frmFwkPrintShijiBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A panel and labels frame the submission date, which is entered as separate numeric year,
    ''' month and day editors.
    ''' </summary>
    Friend WithEvents pnlNengappi As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblTeishutsuDay As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuDay As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTeishutsuMonth As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuMonth As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTeishutsuYear As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuYear As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTeishutsuNengappi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These buttons start their actions through their WithEvents handlers: showing the previous
    ''' filing, and separate output for two individual forms.
    ''' </summary>
    Friend WithEvents btnZenShinkokuHyoji As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnDaiRokugouKobetsuShuturyoku As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnDaiNijuugouKobetsuShuturyoku As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents gpbKomokuPrint As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents optKomokuPrint1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKomokuPrint2 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblMsgChihoShuturyoku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This date-time editor sits beside the numeric year, month and day editors.
    ''' </summary>
    Friend WithEvents txtTeishutsuGengo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents lblOutputHandan As Jalnorex.Pap05.Framework.UI.JalnorexLinkLabel
    Friend WithEvents pnlReportType As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblReportTypeColon As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These three radio buttons choose which report types are output.
    ''' </summary>
    Friend WithEvents optReportTypeWordProcessorInput As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optReportTypeShinkokushoInput As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optReportTypeAll As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblReportType As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuPrint As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    ' 請求区分定数
    Private Const SeisanKbn As String = "2"

    ' 法人区分定数
    Private Const HojinKbnHutsu As String = "0"
    ''' <summary>
    ''' The legal-entity category codes are strings from "0" to "4", so they must be compared with
    ''' string values, not numbers.
    ''' </summary>
    Private Const HojinKbnKoeki As String = "1"
    Private Const HojinKbnKyodou As String = "2"
    Private Const HojinKbnTokubetsu As String = "3"
    Private Const HojinKbnIryo As String = "4"

    '事業様式区分
    Private Const JigyoYoshikiKbn6go As String = "0"
    ''' <summary>
    ''' The business format code is "0" for form 6 and "1" for form 6 part 2.
    ''' </summary>
    Private Const JigyoYoshikiKbn6goSono2 As String = "1"

    ''' <summary>
    ''' 個別出力の帳票ID定数(ワードプロセッサー)Prefix
    ''' </summary>
    Private Const PrefixWordProcessorReport As String = "HtsW"

    ''' <summary>
    ''' 全て出力フラグ
    ''' </summary>
    Protected IsAllCloseFlag As Boolean = False


    ''' <summary>
    ''' 登録済み集計単位情報
    ''' </summary>
    Private IsC06Umu As Boolean = False
    ''' <summary>
    ''' 登録済み集計単位情報
    ''' </summary>
    Private IsC20Umu As Boolean = False

    ''' <summary>
    ''' 日付存在フラグ
    ''' </summary>
    Private Dateflg As Boolean = False
    ''' <summary>
    ''' 前の申告をチェック時の日付存在フラグ
    ''' </summary>
    Private ZenHyojiflg As Boolean = False

    ''' <summary>
    ''' 帳票結果データ
    ''' </summary>
    Private reportData As New Jalnorex.Pap05.Hts.Data2025.HtsReportResultData

    ''' <summary>
    ''' 共通の画面データ(変更があれば、元に戻す)
    ''' </summary>
    Private m_dataShinkokusho As HtsShinkokushoInputData = Nothing


    '入力データの初期状態
    '帰ってきたデータを参照・上書きする場合、確実に無変更なデータであることが求められる
    '無変更データの参照先を分離しないと、データの上書き時に無変更データが上書きされて初期に戻らなくなる
    Private m_BackupDataC06 As HtsC06Data = Nothing
    ''' <summary>
    ''' Each backup field holds a different input data type. m_DataChihoBasicInfo is stored beside
    ''' the backups but is not named as one.
    ''' </summary>
    Private m_BackupDataC06Sono2 As HtsC06Sono2Data = Nothing
    Private m_BackupDataC06x04x03 As HtsC06x04x03Data = Nothing
    Private m_BackupDataC20 As HtsC20MeisaiData = Nothing
    Private m_BackupDataC20Meisai As HtsC20JigyoshoMeisaiData = Nothing
    Private m_DataChihoBasicInfo As HtsChihoBasicInfoData = Nothing

    '相関チェックの結果（成否問わず）
    '※帳票制御パラメータ作成時に使うのに結果保存用変数がもう一つ必要
    '　他に作ると整合性が取れないので、機能を一つくくりにするため
    Private exParam As New ExclusionResultData
    ''' <summary>
    ''' This flag starts False. It is kept with exParam, so the check outcome and its detail stay in
    ''' one place.
    ''' </summary>
    Private IsExclusionError As Boolean = False

    ''' <summary>
    ''' The controls exist only after InitializeComponent has run, so the constructor must call it
    ''' before any other use of the form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container may be Nothing when the form has no non-visual components. The
        ' check avoids a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs in both cases, so the inherited form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
