' Handles the submission-date fields, external automatic printing, recalculation and saving for
' this print-instruction form, with every step working through the shared reportData and
' m_dataShinkokusho. CalcHtsAllNoLimitCheck loads the return input, keeps copies of several tables
' as they were before calculation, and then merges the calculated results and the filtered
' word-processor input into reportData. CheckZeiritsuChange later compares those copies with
' reportData, so it only gives a meaningful result after the calculation has run. SetData and
' SetData2 write m_dataShinkokusho back through the gateway. RefineGroupCodeByReportType narrows
' report group codes to match the selected report-type radio button.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsShinkokushoChihoOutput
    Inherits Jalnorex.Pap05.Framework.Report.Engine.frmFwkPrintShijiBase

    ''' <summary>
    ''' 提出年 Leave処理
    ''' </summary>
    Private Sub txtTeishutsuYear_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtTeishutsuYear.Leave, txtTeishutsuMonth.Leave, txtTeishutsuDay.Leave

        ' When Dateflg is False, month and day values outside their upper limits are reset to 0;
        ' for example, a month of 13 becomes 0 and a day of 32 becomes 0. When Dateflg is True,
        ' only the year is processed and the flag is cleared, so the next Leave range-checks all
        ' three fields again.
        If Dateflg = False Then
            Me.txtTeishutsuYear.CalculateValue = CInt(IIf(Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue) = 0, Nothing, Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue)))
            Me.txtTeishutsuMonth.CalculateValue = CInt(IIf(Convert.ToInt32(Me.txtTeishutsuMonth.CalculateValue) > 12, 0, Convert.ToInt32(Me.txtTeishutsuMonth.CalculateValue)))
            Me.txtTeishutsuDay.CalculateValue = CInt(IIf(Convert.ToInt32(Me.txtTeishutsuDay.CalculateValue) > 31, 0, Convert.ToInt32(Me.txtTeishutsuDay.CalculateValue)))
        Else
            Me.txtTeishutsuYear.CalculateValue = CInt(IIf(Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue) = 0, Nothing, Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue)))
            Dateflg = False
        End If

    End Sub

    ''' <summary>
    ''' 外部クラスから印刷を実行します
    ''' </summary>
    Public Overloads Sub ReportStartCallingAuto(ByVal className As String, ByVal data As System.Data.DataSet)

        ' Forces preview output, rebuilds the group list, hides every known report row and then
        ' shows only className, so the automatic print produces just that one report.
        Me.optPreview.Checked = True
        SetGroupList()

        AllRowHidden()

        Me.RowHidden(className) = False
        ' Turns off both copy outputs for the automatic print.
        Me.JimushoHikaeVisible = False
        Me.HikaeVisible = False

        Dim parameter As PrintShijiDataInfo

        ' Passes only the caller's single class and DataSet to the base print routine.
        parameter = New PrintShijiDataInfo
        parameter.Add(className, data)

        MyBase.ReportStartCallingAuto(parameter)

    End Sub

    ''' <summary>
    ''' Sets the hidden flag on a fixed list of report classes, and on HtsC06x14Edit as well when
    ''' IsC06Umu is True; ReportStartCallingAuto relies on this before it unhides one class.
    ''' </summary>
    Private Sub AllRowHidden()
        Me.RowHidden("HtsC06Edit") = True
        Me.RowHidden("HtsC06x02x03Edit") = True
        Me.RowHidden("HtsC06x04x03Edit") = True
        Me.RowHidden("HtsC06x05Edit") = True
        Me.RowHidden("HtsC06x05x02Edit") = True
        Me.RowHidden("HtsC06x05x02x02Edit") = True
        Me.RowHidden("HtsC06x05x02x03Edit") = True
        Me.RowHidden("HtsC06x05x02x04Edit") = True
        Me.RowHidden("HtsC06x05x03Edit") = True
        Me.RowHidden("HtsC06x05x03x02Edit") = True
        Me.RowHidden("HtsC06x05x04Edit") = True
        Me.RowHidden("HtsC06x05x05Edit") = True
        Me.RowHidden("HtsC06x09Edit") = True
        Me.RowHidden("HtsC10HiSeizoEdit") = True
        Me.RowHidden("HtsC10SeizoEdit") = True
        Me.RowHidden("HtsC20Edit") = True
        Me.RowHidden("HtsC20x02x03Edit") = True
        Me.RowHidden("HtsC22x02Edit") = True
        If IsC06Umu = True Then
            Me.RowHidden("HtsC06x14Edit") = True
        End If
    End Sub

    ''' <summary>
    ''' 破棄処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント引数</param>
    Private Sub frmHtsShinkokushoChihoOutput_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Try

        Catch ex As Exception
            Throw New Pap05Exception("特殊事情画面を開放する時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ヘルプの表示
    ''' </summary>
    Private Sub lblOutputHandan_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOutputHandan.LinkClicked
        Try
            ' Builds the help file name from the help folder and the user's subsystem version, for
            ' example Hts + version + .chm, and opens a fixed topic anchored to the link label.
            ' Any failure is shown as a message and is not rethrown.
            Dim strHelpfilePath As String = PathInfo.GetHelpChmPath(False) & String.Format("Hts{0}.chm", MyBase.UserContext.SubSystemVersion)
            HelpController.Instance.ShowHelp(Me.lblOutputHandan, strHelpfilePath, "HfrmHtsShinkokushoHandanC.htm")
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' 前年データ算出－都道府県集計対象
    ''' </summary>
    Private Sub CalcHtsAllNoLimitCheck()
        Dim _dataSyori As New HtsAllCalcLogicGW
        Dim resultDataSet As New DataSet

        '申告書入力データの取得
        Dim _daoShinkokusho As New HtsShinkokushoInputBusinessLogicGW
        ' Each call reloads the input data, which overwrites any earlier m_dataShinkokusho.
        m_dataShinkokusho = _daoShinkokusho.GetDataKobetsu(Me.UserContext, Me.Name)

        '計算元の値をバックアップしておく
        '[Bug #17967] 事前のチェックで何も判定はせず、単純に計算処理を実行する場合
        m_BackupDataC06 = m_dataShinkokusho.HtsC06Data.Copy
        m_BackupDataC06Sono2 = m_dataShinkokusho.HtsC06Sono2Data.Copy
        m_BackupDataC06x04x03 = m_dataShinkokusho.HtsC06x04x03Data.Copy
        m_BackupDataC20 = m_dataShinkokusho.HtsC20MeisaiData.Copy
        m_BackupDataC20Meisai = m_dataShinkokusho.HtsC20JigyoshoMeisaiData.Copy
        m_DataChihoBasicInfo = m_dataShinkokusho.HtsChihoBasicInfoData.Copy

        '都道府県計算処理
        resultDataSet = _dataSyori.CalcControl(Me.UserContext, _
                                                    HtsCommon.ToDataSetShinkokushoData(m_dataShinkokusho))

        'データの反映(reportData)
        HtsCommon.SetCalcData(resultDataSet, Me.reportData)

        ' ワープロ入力データの取得
        Dim daoWordProcesserInput As New HtsWordProcessorInputBusinessLogicGW()
        Dim wordProcesserInputData As HtsWordProcessorInputResultData = daoWordProcesserInput.GetData(UserContext)

        ' ワープロ入力データの支庁相当する部分の市町村をコード順に並び替えます（やや強引)。
        ' ※市町村コード順に取得しているが、処理としては名称順に並んでしまうので。
        Dim daoHtsJigyoshoInfo As HtsReportResultData.HtsPrintResultData = Me.reportData.HtsPrintResultClass

        '[Bug #18230] 事前のチェックで何も判定はせず、単純に計算処理を実行する場合
        RefineWordProcesserTodofuken(wordProcesserInputData.HtsWC07x03Data.M_HtsWC07x03, daoHtsJigyoshoInfo.HtsJigyoshoInfoResultData.M_HtsJigyoshoInfo)
        ' Both calls narrow the word-processor tables in place against the office info, so only
        ' rows whose codes match an office are merged into reportData next.
        RefineWordProcesserShichoson(wordProcesserInputData.HtsWC20x05Data.M_HtsWC20x05, daoHtsJigyoshoInfo.HtsJigyoshoInfoResultData.M_HtsJigyoshoInfo)
        daoHtsJigyoshoInfo = Nothing

        ' データの反映(reportData)
        HtsCommon.SetCalcData(wordProcesserInputData.ToDataSet(), Me.reportData)

        'データのDispose
        resultDataSet.Dispose()
        resultDataSet = Nothing

        _dataSyori = Nothing
        _daoShinkokusho = Nothing

    End Sub

    ''' <summary>
    ''' Returns the form names whose calculated values differ from the pre-calculation copies,
    ''' joined with "、", or an empty string if nothing differs. The style check reads basic-info row
    ''' 0, so that table must hold a row. The C06x04x03 comparison only counts when special-ward
    ''' offices exist.
    ''' </summary>
    Private Function CheckZeiritsuChange() As String
        Dim retMessage As String = String.Empty
        Dim msgList As New List(Of String)

        ' Decides whether the Sono2 variant or the normal C06 data is compared, based on the style
        ' kind in the first basic-info row.
        If Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).JigyoYoshikiKbn = JigyoYoshikiKbn6goSono2 Then
            If (HtsCommon.HasDifferenceHtsC06Sono2(Me.m_BackupDataC06Sono2, Me.reportData.HtsPrintResultClass.HtsC06Sono2ResultData)) Then
                msgList.Add("第六号様式")
            End If
        Else
            If (HtsCommon.HasDifferenceHtsC06(Me.m_BackupDataC06, Me.reportData.HtsPrintResultClass.HtsC06ResultData)) Then
                msgList.Add("第六号様式")
            End If
        End If
        If (HtsCommon.HasTokubetsukuJigyosho(Me.reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData) AndAlso _
            HtsCommon.HasDifferenceHtsC06x04x03(Me.m_BackupDataC06x04x03, Me.reportData.HtsPrintResultClass.HtsC06x04x03ResultData)) Then
            msgList.Add("第六号様式別表四の三")
        End If

        'C20シートのデータ
        '修正 Start 2015/12/17 : 計算前と比較してC20シートの様々な数値が変わった場合、計算処理を促すアラームを表示
        If HtsCommon.HasDifferenceHtsC20(Me.m_BackupDataC20, Me.m_BackupDataC20Meisai, _
                                         Me.reportData.HtsPrintResultClass.HtsC20MeisaiResultData, _
                                         Me.reportData.HtsPrintResultClass.HtsC20JigyoshoMeisaiResultData) Then
            msgList.Add("第二十号様式")
        End If
        '修正 End 2015/12/17

        If 0 < msgList.Count Then
            retMessage = String.Join("、", msgList.ToArray)
        End If
        Return retMessage

    End Function

    ''' <summary>
    ''' Does nothing when reportData has no basic-info row. Otherwise it copies FukinitsuMessageFlg
    ''' from m_dataShinkokusho into reportData and saves m_dataShinkokusho, which must itself hold a
    ''' basic-info row.
    ''' </summary>
    Private Sub SetData()
        If (0 < Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count) Then
            Dim _daoShinkokusho As New HtsShinkokushoChihoOutputBusinessLogicGW()
            Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).FukinitsuMessageFlg = Me.m_dataShinkokusho.HtsBasicInfoData.M_HtsBasicInfo(0).FukinitsuMessageFlg
            _daoShinkokusho.SetData(Me.UserContext, Me.m_dataShinkokusho)
        End If
    End Sub

    ''' <summary>
    ''' Saves only when both basic-info tables in reportData have rows, replacing
    ''' m_dataShinkokusho's basic and local-basic tables with reportData's before the gateway call.
    ''' </summary>
    Private Sub SetData2()
        If (0 < Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count AndAlso _
            0 < Me.reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo.Count) Then
            Dim _daoShinkokusho As New HtsShinkokushoChihoOutputBusinessLogicGW()
            Me.m_dataShinkokusho.HtsBasicInfoData = Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData
            Me.m_dataShinkokusho.HtsChihoBasicInfoData = Me.reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData

            _daoShinkokusho.SetData(Me.UserContext, Me.m_dataShinkokusho)
        End If
    End Sub

    Private Sub optReportType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' CheckedChanged fires for the button being cleared as well as the one being set, so
            ' only the newly checked button continues.
            If DirectCast(sender, JalnorexRadioButton).Checked = False Then
                Return
            End If

            '再集計中は行わない
            If ZenHyojiflg = True Then
                ' While ZenHyojiflg is set, the list is refreshed by clicking the previous-return
                ' display button rather than by calling SetGroupList directly.
                Me.btnZenShinkokuHyoji.PerformClick()
            Else
                SetGroupList()

            End If
            '事業所が1つも無い場合は項目設定は使用しない為
            If (0 = Me.reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData.M_HtsJigyoshoInfo.Count OrElse Me.optReportTypeWordProcessorInput.Checked) Then

                ' F7 item settings are disabled when there are no office rows or when
                ' word-processor input is the selected type.
                Me.uclFunction.F7KeyText = String.Empty
                Me.uclFunction.F7Enabled = False
            Else
                Me.uclFunction.F7KeyText = "項目設定"
                Me.uclFunction.F7Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' True when at least one word-processor output row has the given report class name and an
    ''' OutputKbn of "1".
    ''' </summary>
    Private Function CheckWordProcesserOutput(reportClassName As String) As Boolean
        Return (From row In Me.reportData.HtsPrintResultClass.HtsWordProcessorOutputInfoResultData.M_HtsWordProcessorOutputInfo
                          Where reportClassName.Equals(row.ReportClassName) AndAlso "1".Equals(row.OutputKbn)).Any
    End Function

    Private Function RefineGroupCodeByReportType(ByVal groupCodeArray As ArrayList) As ArrayList
        Dim reportNameList As ArrayList = Nothing

        ' Nothing or the All option returns the same list instance. The Shinkokusho option keeps
        ' codes without PrefixWordProcessorReport, the word-processor option keeps only prefixed
        ' codes, and if neither option is checked the result is an empty list.
        If groupCodeArray Is Nothing OrElse Me.optReportTypeAll.Checked Then
            reportNameList = groupCodeArray
        Else
            reportNameList = New ArrayList
            If Me.optReportTypeShinkokushoInput.Checked Then
                Call (From s As String In groupCodeArray Where s.StartsWith(PrefixWordProcessorReport) = False).ToList.ForEach(Sub(s) reportNameList.Add(s))
            ElseIf Me.optReportTypeWordProcessorInput.Checked Then
                Call (From s As String In groupCodeArray Where s.StartsWith(PrefixWordProcessorReport) = True).ToList.ForEach(Sub(s) reportNameList.Add(s))
            End If
        End If

        ' An empty result gets a single empty-string entry. For example, when only prefixed codes
        ' exist and Shinkokusho input is selected, the result is {""}. With All selected, this
        ' also adds the entry to the caller's own list.
        If reportNameList IsNot Nothing AndAlso reportNameList.Count = 0 Then
            reportNameList.Add(String.Empty)
        End If

        Return reportNameList
    End Function

    ''' <summary>
    ''' ワープロ入力データの支庁相当する部分の事業所（都道府県）をコード順に並び替えます（やや強引)。
    ''' </summary>
    Private Sub RefineWordProcesserTodofuken(ByVal dt As DataTable, ByVal jigyoshoInfo As DataTable)
        Dim copyTable As DataTable = dt.Clone()

        ' 事業所情報に含まれている都道府県の行群を取得し（事業所名称）、
        ' それらの行をコピー元から先頭に移します。
        dt.AsEnumerable().Where(Function(r As DataRow) jigyoshoInfo.AsEnumerable().Any(Function(r2 As DataRow) NullReplace.NStr(r("TodofukenCode")).Equals(NullReplace.NStr(r2("ShichosonCode")).Substring(0, 2)))).ToList().ForEach(Sub(r As DataRow) copyTable.ImportRow(r))

        ' Clears and then merges so the caller's table object is changed in place rather than
        ' replaced.
        dt.Clear()
        dt.Merge(copyTable)
    End Sub

    ''' <summary>
    ''' ワープロ入力データの支庁相当する部分の事業所（市町村）をコード順に並び替えます（やや強引)。
    ''' </summary>
    Private Sub RefineWordProcesserShichoson(ByVal dt As DataTable, ByVal jigyoshoInfo As DataTable)
        ' Works like the prefecture version, but a row is kept only when its full ShikuchosonCode
        ' equals an office ShichosonCode, for example 13101 against 13101. Non-matching rows are
        ' removed from the caller's table.
        Dim copyTable As DataTable = dt.Clone()

        ' 事業所情報に含まれている市区町村の行群を取得し（事業所名称）、
        ' それらの行をコピー元から先頭に移します。
        dt.AsEnumerable().Where(Function(r As DataRow) jigyoshoInfo.AsEnumerable().Any(Function(r2 As DataRow) NullReplace.NStr(r("ShikuchosonCode")).Equals(NullReplace.NStr(r2("ShichosonCode"))))).ToList().ForEach(Sub(r As DataRow) copyTable.ImportRow(r))

        dt.Clear()
        dt.Merge(copyTable)
    End Sub
End Class
