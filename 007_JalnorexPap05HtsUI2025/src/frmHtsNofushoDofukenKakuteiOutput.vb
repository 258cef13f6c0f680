' Drives a print-instruction form that lists prefectures as code and name in a two-column sheet
' and prints the HtsNofuDofuken report for them. On load it reads the saved form and address
' settings from the HtsChihoPrintSet gateway into option buttons, and fills the sheet from C06 or
' C06Sono2 rows depending on JigyoYoshikiKbn. F6 opens a selection dialog whose result, passed
' back through DataHolder, can replace the sheet rows. F9 filters the C06 and C06Sono2 tables down
' to the sheet's codes, merges them with the other data sets and starts the report. The
' option-button state is written back by GetData and saved through the gateway both on F9 and on
' closing, so chihoPrintSetData must already be loaded by then.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI

Public Class frmHtsNofushoDofukenKakuteiOutput
    Inherits Framework.Report.Engine.frmFwkPrintShijiBase


    ''' <summary>
    ''' Key under which the merged DataSet is registered in the print list in F9; it must match the
    ''' report edit entry the engine looks up.
    ''' </summary>
    Private Const m_HtsNofuDofukenEdit As String = "HtsNofuDofukenEdit"
    ''' <summary>
    ''' Raised only while SetData copies stored values into the option buttons, so that GetData does
    ''' nothing during that time and cannot write half-set controls back into chihoPrintSetData.
    ''' </summary>
    Protected isSettingData As Boolean = False                                      '表示項目をセット中か

    ''' <summary>
    ''' Print settings read once in Load and shared by SetData, GetData, F9 and Closing; F9 also
    ''' merges its HtsChihoBasicInfoData into the report data.
    ''' </summary>
    Private chihoPrintSetData As Data2025.HtsChihoPrintSetData

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "    イベント処理    "
    Private Sub frmHtsNofushoDofukenKakuteiOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '表示準備
            Dim chihoPrintSetBusinessLogicGW As New Hts.UI.ServiceGateway2025.HtsChihoPrintSetBusinessLogicGW
            ' Must be loaded before SetData, which reads row 0 of this data, and before any later
            ' GetData call writes into it.
            chihoPrintSetData = chihoPrintSetBusinessLogicGW.GetData(Me.UserContext)
            ' Option defaults come only from the stored row; when no row exists the buttons keep
            ' their designer state.
            SetData()
            Me.optFormPrint.Checked = True

            ' Initialised here once before the row count is known, then again after MaxRows is
            ' set.
            shtTodohuken.Controller.InitCell()
            InitFunctionButton()
            SetReportList()
            SetCaptionBusu() '部数だけ有効
            Dim gw As New Hts.UI.ServiceGateway2025.HtsShinkokushoChihoCx06OutputBusinessLogicGW
            Dim outputData As Data2025.HtsShinkokushoChihoCx06OutputResultData = gw.GetData(Me.UserContext)
            ' Reads row 0 without a count check; a missing basic-info row raises an exception,
            ' which the Catch below turns into the open-error message.
            Dim strJigyoYoshiki As String = outputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn
            Dim C06xData As Data2025.HtsC06Data = outputData.HtsC06xData
            Dim C06Sono2Data As Data2025.HtsC06Sono2Data = outputData.HtsC06Sono2Data
            ' "1" takes the list from the C06Sono2 table; any other value, including an empty one,
            ' takes it from C06.
            If strJigyoYoshiki = "1" Then       '事業所
                shtTodohuken.MaxRows = C06Sono2Data.M_HtsC06Sono2.Rows.Count
            Else
                shtTodohuken.MaxRows = C06xData.M_HtsC06.Rows.Count
            End If
            ' Called again after MaxRows changes so the new row count gets initialised cells
            ' before the loop writes code in column 0 and name in column 1.
            shtTodohuken.Controller.InitCell()
            For intIndex As Integer = 0 To shtTodohuken.MaxRows - 1
                If strJigyoYoshiki = "1" Then       '事業所
                    shtTodohuken(0, intIndex).Text = C06Sono2Data.M_HtsC06Sono2(intIndex).TodofukenCode
                    shtTodohuken(1, intIndex).Text = C06Sono2Data.M_HtsC06Sono2(intIndex).TodofukenName
                Else
                    shtTodohuken(0, intIndex).Text = C06xData.M_HtsC06(intIndex).TodofukenCode
                    shtTodohuken(1, intIndex).Text = C06xData.M_HtsC06(intIndex).TodofukenName
                End If
            Next intIndex
        Catch ex As Exception
            ' The exception is shown and swallowed, so the form still opens with whatever state
            ' was set before the failure.
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面を閉じる前のイベント：帳票印刷設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsNofushoDofukenKakuteiOutput_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        Try
            ''帳票印刷設定 更新
            GetData()
            Dim chihoPrintSetBusinessLogicGW As New Hts.UI.ServiceGateway2025.HtsChihoPrintSetBusinessLogicGW
            chihoPrintSetBusinessLogicGW.SetData(Me.UserContext, chihoPrintSetData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "    ファンクションキー処理    "

    Private Sub frmHtsNofushoDofukenKakuteiOutput_F6KeyDown() Handles MyBase.F6KeyDown
        Try
            ' The dialog is given DataHolder and may fill it; the code below and F9 both rely on
            ' that object afterwards.
            Framework.UI.FormController.Instance.ShowDialog(New frmHtsShinkokushoChihoCx06Select, Me, DataHolder)
            Dim selectMeisaiList As New ArrayList
            ' With no DataHolder the sheet keeps the rows filled in Load.
            If Not IsNothing(DataHolder) Then
                selectMeisaiList = CType(DataHolder, HtsReportDataHolder).SelectMeisaiList
                ' A holder without a selection list leaves the current rows as they are.
                If IsNothing(selectMeisaiList) Then
                    Exit Sub
                Else
                    ' The sheet is resized to the selection and re-initialised, so earlier rows
                    ' are dropped; an empty list leaves zero rows, which F9 then refuses to print.
                    shtTodohuken.MaxRows = selectMeisaiList.Count
                    shtTodohuken.Controller.InitCell()
                    For i As Integer = 0 To selectMeisaiList.Count - 1
                        shtTodohuken(0, i).Text = CType(selectMeisaiList(i), HtsReportDataHolder.rowStatus).TodofukenCode
                        shtTodohuken(1, i).Text = CType(selectMeisaiList(i), HtsReportDataHolder.rowStatus).TodofukenName
                    Next i
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9押下時の処理：帳票印刷
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsNofushoDofukenKakuteiOutput_F9KeyDown() Handles MyBase.F9KeyDown
        Try
            Dim dds As New Jalnorex.Pap05.Hts.Data2025.HtsC06Data
            Dim dds2 As New Jalnorex.Pap05.Hts.Data2025.HtsC06Sono2Data
            Dim drNew As DataRow
            Dim drNew2 As DataRow
            ' Guards the Substring(4) below: with at least one row the filter string always starts
            ' with the four-character " or ".
            If shtTodohuken.MaxRows <= 0 Then
                mdlCommon.ShowMessageBox(Me.UserContext, "Hts_Con_TodofukenChoice", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Exit Sub    '都道府県の選択がない場合は抜ける
            End If
            ' Writes the option-button state into chihoPrintSetData; the gateway call below then
            ' saves it before printing.
            GetData() 'ローカルの処理をメモリのに反映して、メモリの内容をDBに反映する。
            ''帳票印刷設定 更新
            Dim chihoPrintSetBusinessLogicGW As New Hts.UI.ServiceGateway2025.HtsChihoPrintSetBusinessLogicGW
            chihoPrintSetBusinessLogicGW.SetData(Me.UserContext, chihoPrintSetData)
            ' Starts as Nothing; VB string concatenation with + treats it as empty, so the first
            ' pass yields just the first clause.
            Dim strTodofukenWhere As String = Nothing
            For intIndex As Integer = 0 To shtTodohuken.MaxRows - 1
                strTodofukenWhere = strTodofukenWhere + " or TodofukenCode = '" + shtTodohuken(0, intIndex).Text + "'"
            Next intIndex
            Dim ds As New DataSet
            ' A DataHolder set by the F6 dialog supplies the source tables; otherwise the branch
            ' below fetches them fresh from the gateway.
            If Not IsNothing(DataHolder) Then
                Dim C06xData As Data2025.HtsC06Data = CType(DataHolder, HtsReportDataHolder).HtsC06xData
                Dim C06Sono2Data As Data2025.HtsC06Sono2Data = CType(DataHolder, HtsReportDataHolder).HtsC06Sono2Data
                Dim CmmKomonsakiInfoData As Data2025.CmmKomonsakiInfoData = CType(DataHolder, HtsReportDataHolder).CmmKomonsakiInfoData
                Dim HtsJigyoshoInfoData As Data2025.HtsJigyoshoInfoData = CType(DataHolder, HtsReportDataHolder).HtsJigyoshoInfoData
                Dim HtsB010CommonData As Data2025.HtsB010CommonData = CType(DataHolder, HtsReportDataHolder).HtsB010CommonData
                Dim HtsBasicInfoData As Data2025.HtsBasicInfoData = CType(DataHolder, HtsReportDataHolder).HtsBasicInfoData

                ' Select returns only the rows whose code is on the sheet, in table order rather
                ' than sheet order; codes not found in the table just produce no row.
                Dim drs() As Data2025.HtsC06Data.M_HtsC06Row = CType(C06xData.M_HtsC06.Select(strTodofukenWhere.Substring(4)), Data2025.HtsC06Data.M_HtsC06Row())
                For i As Integer = 0 To drs.Length - 1
                    drNew = dds.M_HtsC06.NewRow
                    ' Copying ItemArray into a new row of a separate typed table keeps the source
                    ' table unchanged; the source row itself cannot be added because it already
                    ' belongs to another table.
                    drNew.ItemArray = drs(i).ItemArray
                    dds.M_HtsC06.Rows.Add(drNew)
                Next i
                Dim drs2() As Data2025.HtsC06Sono2Data.M_HtsC06Sono2Row = CType(C06Sono2Data.M_HtsC06Sono2.Select(strTodofukenWhere.Substring(4)), Data2025.HtsC06Sono2Data.M_HtsC06Sono2Row())
                For i As Integer = 0 To drs2.Length - 1
                    drNew2 = dds2.M_HtsC06Sono2.NewRow
                    drNew2.ItemArray = drs2(i).ItemArray
                    dds2.M_HtsC06Sono2.Rows.Add(drNew2)
                Next i
                ' Merging gathers every table into one DataSet, the single data object handed to
                ' the report under m_HtsNofuDofukenEdit.
                ds.Merge(dds)
                ds.Merge(dds2)
                ds.Merge(CmmKomonsakiInfoData)
                ds.Merge(HtsJigyoshoInfoData)
                ds.Merge(HtsB010CommonData)
                ds.Merge(HtsBasicInfoData)
                ds.Merge(chihoPrintSetData.HtsChihoBasicInfoData)
            Else
                ' Same filtering and merging as the branch above, but the data sets come from this
                ' gateway's result.
                Dim gw As New Hts.UI.ServiceGateway2025.HtsNofushoDofukenKakuteiOutputBusinessLogicGW
                Dim outputData As Data2025.HtsNofushoDofukenKakuteiOutputResultData = gw.GetData(Me.UserContext)
                Dim C06xData As Data2025.HtsC06Data = outputData.HtsC06xData
                Dim C06Sono2Data As Data2025.HtsC06Sono2Data = outputData.HtsC06Sono2Data
                Dim CmmKomonsakiInfoData As Data2025.CmmKomonsakiInfoData = outputData.CmmKomonsakiInfoData
                Dim HtsJigyoshoInfoData As Data2025.HtsJigyoshoInfoData = outputData.HtsJigyoshoInfoData
                Dim HtsB010CommonData As Data2025.HtsB010CommonData = outputData.HtsB010CommonData
                Dim HtsBasicInfoData As Data2025.HtsBasicInfoData = outputData.HtsBasicInfoData
                Dim drs() As Data2025.HtsC06Data.M_HtsC06Row = CType(C06xData.M_HtsC06.Select(strTodofukenWhere.Substring(4)), Data2025.HtsC06Data.M_HtsC06Row())
                For i As Integer = 0 To drs.Length - 1
                    drNew = dds.M_HtsC06.NewRow
                    drNew.ItemArray = drs(i).ItemArray
                    dds.M_HtsC06.Rows.Add(drNew)
                Next i
                Dim drs2() As Data2025.HtsC06Sono2Data.M_HtsC06Sono2Row = CType(C06Sono2Data.M_HtsC06Sono2.Select(strTodofukenWhere.Substring(4)), Data2025.HtsC06Sono2Data.M_HtsC06Sono2Row())
                For i As Integer = 0 To drs2.Length - 1
                    drNew2 = dds2.M_HtsC06Sono2.NewRow
                    drNew2.ItemArray = drs2(i).ItemArray
                    dds2.M_HtsC06Sono2.Rows.Add(drNew2)
                Next i
                ds.Merge(dds)
                ds.Merge(dds2)
                ds.Merge(CmmKomonsakiInfoData)
                ds.Merge(HtsJigyoshoInfoData)
                ds.Merge(HtsB010CommonData)
                ds.Merge(HtsBasicInfoData)
                ds.Merge(chihoPrintSetData.HtsChihoBasicInfoData)
            End If
            '帳票出力
            Dim printDataList As New Framework.Report.Engine.PrintShijiDataInfo
            ' The third argument is passed as Nothing.
            printDataList.Add(m_HtsNofuDofukenEdit, ds, Nothing)
            ' Hands the prepared list to the base print form, which prints it using the report
            ' list and copy counts set up in Load.
            ReportStartCallingAuto(printDataList)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12押下時の処理：終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsNofushoDofukenKakuteiOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            ' Closing raises FormClosing, so the print settings are saved there as well.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12押下時の処理：全終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsNofushoDofukenKakuteiOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            ' Closes all forms through the controller; each form's own closing handlers still run,
            ' including the settings save above.
            Framework.UI.FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#End Region

#Region "    関数    "


    ''' <summary>
    ''' 帳票一覧をセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetReportList()
        ' Only the HtsNofuDofuken report is listed in the report sheet.
        GetReportList(New String() {"HtsNofuDofuken"})
    End Sub

    ''' <summary>
    ''' 表上の項目の表示非表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCaptionBusu()
        '変更された場合は、ファンクションキーの外で設定して
        '取れる様にする
        Etc1Visible = True
        ' Only the Etc1 column is shown, titled as the copy count; the submission, Jumen, Etc2 and
        ' both Hikae columns are hidden.
        Etc1Caption = "部数"
        TeishutsuVisible = False
        JumenVisible = False
        Etc2Visible = False
        HikaeVisible = False
        JimushoHikaeVisible = False
    End Sub

#Region "    ＤＢ⇔フォーム    "

    ''' <summary>
    ''' 表示項目をセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' The flag is cleared at the end; if SetDataChihoPrintSet throws, it stays True and every
        ' later GetData returns without doing anything.
        isSettingData = True
        SetDataChihoPrintSet()
        isSettingData = False
    End Sub

    ''' <summary>
    ''' 帳票印刷設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataChihoPrintSet()
        ' No stored row means nothing to display, so the buttons keep their defaults.
        If (0 = chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count) Then
            Exit Sub
        End If
        With chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Item(0)
            ' "0" selects A4 and "1" selects A4Mishin; any other value falls back to A4.
            If (.NofuFormKbn = "0") Then
                optA4.Checked = True
                optA4Mishin.Checked = False
            Else
                If (.NofuFormKbn = "1") Then
                    optA4.Checked = False
                    optA4Mishin.Checked = True
                Else
                    optA4.Checked = True
                    optA4Mishin.Checked = False
                End If
            End If
            ' Codes "0" to "3" map in order to HonshaNozeichi, HonshaJigyosho, Shisha and
            ' ShishaHonsha; each branch clears the other three so exactly one is on.
            If (.NofuAddressKbn = "0") Then
                optHonshaNozeichi.Checked = True
                optHonshaJigyosho.Checked = False
                optShisha.Checked = False
                optShishaHonsha.Checked = False
            Else
                If (.NofuAddressKbn = "1") Then
                    optHonshaNozeichi.Checked = False
                    optHonshaJigyosho.Checked = True
                    optShisha.Checked = False
                    optShishaHonsha.Checked = False
                Else

                    If (.NofuAddressKbn = "2") Then
                        optHonshaNozeichi.Checked = False
                        optHonshaJigyosho.Checked = False
                        optShisha.Checked = True
                        optShishaHonsha.Checked = False
                    Else
                        If (.NofuAddressKbn = "3") Then
                            optHonshaNozeichi.Checked = False
                            optHonshaJigyosho.Checked = False
                            optShisha.Checked = False
                            optShishaHonsha.Checked = True
                        Else
                            ' Unknown address codes fall back to the same state as "0".
                            optHonshaNozeichi.Checked = True
                            optHonshaJigyosho.Checked = False
                            optShisha.Checked = False
                            optShishaHonsha.Checked = False
                        End If
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' フォームで、変更したDataをDBに反映したいとき
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' Skips the write while SetData is still filling the controls.
        If (isSettingData) Then
            Exit Sub
        End If
        GetDataChihoPrintSet()
    End Sub

    ''' <summary>
    ''' 帳票印刷設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataChihoPrintSet()
        Dim row As Data2025.HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
        ' With no stored row, a new row is built with the office and client IDs from UserContext
        ' and is added only after its fields are set.
        If (chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count = 0) Then
            row = chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            row.JimushoID = Me.UserContext.JimushoID
            row.NaibuID = Me.UserContext.Komonsaki.NaibuID
        Else
            ' Otherwise the first row is edited in place.
            row = chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Item(0)
        End If
        With row
            ' If neither form button is checked, NofuFormKbn keeps its old value; in a new row it
            ' stays unset.
            If optA4.Checked = True Then
                .NofuFormKbn = "0"
            ElseIf optA4Mishin.Checked = True Then
                .NofuFormKbn = "1"
            End If
            ' Same rule for the address code: it changes only when one of the four buttons is
            ' checked, using the same "0"-"3" mapping as SetDataChihoPrintSet.
            If optHonshaNozeichi.Checked = True Then
                .NofuAddressKbn = "0"
            Else
                If optHonshaJigyosho.Checked = True Then
                    .NofuAddressKbn = "1"
                Else
                    If optShisha.Checked = True Then
                        .NofuAddressKbn = "2"
                    Else
                        If optShishaHonsha.Checked = True Then
                            .NofuAddressKbn = "3"
                        End If
                    End If
                End If
            End If
        End With
        ' Still zero only for the new-row case, so an existing row is never added a second time.
        If (chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count = 0) Then
            chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(row)
        End If
    End Sub
#End Region

    ''' <summary>
    '''　ファンクションボタン設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()
        '**********************
        'F1:ヘルプ表示
        uclFunction.F1Enabled = True
        uclFunction.F1KeyText = "ヘルプ"
        '**********************
        'F2:部数加算（フォーカスのある帳票の部数を加算します。）
        uclFunction.F2Enabled = True
        uclFunction.F2KeyText = "部数加算"
        '**********************
        'F3:部数クリア（すべての帳票の部数をゼロにします。）
        uclFunction.F3Enabled = True
        uclFunction.F3KeyText = "部数ｸﾘｱ"
        '**********************
        'F4:一括部数入力
        uclFunction.F4Enabled = False
        ' Disabled keys also get an empty caption, so the button shows no text.
        uclFunction.F4KeyText = ""
        '**********************
        'F5: プリンター直接指定
        uclFunction.F5Enabled = True
        uclFunction.F5KeyText = "プリンタ"
        '**********************
        'F6:選択
        uclFunction.F6Enabled = True
        uclFunction.F6KeyText = "都道府県"
        '**********************
        'F7:
        uclFunction.F7Enabled = False
        uclFunction.F7KeyText = ""
        '**********************
        'F8:位置調整
        uclFunction.F8Enabled = True
        uclFunction.F8KeyText = "位置調整"
        '**********************
        'F9:出力開始
        uclFunction.F9Enabled = True
        uclFunction.F9KeyText = "出力開始"
        '**********************
        'F10
        uclFunction.F10Enabled = False
        uclFunction.F10KeyText = ""
        '**********************
        'F11
        uclFunction.F11Enabled = False
        uclFunction.F11KeyText = ""
        '**********************
        'F12:終了(前の画面に戻る)
        uclFunction.F12Enabled = True
        uclFunction.F12KeyText = "終了"
        '**********************
        'SF1:項目ヘルプ
        uclFunction.SF1Enabled = True
        uclFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        '**********************
        'SF2
        uclFunction.SF2Enabled = False
        uclFunction.SF2KeyText = ""
        '**********************
        'SF3
        uclFunction.SF3Enabled = False
        uclFunction.SF3KeyText = ""
        '**********************
        'SF4
        uclFunction.SF4Enabled = False
        uclFunction.SF4KeyText = ""
        '**********************
        'SF5
        uclFunction.SF5Enabled = False
        uclFunction.SF5KeyText = ""
        '**********************
        'SF6
        uclFunction.SF6Enabled = False
        uclFunction.SF6KeyText = ""
        '**********************
        'SF7
        uclFunction.SF7Enabled = False
        uclFunction.SF7KeyText = ""
        '**********************
        'SF8
        uclFunction.SF8Enabled = False
        uclFunction.SF8KeyText = ""
        '**********************
        'SF9
        uclFunction.SF9Enabled = False
        uclFunction.SF9KeyText = ""
        '**********************
        'SF10
        uclFunction.SF10Enabled = False
        uclFunction.SF10KeyText = ""
        '**********************
        'SF11
        uclFunction.SF11Enabled = False
        uclFunction.SF11KeyText = ""
        '**********************
        'SF12:全終了
        uclFunction.SF12Enabled = True
        uclFunction.SF12KeyText = "全終了"



        '------------------------------------------------------------------------
        'その他、使用する全フォームで共通の設定
        '------------------------------------------------------------------------
        ReportListSheet.ImeMode = Windows.Forms.ImeMode.Disable


    End Sub
#End Region

End Class
