' Drives the print-instruction screen for the local tax return forms. Load first takes an
' exclusion lock, then sets up the function keys, shows a tax-rate change notice if one applies,
' fills the screen and builds the report group list. F6 opens a print-settings dialog and rebuilds
' the list. F9 checks the submission date, edits the print data through the business-logic gateway
' and queues every sheet row with a nonzero type or copy count. The previous-year button builds
' the list of group codes from flags in reportData and sets ZenHyojiflg, which F6 later reads.
' Closing releases the lock taken at load unless that lock was never obtained.
Imports System.ComponentModel
Imports Infragistics.Win.Misc
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsShinkokushoChihoOutput
    Inherits Jalnorex.Pap05.Framework.Report.Engine.frmFwkPrintShijiBase

#Region "●メンバー変数"

#End Region

#Region " フォームイベント "

    ''' <summary>
    ''' 画面ロード時処理
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The exclusion check runs before any other setup, so a screen already in use by another
        ' user gets no further initialisation. IsExclusionError tells the Closing handler to skip
        ' its save and its lock release, because this form never held the lock.
        Try
            '排他処理
            If Not (HtsCommon.ExclusionRegist(UserContext, Me.exParam)) Then
                'すでに他のユーザが使用中の場合
                IsExclusionError = True
                '画面を閉じる
                Me.CloseMe()
                ' Returning straight after CloseMe keeps the rest of the load logic from running
                ' on a form that is already closing.
                Return
            End If

            '初期設定(フォーカス)
            lblOutputHandan.TabStop = False

            ' InitFunctionButton enables F7. The check on 事業所 info further down runs after it, so
            ' it can still clear and disable that key.
            InitFunctionButton()

            CalcHtsAllNoLimitCheck()

            '税率変更メッセージを表示
            Dim BeppyoName As String = CheckZeiritsuChange()
            ' The notice only appears when CheckZeiritsuChange returns a non-empty name. That name
            ' is substituted for the "BeppyoName" placeholder of message Hts_Inf_ZeiritsuChange.
            If Not String.IsNullOrEmpty(BeppyoName) Then
                ' The upper bound of the array is 0, so it holds exactly one parameter.
                Dim messageParam As MessageParameter() = New MessageParameter(0) {}

                messageParam(0) = New MessageParameter
                messageParam(0).Parameter = "BeppyoName"
                messageParam(0).ChangeString = BeppyoName
                UIUtil.ShowMessage(UserContext, "Hts_Inf_ZeiritsuChange", messageParam)
            End If

            HtsCommon.CheckFukinitsukazei(UserContext, Me.m_dataShinkokusho)

            SetData()

            'グループリストのセット
            SetGroupList()

            'PanelSizeChange
            JalnorexPanel2.Size = New System.Drawing.Size(524, 500)
            ' Anchoring the message label to the bottom-left keeps it at the lower edge of the
            ' panel after the panel is resized just above.
            Me.lblMsgChihoShuturyoku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            ' The ChangeReportName indexer shows report key "HtsC06Edit" under the display name
            ' 第六号様式.
            Me.ChangeReportName("HtsC06Edit") = "第六号様式"

            ' The submission date defaults to today. The era control receives the full date, and
            ' the year box receives the Japanese-era year that DateUtil computes from it.
            Dim NowDate As Date = DateTime.Now
            Me.txtTeishutsuGengo.Value = NowDate
            Me.txtTeishutsuYear.Value = New DateUtil().ToJapaneseEra(NowDate).Year

            ' With no 事業所 info rows, F7 (項目設定) loses its caption and is disabled. This overrides
            ' the enabled state set in InitFunctionButton.
            If reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData.M_HtsJigyoshoInfo.Count = 0 Then
                uclFunction.F7KeyText = String.Empty
                uclFunction.F7Enabled = False
            End If

            '帳票種類のラジオボタン checked変更を設定
            AddHandler Me.optReportTypeAll.CheckedChanged, AddressOf optReportType_CheckedChanged
            AddHandler Me.optReportTypeShinkokushoInput.CheckedChanged, AddressOf optReportType_CheckedChanged
            AddHandler Me.optReportTypeWordProcessorInput.CheckedChanged, AddressOf optReportType_CheckedChanged
        Catch ex As Exception
            ' The full exception goes to the log, while the user sees only a generic message. The
            ' form stays open in whatever state it had reached.
            Logger.Instance.WriteLine(LogLevel.Error, HtsCommon.GetErrorMessage(ex.Message, ex))
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキー制御
    ''' </summary>
    Private Sub InitFunctionButton()
        '1ヘルプ、2部数加算、3部数クリア、4--、5プリンタ、6出力様式　7項目設定　8位置調整　9出力開始　10部数保存　 11 --　 12 終了
        'Shift+1項目ヘルプ、 Shift+12全終了
        'F1～F12 ファンクションキーの制御

        With uclFunction
            ' Keys are set in F1 to F12 order, then Shift+F1 to Shift+F12. A disabled key is also
            ' given an empty caption so that no label shows.
            .F1Enabled = True
            .F1KeyText = "ヘルプ"

            .F2Enabled = True
            .F2KeyText = "部数加算"

            .F3Enabled = True
            .F3KeyText = "部数ｸﾘｱ"

            .F4Enabled = False
            .F4KeyText = ""

            .F5Enabled = True
            .F5KeyText = "プリンタ"

            .F6Enabled = True
            .F6KeyText = "出力様式"

            .F7Enabled = True
            .F7KeyText = "項目設定"

            .F8Enabled = True
            .F8KeyText = "位置調整"

            .F9Enabled = True
            .F9KeyText = "出力開始"

            .F10Enabled = True
            .F10KeyText = "部数保存"

            .F11Enabled = False
            .F11KeyText = ""

            .F12Enabled = True
            .F12KeyText = "終了"

            .SF1Enabled = True
            .SF1KeyText = "項目ﾍﾙﾌﾟ"

            .SF2Enabled = False
            .SF2KeyText = ""

            .SF3Enabled = False
            .SF3KeyText = ""

            .SF4Enabled = False
            .SF4KeyText = ""

            .SF5Enabled = False
            .SF5KeyText = ""

            .SF6Enabled = False
            .SF6KeyText = ""

            .SF7Enabled = False
            .SF7KeyText = ""

            .SF8Enabled = False
            .SF8KeyText = ""

            .SF9Enabled = False
            .SF9KeyText = ""

            .SF10Enabled = False
            .SF10KeyText = ""

            .SF11Enabled = False
            .SF11KeyText = ""

            .SF12Enabled = True
            .SF12KeyText = "全終了"
        End With

        ' The single-page and multi-page options are only switched on when print output is
        ' selected. Otherwise they keep the state they already had.
        If optPrintOut.Checked = True Then
            optSinglePage.Enabled = True
            optMultiPage.Enabled = True
        End If
    End Sub

    '========================================
    ' ファンクションキー
    '========================================
#Region "○ファンクションキー"

    ''' <summary>
    ''' F6ボタン押下時の処理
    ''' </summary>
    Private Sub frmHtsShinkokushoChihoOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' The dialog edits a holder that carries the local and the basic info sets. After
            ' ShowDialog returns, both sets are copied back into reportData, so later F9 output
            ' and list rebuilds use the edited values.
            Dim frmShijiSet As New frmHtsChihoPrintSet()
            Dim rd As New HtsReportDataHolder

            'F6画面設定に必要なデータをセット
            rd.HtsChihoBasicInfoData = Me.reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData
            rd.HtsBasicInfoData = Me.reportData.HtsPrintResultClass.HtsBasicInfoResultData
            FormController.Instance.ShowDialog(frmShijiSet, Me, rd)
            '設定内容を反映する
            reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData = rd.HtsChihoBasicInfoData
            reportData.HtsPrintResultClass.HtsBasicInfoResultData = rd.HtsBasicInfoData

            ' If the previous-year list is showing (ZenHyojiflg was set by btnZenShinkokuHyoji),
            ' re-clicking that button rebuilds the list from the updated flags. Otherwise the
            ' normal group list is rebuilt.
            If ZenHyojiflg = True Then
                btnZenShinkokuHyoji.PerformClick()
            Else
                'コントロールの再表示
                SetGroupList()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9ボタン押下時の処理
    ''' </summary>
    Private Sub frmHtsShinkokushoChihoOutput_F9KeyDown() Handles Me.F9KeyDown
        ' The message and its gateway are created outside the Try so that both date-validation
        ' branches below can use them.
        Dim message As New MessageInfoData
        Dim getMessageInfo As New ServiceGateway.FwkMessageInfoLogicGW()
        Try
            Dim du As New DateUtil
            Dim HtsReportDataHolder As New HtsReportDataHolderData
            ' Earlier error marks are cleared first, so only the fields that fail this run are
            ' highlighted.
            txtTeishutsuGengo.ClearError()
            txtTeishutsuYear.ClearError()
            txtTeishutsuMonth.ClearError()
            txtTeishutsuDay.ClearError()


            Dim ed_Genjio As Integer
            Dim ed_Year As Integer
            Dim ed_Month As Integer
            Dim ed_Day As Integer
            Dim rs_Day As Date

            ' A full conversion is only attempted when era, year, month and day are all positive.
            ' A FormatException from ToChristianEra marks all four fields, shows ID_ERR_DATE and
            ' stops the print.
            If txtTeishutsuGengo.EraNumber > 0 AndAlso txtTeishutsuYear.CalculateValue > 0 AndAlso _
               txtTeishutsuMonth.CalculateValue > 0 AndAlso txtTeishutsuDay.CalculateValue > 0 Then
                Try
                    ed_Genjio = txtTeishutsuGengo.EraNumber
                    ed_Year = txtTeishutsuYear.CalculateValue
                    ed_Month = txtTeishutsuMonth.CalculateValue
                    ed_Day = txtTeishutsuDay.CalculateValue

                    rs_Day = du.ToChristianEra(ed_Genjio, ed_Year, ed_Month, ed_Day)
                Catch exI As InvalidCastException
                Catch ex As FormatException
                    txtTeishutsuGengo.SetError()
                    txtTeishutsuYear.SetError()
                    txtTeishutsuMonth.SetError()
                    txtTeishutsuDay.SetError()
                    '異常な日付が入力された場合

                    'メッセージを取得し表示
                    message = getMessageInfo.GetMessageInfo(Me.UserContext, "ID_ERR_DATE", "", "", "", "", "", "")
                    UIUtil.ShowErrorMessage(message.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    txtTeishutsuYear.Focus()
                    Return
                End Try

            ElseIf txtTeishutsuMonth.CalculateValue > 12 OrElse txtTeishutsuDay.CalculateValue > 31 Then
                If txtTeishutsuMonth.CalculateValue > 12 Then
                    txtTeishutsuMonth.SetError()
                ElseIf txtTeishutsuDay.CalculateValue > 31 Then
                    txtTeishutsuDay.SetError()
                End If

                'メッセージを取得し表示
                message = getMessageInfo.GetMessageInfo(Me.UserContext, "ID_ERR_DATE", "", "", "", "", "", "")
                UIUtil.ShowErrorMessage(message.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                ' Dateflg is set only on this out-of-range path, not on the FormatException path
                ' above.
                Dateflg = True
                txtTeishutsuYear.Focus()
                Return
            End If

            ' The holder carries the submission date and PrintKbn to every report. PrintKbn is
            ' only set to True when optKomokuPrint1 is checked.
            With HtsReportDataHolder
                .TeishutsuEra = txtTeishutsuGengo.Era
                .TeishutsuYear = txtTeishutsuYear.CalculateValue
                .TeishutsuMonth = txtTeishutsuMonth.CalculateValue
                .TeishutsuDay = txtTeishutsuDay.CalculateValue

                If optKomokuPrint1.Checked = True Then
                    .PrintKbn = True
                End If
            End With

            'Print用データの作成
            Dim HtsShinkokushoChihoOutputBusinessLogicGW As HtsShinkokushoChihoOutputBusinessLogicGW
            HtsShinkokushoChihoOutputBusinessLogicGW = New HtsShinkokushoChihoOutputBusinessLogicGW

            ' EditData is handed the form's current print result data, not the freshly constructed
            ' instance.
            Dim htsPrintResultData As New HtsReportResultData.HtsPrintResultData
            htsPrintResultData = Me.reportData.HtsPrintResultClass

            Dim result As HtsReportResultData
            ' The edited dataset returned here is shared by every report added in the loop below.
            result = HtsShinkokushoChihoOutputBusinessLogicGW.EditData(UserContext, htsPrintResultData)

            '印刷指示データの作成
            Dim printShijiDataInfo As New PrintShijiDataInfo
            ' Each sheet row is read as follows: column 0 is the report id, column 4 the report
            ' type, and columns 6 to 9 the copy counts. A row is queued when any of those five
            ' values is above 0. For example, type 0 with counts 0,2,0,0 is queued, while a row of
            ' all zeros is skipped.
            For i As Integer = 0 To ReportListSheet.MaxRows - 1
                Dim ReportId As String = CStr(Me.ReportListSheet(0, i).Value)
                Dim reportType As Integer = NullReplace.NInt(Me.ReportListSheet(4, i).Value)
                Dim printCntType1 As Integer = NullReplace.NInt(Me.ReportListSheet(6, i).Value)
                Dim printCntType2 As Integer = NullReplace.NInt(Me.ReportListSheet(7, i).Value)
                Dim printCntType3 As Integer = NullReplace.NInt(Me.ReportListSheet(8, i).Value)
                Dim printCntType4 As Integer = NullReplace.NInt(Me.ReportListSheet(9, i).Value)

                If reportType > 0 Or _
                   printCntType1 > 0 Or _
                   printCntType2 > 0 Or _
                   printCntType3 > 0 Or _
                   printCntType4 > 0 Then
                    printShijiDataInfo.Add(ReportId, result.HtsPrintEditClass.HtsPrintEditDataSet, HtsReportDataHolder)
                End If
            Next

            ' The base class starts output for everything collected in printShijiDataInfo.
            MyBase.ReportStartCallingAuto(printShijiDataInfo)

            ' The edited result is disposed once output has been started from it.
            result.HtsPrintResultClass.Dispose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10ボタン押下時の処理
    ''' </summary>
    Private Sub frmHtsShinkokushoChihoOutput_F10KeyDown() Handles Me.F10KeyDown
        Try
            ' Saves the copy counts. Any exception is reduced to a generic message.
            BusuSave()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12ボタン押下時の処理
    ''' </summary>
    Private Sub frmHtsShinkokushoChihoOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ShiftF12ボタン押下時の処理
    ''' </summary>
    Private Sub frmHtsShinkokushoChihoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        ' The flag is set before AllClose, so that the Closing handler raised for this form can
        ' tell that the close is part of an all-close.
        IsAllCloseFlag = True
        FormController.Instance.AllClose()
    End Sub

    ''' <summary>
    ''' 画面を閉じる時イベント
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">キャンセルイベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoOutput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        '排他処理されていない場合
        If IsExclusionError = True Then
            ' A form that failed the exclusion check never took the lock. It therefore skips both
            ' the close-time save and the release.
            Return
        End If
        ' Because the release is in Finally, the lock is released whether SetData2 succeeds,
        ' throws, or the all-close path returns early.
        Try
            '直接、×で閉じた場合の後処理を行う
            SetData2()

            If IsAllCloseFlag = True Then
                Return
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            '排他解除
            HtsCommon.ExclusionRelease(Me.UserContext, exParam.ExclusionParameter)
        End Try
    End Sub
#End Region


#End Region


#Region "●ボタン"

    ''' <summary>
    ''' 前年度の申告書を表示する
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub btnZenShinkokuHyoji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZenShinkokuHyoji.Click


        ' These defaults stand when the basic info table has no rows. The flags stay False, so
        ' every optional form that depends on them is left out.
        Dim strHojinKbn As String = ""
        Dim Gyoshukbn As Boolean = False
        Dim FutsuHojinIppanShadanKbn As Boolean = False
        Dim JigyoYoshikiKbn As String = String.Empty
        Dim DenkiKyokyuGyoKbn As Boolean = False
        Dim GaikeiKazeiKbn As Boolean = False
        Dim GaikeiKazeiSeisanIgaiKbn As Boolean = False
        '法人区分
        If reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count <> 0 Then
            ' Every value is taken from the first basic info row only.
            strHojinKbn = NullReplace.NStr(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).HojinKbn)
            Gyoshukbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).Gyoshukbn
            FutsuHojinIppanShadanKbn = NullReplace.NBool(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn)
            JigyoYoshikiKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).JigyoYoshikiKbn
            DenkiKyokyuGyoKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn
            GaikeiKazeiKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).GaikeiKazeiKbn
            GaikeiKazeiSeisanIgaiKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).GaikeiKazeiSeisanIgaiKbn
        End If

        '適用事業分割基準区分
        Dim ekbn As String = ""
        If reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count <> 0 Then
            ekbn = NullReplace.NStr(reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).TekiyoJigyoBunkatsuKijunKbn)
        End If

        ' shihonkin stays 0 when there are no client info rows.
        Dim shihonkin As Decimal
        If reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo.Count <> 0 Then
            shihonkin = NullReplace.NDec(reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData.M_CmmKomonsakiInfo(0).Shihonkin)
        End If


        Dim TodofukenBunkatukbn As String = ""
        Dim ChihoForeignZeiChohyoKbn As Boolean = False

        '都道府県配分区分、ChihoForeignZeiChohyoKbn
        If reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo.Count <> 0 Then
            TodofukenBunkatukbn = NullReplace.NStr(reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn)
            ChihoForeignZeiChohyoKbn = reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo(0).ChihoForeignZeiChohyoKbn
        End If

        Dim ShishoKbn As String = ""

        '本所支所区分
        If reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo.Count <> 0 Then
            ShishoKbn = NullReplace.NStr(reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData.M_HtsChihoBasicInfo(0).ShichosonBunkatukbn)
        End If

        Dim SeisanHojinKbn As String
        '生産方式特例法人法人区分
        If reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo.Count <> 0 Then
            SeisanHojinKbn = reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).SeisanHojinKbn
        End If

        Dim KaisanShihonkin As Decimal
        '解散事業年度資本金額
        If reportData.HtsPrintResultClass.HtsB010CommonResultData.M_HtsB010Common.Count <> 0 Then
            KaisanShihonkin = reportData.HtsPrintResultClass.HtsB010CommonResultData.M_HtsB010Common(0).KaisanShihonkin
        End If

        ' HyoujiFlg becomes True if any row of the form table matching the style has
        ' ChohyoSakuseiKbn set: the C06 table for style 6, and the C06Sono2 table otherwise. It
        ' decides whether 付表十一の二 (HtsChihoC06x14) is listed.
        Dim HyoujiFlg As Boolean = False
        If JigyoYoshikiKbn = JigyoYoshikiKbn6go Then

            For Each dr As HtsC06Data.M_HtsC06Row In reportData.HtsPrintResultClass.HtsC06ResultData.M_HtsC06
                '作成区分
                If dr.ChohyoSakuseiKbn = True Then
                    HyoujiFlg = True
                    Exit For
                End If
            Next
        Else
            For Each dr As HtsC06Sono2Data.M_HtsC06Sono2Row In reportData.HtsPrintResultClass.HtsC06Sono2ResultData.M_HtsC06Sono2
                '作成区分
                If dr.ChohyoSakuseiKbn = True Then
                    HyoujiFlg = True
                    Exit For
                End If
            Next

        End If

        '特定株式超過率TokuteiKabuChoboRate
        Dim TokuteiKabuChoboRate As Decimal
        ' With no rows the rate stays 0, so 次葉(四) is never listed. A rate of exactly 50 is also
        ' excluded, while 50.01 qualifies.
        If reportData.HtsPrintResultClass.HtsC06x05x02x04ResultData.M_HtsC06x05x02x04.Count <> 0 Then
            TokuteiKabuChoboRate = NullReplace.NDec(reportData.HtsPrintResultClass.HtsC06x05x02x04ResultData.M_HtsC06x05x02x04(0).TokuteiKabuChoboRate)
        End If


        Dim SeireiDofukenTekiyoUmu As Boolean = False
        Dim SeireiShichosonTekiyoUmu As Boolean = False

        '政令指定都市所在地特例控除の適用有無ヘッダー
        Dim HeaderHtsC07x02ResultData As HtsC07x02Data = reportData.HtsPrintResultClass.HtsC07x02ResultData
        ' Both flags come from the first header row of the 第七号 付表二の二 data. They gate 次葉(二) of 第七号
        ' and of 第二十号 further down.
        If HeaderHtsC07x02ResultData.M_HtsC07x02.Count <> 0 Then
            SeireiDofukenTekiyoUmu = HeaderHtsC07x02ResultData.M_HtsC07x02(0).SeireiDofukenTekiyoUmu
            SeireiShichosonTekiyoUmu = HeaderHtsC07x02ResultData.M_HtsC07x02(0).SeireiShichosonTekiyoUmu
        End If
        HeaderHtsC07x02ResultData = Nothing

        ' strList collects report group codes in the order they are added below.
        Dim strList As New ArrayList

        '第六号様式
        If JigyoYoshikiKbn = JigyoYoshikiKbn6go Then
            ' Fiscal years starting on or after 2025/04/01 use the current layout, and earlier
            ' ones use the _Old layout. For example, a FromJigyoNendo of 2025/03/31 selects
            ' HtsChihoC06_Old.
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                strList.Add("HtsChihoC06")
            Else
                strList.Add("HtsChihoC06_Old")
            End If
        Else
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                strList.Add("HtsChihoC06Sono2")
            Else
                strList.Add("HtsChihoC06Sono2_Old")
            End If
        End If

        '第六号様式付表一
        strList.Add("HtsChihoC06x02x05")
        '第六号様式付表二
        strList.Add("HtsChihoC06x04x03")
        '第六号様式付表四
        strList.Add("HtsChihoC06x05")
        ' The external-standard taxation flag adds 付表四 次葉 and 次葉(二). 次葉(四) below additionally
        ' needs the specific-share rate to exceed 50.
        If GaikeiKazeiKbn = True Then
            '第六号様式付表四次葉
            strList.Add("HtsChihoC06x05x02")
            '第六号様式付表四次葉(二)
            strList.Add("HtsChihoC06x05x02x02")
        End If
        If GaikeiKazeiSeisanIgaiKbn = True Then
            '第六号様式付表四次葉(三)
            strList.Add("HtsChihoC06x05x02x03")
        End If
        If GaikeiKazeiKbn = True AndAlso TokuteiKabuChoboRate > 50 Then
            '第六号様式付表四次葉(四)
            strList.Add("HtsChihoC06x05x02x04")
        End If
        If GaikeiKazeiKbn = True Then
            '第六号様式付表四次葉（五）様式名称
            strList.Add("HtsChihoC06x05x03")
            '第六号様式付表四次葉（五）二
            strList.Add("HtsChihoC06x05x03x02")
            '第六号様式付表四次葉（六）
            strList.Add("HtsChihoC06x05x04")
            '第六号様式付表四次葉（七）
            strList.Add("HtsChihoC06x05x05")
        End If
        If GaikeiKazeiKbn = True Then
            '第六号様式付表四次葉（八）の(三)
            strList.Add("HtsChihoC06x05x06x03")
        End If


        '第六号様式付表六
        If JigyoYoshikiKbn = JigyoYoshikiKbn6goSono2 Then
            ' 付表六 is only listed for the その二 style.
            strList.Add("HtsChihoC06x06")
        End If

        '第六号様式付表九
        strList.Add("HtsChihoC06x09")
        '第六号様式付表十一
        strList.Add("HtsChihoC06x11")
        If HyoujiFlg = True Then
            '第六号様式付表十一の二
            strList.Add("HtsChihoC06x14")
        End If

        '事業所税に関する計算書
        If reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData.M_HtsJigyoshoInfo.Count <> 0 Then

            ' CopyFlg is set on both branches, so inside this block 次葉(二) depends only on there
            ' being detail rows and on SeireiDofukenTekiyoUmu.
            Dim CopyFlg As Boolean = False

            ' The ChihoForeignZeiChohyoKbn flag picks between the two 第七号 付表二の二 layouts. 次葉 is
            ' listed either way.
            If ChihoForeignZeiChohyoKbn = False Then

                '第七号様式、拡張記入標準様式(付表二の二)
                strList.Add("HtsC07x02Sono1")
                CopyFlg = True
            Else

                '第7号様式第２号様式
                strList.Add("HtsC07x02Sono2")
                CopyFlg = True
            End If

            '　第七号様式付表　次葉
            strList.Add("HtsC07x02x01")

            Dim hOutputC07x02x02MeisaiDetailData As HtsC07x02x02MeisaiData = reportData.HtsPrintResultClass.HtsC07x02x02MeisaiResultData
            If hOutputC07x02x02MeisaiDetailData.M_HtsC07x02x02Meisai.Count <> 0 Then
                If SeireiDofukenTekiyoUmu = True AndAlso CopyFlg = True Then
                    '　第七号様式付表　次葉(二)
                    strList.Add("HtsC07x02x02")
                End If
            End If
            hOutputC07x02x02MeisaiDetailData = Nothing
        End If

        If reportData.HtsPrintResultClass.HtsWC07x03ResultData.M_HtsWC07x03.Count > 0 Then
            '第七号様式、拡散記入標準様式(付表三)ワープロ
            If CheckWordProcesserOutput("HtsWC07x03Edit") = True Then
                strList.Add("HtsWChiho07x03")
            End If
        End If

        '第十号様式     
        If TodofukenBunkatukbn.Equals("0") = True Then
        Else
            ' A division code of "0" lists no 第十号 form. Otherwise HtsChihoC10HiSeizo is listed
            ' only when Gyoshukbn is True, the code is "1" or "3", and ekbn is "0". For example,
            ' Gyoshukbn True, code "3" and ekbn "1" selects HtsChihoC10Seizo.
            If Gyoshukbn = True AndAlso (TodofukenBunkatukbn.Equals("1") OrElse TodofukenBunkatukbn.Equals("3")) = True AndAlso ekbn.Equals("0") = True Then
                strList.Add("HtsChihoC10HiSeizo")
            Else
                strList.Add("HtsChihoC10Seizo")
            End If
        End If

        '第二十号様式
        Dim meisaiExs As Boolean = False
        ' meisaiExs records that 第二十号 detail rows exist. The 付表四 group below needs these rows as
        ' well as 事業所 info rows.
        If reportData.HtsPrintResultClass.HtsC20MeisaiResultData.M_HtsC20Meisai.Count <> 0 Then
            '第二十号様式
            strList.Add("HtsChihoC20")
            '第二十号様式付表一の五
            strList.Add("HtsChihoC20x02x05")
            meisaiExs = True
        End If

        If reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData.M_HtsJigyoshoInfo.Count <> 0 Then
            If meisaiExs = True Then
                '第二十号様式（拡張記入標準様式）付表四
                strList.Add("HtsC20x04")
                '第二十号様式（拡張記入標準様式）付表四　次葉
                strList.Add("HtsC20x04x01")
                Dim hOutputC20x04x02MeisaiDetailData As HtsC20x04x02MeisaiData = reportData.HtsPrintResultClass.HtsC20x04x02MeisaiResultData
                If hOutputC20x04x02MeisaiDetailData.M_HtsC20x04x02Meisai.Count <> 0 Then
                    If SeireiShichosonTekiyoUmu = True AndAlso meisaiExs = True Then
                        '第二十号様式（拡張記入標準様式）付表・次葉
                        strList.Add("HtsC20x04x02")
                    End If
                End If
                hOutputC20x04x02MeisaiDetailData = Nothing
            End If
        End If

        If reportData.HtsPrintResultClass.HtsWC20x05ResultData.M_HtsWC20x05.Count > 0 Then
            'ワープロ
            '第二十号様式付表五
            If CheckWordProcesserOutput("HtsWC20x05Edit") = True Then
                strList.Add("HtsWChiho20x05")
            End If
        End If

        '第二十二号様式（単体法人）
        If ShishoKbn = "1" Then
            strList.Add("HtsChihoC22x02")
        End If

        If reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData.M_HtsJigyoshoInfo.Count <> 0 Then
            '医療法人の場合の医療法人所得計算書
            If JigyoYoshikiKbn = JigyoYoshikiKbn6go Then

                ' Style 6 reads only the first C06x05 row.
                If reportData.HtsPrintResultClass.HtsC06x05ResultData.M_HtsC06x05(0).IryoHojinShotokuKeisanSakuseiKbn = True Then
                    strList.Add("HtsIryoHojinShotoku")
                End If

            End If
            ' For その二, the second C06x05 row alone decides when DenkiKyokyuGyoKbn is True, and
            ' either row decides otherwise. The two checks exclude each other, so the form is
            ' added at most once.
            If JigyoYoshikiKbn = JigyoYoshikiKbn6goSono2 Then

                If DenkiKyokyuGyoKbn = True AndAlso reportData.HtsPrintResultClass.HtsC06x05ResultData.M_HtsC06x05(1).IryoHojinShotokuKeisanSakuseiKbn = True Then
                    strList.Add("HtsIryoHojinShotoku")
                End If
                If DenkiKyokyuGyoKbn = False Then
                    If reportData.HtsPrintResultClass.HtsC06x05ResultData.M_HtsC06x05(0).IryoHojinShotokuKeisanSakuseiKbn = True OrElse _
                       reportData.HtsPrintResultClass.HtsC06x05ResultData.M_HtsC06x05(1).IryoHojinShotokuKeisanSakuseiKbn = True Then
                        strList.Add("HtsIryoHojinShotoku")
                    End If
                End If
            End If
        End If

        ' The collected codes are narrowed by RefineGroupCodeByReportType before the list is
        ' shown.
        strList = RefineGroupCodeByReportType(strList)

        ' The ArrayList is converted to a String array because GetReportList takes one.
        GetReportList(CType(strList.ToArray(GetType(String)), String()), True)

        ' Setting ZenHyojiflg makes a later F6 rebuild the list through this button instead of
        ' SetGroupList.
        ZenHyojiflg = True

    End Sub

#End Region

End Class
