' Shows a list of tax-payment reports to print, and prints or exports them all from one calculated
' data set. On Load, CalcHtsAllNoLimitCheck runs the full calculation into
' HtsNoufuListOutputResult before the report list and captions are set up. F9 then merges every
' table of that result into a single DataSet and queues one print instruction per sheet row. The
' Excel option swaps the list between one Excel report and the three print reports. F12 closes
' this form and Shift+F12 closes all forms. The only state shared between Load and F9 is
' HtsNoufuListOutputResult, so printing depends on Load having finished the calculation.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

''' <summary>画面用種別の版数をここに記述してください</summary>
<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.0.0")> _
Public Class frmHtsNoufuListOutput
    Inherits frmFwkPrintShijiBase

    ''' <summary>
    ''' Filled once during Load by HtsCommon.SetCalcData and read only by the F9 handler, which
    ''' merges its tables for every report.
    ''' </summary>
    Private HtsNoufuListOutputResult As New HtsNoufuListOutputResultData()
    Private IsAllCloseFlag As Boolean = False

#Region "Pap05フレームワークへの対応処理（通常は変更する必要は無い）"


#End Region

#Region "サブフォーム管理処理（通常は変更する必要は無い）"

#End Region

#Region "共通処理"

    ''' <summary>
    ''' The order matters because the result data must exist before any report row can be printed.
    ''' Only Pap05Exception is caught, so one message covers a failure in any step and the form
    ''' stays open.
    ''' </summary>
    Private Sub frmHtsNoufuListOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            'ファンクションに説明を表示
            InitFunctionButton()
            'プレビュー表示を選択状態にする
            Me.optFormPrint.Checked = True
            'リスト表示
            CalcHtsAllNoLimitCheck()

            SetReportList()

            '2018/08/08 修正開始 課題No.74
            Me.SetCaptionBusu()
            '2018/08/08 修正終了 課題No.74

        Catch ex As Pap05Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 帳票処理の呼出し
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetReportList()
        ' The three names are the print reports, and the Excel option handler restores the same
        ' three when Excel is unchecked.
        Try
            '各市町の物件データの「この物件を印刷する」がTrueの物を印刷対象とする
            Me.GetReportList("HtsNofuzeiNofu", "HtsNofuzeiJigyo", "HtsNofuzeiShityo")
        Catch ex As Pap05Exception
            ' Wraps the error with context and rethrows it, so Load's handler shows it.
            Throw New Pap05Exception("帳票出力リスト表示処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one shared DataSet and gives it to every row of the report list, so each report reads
    ''' whichever tables it needs from the same data.
    ''' </summary>
    Private Sub frmKktOutFurikae_F9KeyDown() Handles Me.F9KeyDown
        Try
            '印刷指示クラスの生成
            Dim data As New DataSet
            ' DataSet.Merge combines tables that share a name into one table, so the sources can
            ' overlap without producing duplicate tables.
            With HtsNoufuListOutputResult
                data.Merge(.HtsJigyoListData)
                data.Merge(.HtsJigyoListMeisaiData)
                data.Merge(.HtsNoufuListData)
                data.Merge(.HtsNoufuListMeisaiData)
                data.Merge(.HtsShityoListData)
                data.Merge(.HtsShityoListMeisaiData)
                data.Merge(.CmmkomonsakiInfoData)
                data.Merge(.HtsBasicInfoData)
                data.Merge(.HtsB010CommonData)
                data.Merge(.HtsC06xData)
                data.Merge(.HtsB04xData)
                data.Merge(.HtsB05x01Data)
                '▼2117不具合No.831
                data.Merge(.HtsC06Sono2Data)
                '▲2117不具合No.831
            End With

            Dim sheet As Framework.UI.JalnorexSheet = CType(Me.ReportListSheet, Framework.UI.JalnorexSheet)
            Dim shiji As New PrintShijiDataInfo
            ' Every row is queued, whether or not it is visible. With the three rows from
            ' SetReportList, shiji gets three entries that all point to the same DataSet.
            For i As Integer = 0 To sheet.MaxRows - 1
                ' Column 0 of each row supplies the first argument to Add, the same slot that the
                ' workflow overload fills with a class name.
                shiji.Add(CStr(sheet.GetDBValue(New GrapeCity.Win.ElTabelle.Position(0, i))), data, Nothing)
            Next

            'add 20170923 印刷指示
            ReportStartCallingAuto(shiji)

        Catch ex As Pap05Exception
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>WF連携処理（F9押下時）</summary>
    Public Overloads Sub ReportStartCallingAuto(ByVal className As String, ByVal data As DataSet)
        '印刷対象の指定
        Me.optPreview.Checked = True
        'リスト表示
        Me.GetReportList("KktFurikaeNozei")

        '当該業務帳票のみ対象
        Call AllRowHidden()
        ' This runs after AllRowHidden, so the requested row ends up visible even when className
        ' is the name that AllRowHidden hid.
        RowHidden(className) = False

        '受付コード、発送選択ラジオボタンの表示状態を設定
        Me.JimushoHikaeVisible = False
        Me.HikaeVisible = False

        '印刷指示クラスの生成
        Dim shiji As New PrintShijiDataInfo()
        shiji.Add(className, data, Nothing)

        ' Passes a PrintShijiDataInfo, so this resolves to the other overload rather than calling
        ' this method again.
        Me.ReportStartCallingAuto(shiji)
    End Sub

    ''' <summary>参照画面非表示処理</summary>
    ''' <remarks>WF連携時にParamSheetを呼び出ししない為、非表示にする</remarks>
    Private Sub AllRowHidden()
        ' Only this one row is hidden.
        Me.RowHidden("HtsNoufuListEdit") = True
    End Sub

    ''' <summary>
    ''' Excelの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EXeleChang_optExcel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optExcel.CheckedChanged
        Try
            ' Checking Excel replaces the list with the single Excel report, and unchecking
            ' rebuilds the three print reports. Any exception type is caught here, unlike in Load.
            If Me.optExcel.Checked = True Then
                Me.GetReportList("HtsNoufuZeiExcel")
            Else
                Me.GetReportList("HtsNofuzeiNofu", "HtsNofuzeiJigyo", "HtsNofuzeiShityo")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' ファンクションキー初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()
        ' F1's enabled state and the F6, F7 and F12 keys are not set here, so they keep whatever
        ' the base form gave them.
        Me.uclFunction.F1KeyText = "ヘルプ"
        Me.uclFunction.F2Enabled = True
        Me.uclFunction.F2KeyText = "部数加算"
        Me.uclFunction.F3Enabled = True
        Me.uclFunction.F3KeyText = "部数ｸﾘｱ"
        Me.uclFunction.F4Enabled = False
        Me.uclFunction.F4KeyText = ""
        Me.uclFunction.F5Enabled = True
        Me.uclFunction.F5KeyText = "プリンタ"
        Me.uclFunction.F8Enabled = True
        Me.uclFunction.F8KeyText = "位置調整"
        Me.uclFunction.F9Enabled = True
        Me.uclFunction.F9KeyText = "出力開始"
        Me.uclFunction.F10Enabled = False
        Me.uclFunction.F10KeyText = ""
        Me.uclFunction.F11Enabled = False
        Me.uclFunction.F11KeyText = ""

        Me.uclFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        Me.uclFunction.SF1Enabled = True
        Me.uclFunction.SF2Enabled = False
        Me.uclFunction.SF2KeyText = ""
        Me.uclFunction.SF3Enabled = False
        Me.uclFunction.SF3KeyText = ""
        Me.uclFunction.SF4Enabled = False
        Me.uclFunction.SF4KeyText = ""
        Me.uclFunction.SF5Enabled = False
        Me.uclFunction.SF5KeyText = ""
        Me.uclFunction.SF6Enabled = False
        Me.uclFunction.SF6KeyText = ""
        Me.uclFunction.SF7Enabled = False
        Me.uclFunction.SF7KeyText = ""
        Me.uclFunction.SF8Enabled = False
        Me.uclFunction.SF8KeyText = ""
        Me.uclFunction.SF9Enabled = False
        Me.uclFunction.SF9KeyText = ""
        Me.uclFunction.SF10Enabled = False
        Me.uclFunction.SF10KeyText = ""
        Me.uclFunction.SF11Enabled = False
        Me.uclFunction.SF11KeyText = ""

        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.SF12Enabled = True

        'フォーム固有値
        Me.ReportListSheet.ImeMode = Windows.Forms.ImeMode.Disable

    End Sub

    ''' <summary>Shift+F12ボタン押下時の処理</summary>
    Private Sub frmKktOutFurikae_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' The flag is set first so that it is already True while AllClose is running.
            Me.IsAllCloseFlag = True
            FormController.Instance.AllClose()
        Catch ex As Pap05Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmKktOutFurikae_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Any exception raised while closing is shown as a message instead of propagating.
            Me.Close()
        Catch ex As Exception
            Jalnorex.Pap05.Framework.UI.UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' キャプション表示の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCaptionBusu()
        ' The Etc1 field is reused as the copy-count input, and the other optional fields are
        ' hidden.
        Me.Etc1Visible = True
        Me.Etc1Caption = "部数"
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Etc2Visible = False
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
    End Sub


    ''' <summary>
    ''' 全件チェックを処理する（納付税額一覧表出力）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcHtsAllNoLimitCheck()
        ' Loads this form's individual return data, converts it to a DataSet, and runs the full
        ' calculation. The results are stored into HtsNoufuListOutputResult. Nothing is caught
        ' here, so errors reach Load's handler.
        Dim HtsAllCalcLogicGW As New HtsAllCalcLogicGW

        '一時データテーブルのマージ保持用
        Dim wkData As New DataSet
        '一覧用納付算出計算ロジック
        Dim sc008GW As New HtsShinkokushoInputBusinessLogicGW
        ' The form's Name property is passed as the key that selects the data.
        Dim sdi As HtsShinkokushoInputData = sc008GW.GetDataKobetsu(Me.UserContext, Name)
        wkData = HtsAllCalcLogicGW.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(sdi))
        HtsCommon.SetCalcData(wkData, HtsNoufuListOutputResult)
        wkData.Dispose()
        wkData = Nothing
        HtsAllCalcLogicGW = Nothing
    End Sub
End Class
