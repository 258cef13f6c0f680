' Drives a print-instruction screen, built on the framework's print-instruction base form, that
' lists a set of tax forms and prints them in OCR layouts. On load it takes an exclusion lock and
' runs the full calculation chain to fill reportData. Only then can it build the report list rows,
' because which rows appear depends on flags and tables inside reportData. The filing date fields,
' the output-style radio buttons and the function-key handlers all lead to F9, which validates the
' date, edits reportData through the business logic and queues every list row that has a copy
' count above zero. Closing releases the lock unless registering it failed.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Common
Imports Jalnorex.Pap05.Framework.Common.IO
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.3")>
Public Class frmHtsOCROutput
    Inherits Jalnorex.Pap05.Framework.Report.Engine.frmFwkPrintShijiBase

    ''' <summary>
    ''' 全終了時にTrueをセット
    ''' </summary>
    ''' <remarks></remarks>
    Protected IsAllCloseFlag As Boolean = False

    ''' <summary>
    ''' 年月日詰める用のフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private Dateflg As Boolean = False

    ''' <summary>
    ''' レポートデータ（共通は連結は初期値）
    ''' </summary>
    ''' <remarks></remarks>
    Private reportData As New HtsReportResultData

    ''' <summary>
    ''' 排他データリストパラメータ（一意キーを格納）
    ''' </summary>
    ''' <remarks></remarks>
    Private exParam As New ExclusionResultData

    ''' <summary>
    ''' 排他中ＯＲ排他対象外
    ''' </summary>
    ''' <remarks></remarks>
    Private IsExclusionError As Boolean = False

    ''' <summary>
    ''' 申告書データ
    ''' </summary>
    ''' <remarks></remarks>
    Private dataShinkokusho As HtsShinkokushoInputData

    ''' <summary>
    ''' 【地方税】基本情報データ
    ''' </summary>
    ''' <remarks></remarks>
    Dim m_DataChihoBasicInfo As HtsChihoBasicInfoData = Nothing

    ''' <summary>
    ''' 画面初期化時は処理を行わないように制御するフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private IsLoaded As Boolean = False

    Private Const chibaCode As String = "12"
    Private Const OsakaCode As String = "27"
    Private Const TokyoCode As String = "13"

    ''' <summary>
    ''' Used only to build the Shurui filter in CreateReportListInfo.
    ''' </summary>
    Private Const HonshaCode As Integer = 0

#Region "プロパティ"

#End Region

#Region "初期処理"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' フォームロード時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsOCROutput_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' The lock is taken before anything else. If it fails, the form closes at once and nothing
        ' below runs, so IsLoaded stays False. IsExclusionError then makes the Closing handler
        ' skip the release, because no lock was registered.
        Try
            '排他登録
            If HtsCommon.ExclusionRegist(Me.UserContext, exParam) = False Then
                'エラー（排他に失敗）の場合
                IsExclusionError = True
                '処理を終了する。
                CloseMe()
                Exit Sub
            End If

            'ファンクションボタン初期化
            InitFunctionButton()

            '全チェックを行い、エラーがあった場合確定不可とする
            CalcHtsAllNoLimitCheck()

            '一覧シートへ帳票情報を追加する
            GetReportList(CreateReportListInfo(), False)

            ' Both era fields are seeded from the current clock. The era box takes the whole
            ' DateTime, and the year box takes the era-relative year from DateUtil. Month and day
            ' are left for the user.
            Dim [cDate] As DateTime = DateTime.Now

            txtTeishutsuGengo.Value = [cDate]
            txtTeishutsuYear.Value = New Jalnorex.Pap05.Framework.Library.DateUtil().ToJapaneseEra([cDate]).Year

            ' Called after GetReportList so that the per-row cell states are applied to the rows
            ' that were just added.
            PrintChangeControl()

            ' LIKE with a trailing % matches by prefix, so any ShichosonCode starting with either
            ' constant counts. For example, a code starting with the Osaka constant matches and
            ' shows the OCR notice panel and label.
            Dim searchString As String = String.Format("ShichosonCode LIKE '{0}%' OR ShichosonCode LIKE '{1}%'", OsakaCode, chibaCode)
            Dim rows() As DataRow = reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData.M_HtsJigyoshoInfo.Select(searchString)
            If 0 < rows.Length Then
                Me.pnlMsgOcr27.Visible = True
                Me.lblMsgOcr27.Visible = True
            Else
                Me.pnlMsgOcr27.Visible = False
                Me.lblMsgOcr27.Visible = False
                ' When the notice is hidden, the other label is moved to a fixed position.
                Me.lblMsgChihoShuturyoku.Location = New System.Drawing.Point(28, 483)
            End If
            '初期化完了(initを済ませてからtrueに)
            IsLoaded = True
        Catch ex As Exception
            ' Errors are logged and shown but not rethrown, so the form stays open. IsLoaded may
            ' still be False, which keeps the radio handler from rebuilding the list.
            Logger.Instance.WriteLine(LogLevel.Error, HtsCommon.GetErrorMessage(ex.Message, ex))
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションボタン初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()

        'ファンクションボタル設定を行ってください
        Me.uclFunction.F1Enabled = True
        ' Of the keys enabled here, only F6, F9, F12 and Shift+F12 have handlers in this class.
        Me.uclFunction.F1KeyText = "ヘルプ"

        Me.uclFunction.F2Enabled = True
        Me.uclFunction.F2KeyText = "部数加算"
        Me.uclFunction.F3Enabled = True
        Me.uclFunction.F3KeyText = "部数ｸﾘｱ"
        Me.uclFunction.F4Enabled = False
        Me.uclFunction.F4KeyText = ""
        Me.uclFunction.F5Enabled = True
        Me.uclFunction.F5KeyText = "プリンタ"
        Me.uclFunction.F6Enabled = True
        Me.uclFunction.F6KeyText = "出力様式"
        Me.uclFunction.F7Enabled = True
        Me.uclFunction.F7KeyText = "項目設定"
        Me.uclFunction.F8Enabled = True
        Me.uclFunction.F8KeyText = "位置調整"
        Me.uclFunction.F9Enabled = True
        Me.uclFunction.F9KeyText = "出力開始"
        Me.uclFunction.F10Enabled = False
        Me.uclFunction.F10KeyText = ""
        Me.uclFunction.F11Enabled = False
        Me.uclFunction.F11KeyText = ""
        Me.uclFunction.F12Enabled = True
        Me.uclFunction.F12KeyText = "終了"

        Me.uclFunction.SF1Enabled = True
        Me.uclFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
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
        Me.uclFunction.SF12Enabled = True
        Me.uclFunction.SF12KeyText = "全終了"

        '出力開始する際にno
        If Me.optPrintOut.Checked = True Then
            ' The page-mode options are enabled only if printer output is already selected when
            ' this runs. Nothing here disables them otherwise.
            Me.optSinglePage.Enabled = True
            Me.optMultiPage.Enabled = True
        End If

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' F6押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsOCROutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' The dialog works on a holder. After the dialog returns, the holder's two objects are
            ' assigned back into reportData, so later list builds and F9 use whatever the dialog
            ' left there.
            Dim frm As New frmHtsChihoPrintSet
            ' 各データをセット
            Dim dataHolder As New HtsReportDataHolder
            dataHolder.HtsChihoBasicInfoData = reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData
            dataHolder.HtsBasicInfoData = reportData.HtsPrintResultClass.HtsBasicInfoResultData
            FormController.Instance.ShowDialog(frm, Me, dataHolder)
            reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData = dataHolder.HtsChihoBasicInfoData
            reportData.HtsPrintResultClass.HtsBasicInfoResultData = dataHolder.HtsBasicInfoData
        Catch ex As Exception
            ' The exception is only reported to the user, not logged.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' F9押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsOCROutput_F9KeyDown() Handles Me.F9KeyDown

        Dim msgData As New MessageInfoData
        Dim msgLogic As New FwkMessageInfoLogicGW

        Try

            '入力チェック
            Dim du As New DateUtil
            '適用額報告書データ取得
            Dim dataHolder As New HtsReportDataHolderData

            ' Earlier error marks are cleared so that only the fields failing this run end up
            ' flagged.
            txtTeishutsuGengo.ClearError()
            txtTeishutsuYear.ClearError()
            txtTeishutsuMonth.ClearError()
            txtTeishutsuDay.ClearError()

            ' Full conversion is tried only when era, year, month and day are all positive.
            ' ToChristianEra turns them into a Western date. dt is not used afterwards, so the
            ' call serves purely as a validity check.
            If 0 < txtTeishutsuGengo.EraNumber _
               AndAlso 0 < txtTeishutsuYear.CalculateValue _
               AndAlso 0 < txtTeishutsuMonth.CalculateValue _
               AndAlso 0 < txtTeishutsuDay.CalculateValue Then
                '入力チェック
                Dim dt As DateTime
                Try
                    Dim gengo As Integer = txtTeishutsuGengo.EraNumber
                    Dim nen As Integer = CInt(txtTeishutsuYear.CalculateValue)
                    Dim tsuki As Integer = CInt(txtTeishutsuMonth.CalculateValue)
                    Dim hi As Integer = CInt(txtTeishutsuDay.CalculateValue)
                    dt = du.ToChristianEra(gengo, nen, tsuki, hi)
                Catch ex As InvalidCastException
                Catch ex As FormatException
                    ' A FormatException from the conversion marks all four fields, since the
                    ' failing part is not known. It then shows the ID_ERR_DATE message, focuses
                    ' the year and stops.
                    txtTeishutsuGengo.SetError()
                    txtTeishutsuYear.SetError()
                    txtTeishutsuMonth.SetError()
                    txtTeishutsuDay.SetError()
                    msgData = msgLogic.GetMessageInfo(Me.UserContext, "ID_ERR_DATE", "", "", "", "", "", "")
                    UIUtil.ShowErrorMessage(msgData.MessageContents)
                    Me.txtTeishutsuYear.Focus()
                    Exit Sub
                End Try
            ElseIf 12 < txtTeishutsuMonth.CalculateValue OrElse 31 < txtTeishutsuDay.CalculateValue Then '日付エラーだった場合
                ' Reached only when some part is zero or less. Month is tested before day, so with
                ' month 13 and day 40 only the month field is marked.
                If 12 < txtTeishutsuMonth.CalculateValue Then
                    txtTeishutsuMonth.SetError()
                ElseIf 31 < txtTeishutsuDay.CalculateValue Then
                    txtTeishutsuDay.SetError()
                End If
                msgData = msgLogic.GetMessageInfo(Me.UserContext, "ID_ERR_DATE", "", "", "", "", "", "")
                UIUtil.ShowErrorMessage(msgData.MessageContents)
                'TextChangedで日付がおかしな数値にならないようにするフラグ
                Dateflg = True
                ' Dateflg, set just above, makes the next Leave skip resetting month and day. That
                ' way the out-of-range values stay visible beside their error marks while focus
                ' moves to the year.
                Me.txtTeishutsuYear.Focus()
                Exit Sub
            End If

            ' The holder carries the era object and the raw year, month and day numbers, not the
            ' converted date.
            dataHolder.TeishutsuEra = txtTeishutsuGengo.Era
            dataHolder.TeishutsuYear = CInt(txtTeishutsuYear.CalculateValue)
            dataHolder.TeishutsuMonth = CInt(txtTeishutsuMonth.CalculateValue)
            dataHolder.TeishutsuDay = CInt(txtTeishutsuDay.CalculateValue)

            ' PrintKbn stays False unless the first item-print option is selected.
            If optKomokuPrint1.Checked Then
                dataHolder.PrintKbn = True
            End If


            '2025(R7)連動内容開始
            dataHolder.OCRPrintKbn = True
            ' YoshikiKbn turns on when the client's fiscal-year start is on or after the cutoff in
            ' the literal. DateValue parses that literal.
            If DateValue("2025/04/01") <= MyBase.UserContext.Komonsaki.FromJigyoNendo Then
                dataHolder.YoshikiKbn = True
            End If
            '2025(R7)連動内容終了


            Dim bl As New HtsOCROutputBusinessLogicGW
            Dim result As New HtsReportResultData.HtsPrintResultData
            result = Me.reportData.HtsPrintResultClass
            ' EditData builds a result from the current reportData. Its edited dataset is what
            ' every queued row receives.
            Dim editData As HtsReportResultData = bl.EditData(Me.UserContext, result)

            '印刷指示ボタンが押下された時の処理

            Dim shiji As New PrintShijiDataInfo()

            '帳票一覧シートに設定されている行数分繰り返し
            For i As Integer = 0 To Me.ReportListSheet.MaxRows - 1
                ' Column 0 holds the form key, and columns 4, 6 and 8 hold copy counts. Columns 6
                ' and 8 go through NInt.
                Dim key As String = CType(Me.ReportListSheet(0, i).Value, String)     'キー項目を持つセルより値を取得

                Dim cJigyosho As Integer = CType(Me.ReportListSheet(4, i).Value, Integer)
                Dim cChiho As Integer = NullReplace.NInt(CType(Me.ReportListSheet(6, i).Value, Integer)) 'NullならNothing→0に変換
                Dim cSonota As Integer = NullReplace.NInt(CType(Me.ReportListSheet(8, i).Value, Integer)) 'NullならNothing→0に変換

                ' A row is queued when any of its three counts is above zero. For example, counts
                ' 0, 2, 0 queue the row, while 0, 0, 0 skip it.
                If cJigyosho > 0 Or cChiho > 0 Or cSonota > 0 Then

                    ' Every queued row gets the same edited dataset and the same holder. Only the
                    ' key differs, naming the edit class for that form.
                    shiji.Add(key, editData.HtsPrintEditClass.HtsPrintEditDataSet, dataHolder)
                End If

            Next

            ' The base form prints the queued entries. The edited result is disposed only after
            ' this call returns, because the entries were given its dataset.
            MyBase.ReportStartCallingAuto(shiji)

            editData.HtsPrintResultClass.Dispose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' F12押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsOCROutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' A normal close. The Closing handler then releases the lock.
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下時の処理（全終了）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsOCROutput_SF12KeyDown() Handles Me.SF12KeyDown

        ' The flag is set before AllClose so that this form's Closing handler sees it.
        IsAllCloseFlag = True
        FormController.Instance.AllClose()

    End Sub

    ''' <summary>
    ''' 画面クロージング時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsOCROutput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Tested outside the Try because an Exit Sub inside the Try would still run Finally and
        ' release a lock that was never taken.
        If IsExclusionError Then
            '排他エラーの場合は排他解除処理を行わない。
            Exit Sub
        End If
        Try

            ' Exit Sub here still runs the Finally block, so the lock is released on an all-close
            ' too. The flag only skips the rest of the Try body.
            If IsAllCloseFlag Then
                Exit Sub
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。")
        Finally
            '排他解除
            HtsCommon.ExclusionRelease(Me.UserContext, exParam.ExclusionParameter)
        End Try

    End Sub

    ''' <summary>
    ''' 帳票一覧データシステトクラス作成（画面初期表示時に担当者事務所データで作成）
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CreateReportListInfo() As PrintShijiManualSettingInfo()

        '追加する行数をカウント

        Dim cnt As Integer = 0

        '別表のテーブルが１行以上あれば1行追加
        '--------------------------------------------------------------------------
        Dim searchString As String = String.Format("Shurui = {0}", HonshaCode)
        Dim rows() As DataRow = reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData.M_HtsJigyoshoInfo.Select(searchString)

        Dim searchStr As String = String.Empty
        ' These reads take row 0 of the B010 common table and of the basic info table, so
        ' CalcHtsAllNoLimitCheck must have filled reportData first. An empty table throws here.
        Dim TekiyogakuTeishutsuKbn As Boolean = reportData.HtsPrintResultClass.HtsB010CommonResultData.M_HtsB010Common(0).TekiyogakuTeishutsuKbn
        If TekiyogakuTeishutsuKbn = True Then
            cnt = cnt + 1
        End If
        '--------------------------------------------------------------------------
        '東京都、千葉県の帳票行を追加のための作業
        '--------------------------------------------------------------------------
        Dim ChibaFlg As Boolean = False
        Dim TokyoFlg As Boolean = False
        Dim OsakaFlg As Boolean = False

        ' When JigyoYoshikiKbn is "0", the C06 rows are scanned. Any other value scans the Sono2
        ' rows, but only while optFormPrint is checked; with it unchecked, no prefecture rows are
        ' added.
        If reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            If (Me.reportData.HtsPrintResultClass.HtsC06ResultData.M_HtsC06.Count <> 0) Then
                For i As Integer = 0 To Me.reportData.HtsPrintResultClass.HtsC06ResultData.M_HtsC06.Count - 1
                    If (Me.reportData.HtsPrintResultClass.HtsC06ResultData.M_HtsC06(i).TodofukenCode = chibaCode) Then
                        ChibaFlg = True
                        cnt = cnt + 1
                    End If
                    If (Me.reportData.HtsPrintResultClass.HtsC06ResultData.M_HtsC06(i).TodofukenCode = TokyoCode) Then
                        TokyoFlg = True
                        cnt = cnt + 1
                    End If
                    If (Me.reportData.HtsPrintResultClass.HtsC06ResultData.M_HtsC06(i).TodofukenCode = OsakaCode) Then
                        OsakaFlg = True
                        cnt = cnt + 1
                    End If
                Next
            End If
        Else
            If (Me.optFormPrint.Checked) Then '地方税申告書「その２」
                If (Me.reportData.HtsPrintResultClass.HtsC06Sono2ResultData.M_HtsC06Sono2.Count <> 0) Then
                    For i As Integer = 0 To Me.reportData.HtsPrintResultClass.HtsC06Sono2ResultData.M_HtsC06Sono2.Count - 1
                        If (Me.reportData.HtsPrintResultClass.HtsC06Sono2ResultData.M_HtsC06Sono2(i).TodofukenCode = chibaCode) Then
                            ChibaFlg = True
                            cnt = cnt + 1
                        End If
                        If (Me.reportData.HtsPrintResultClass.HtsC06Sono2ResultData.M_HtsC06Sono2(i).TodofukenCode = TokyoCode) Then
                            TokyoFlg = True
                            cnt = cnt + 1
                        End If
                        If (Me.reportData.HtsPrintResultClass.HtsC06Sono2ResultData.M_HtsC06Sono2(i).TodofukenCode = OsakaCode) Then
                            OsakaFlg = True
                            cnt = cnt + 1
                        End If
                    Next
                End If
            End If
        End If

        '--------------------------------------------------------------------------

        '帳票一覧データシステトクラスへの設定
        Dim list(cnt) As PrintShijiManualSettingInfo
        ' list(cnt) declares an upper bound, so the array has cnt + 1 slots, and slot 0 holds the
        ' base form. For example, with the statement flag on and one Tokyo row, cnt is 2 and the
        ' array holds the base form, the statement and the Tokyo form.
        Dim index As Integer = 0

        '本紙分
        list(index) = New PrintShijiManualSettingInfo
        ' The base form always comes first and enables only the Teishutsu copy.
        list(index).FormName = "別表一"
        list(index).ClassNameOmote = "HtsB01Edit"
        list(index).GroupCode = "HtsHojinB01"
        list(index).TeishutsuUse = True
        list(index).JumenUse = False
        list(index).Etc1Use = False
        list(index).Etc2Use = False
        list(index).HikaeUse = False
        list(index).JimushoHikaeUse = False
        index += 1

        '別表の分
        '地域データ、雇用データも同じ

        If TekiyogakuTeishutsuKbn = True Then

            '適用額明細書
            list(index) = New PrintShijiManualSettingInfo
            ' Added only when TekiyogakuTeishutsuKbn is true, matching the count taken above. This
            ' row enables Etc1 and Hikae.
            list(index).ClassNameOmote = "HtsTeikiyogakumeisaiEdit"
            list(index).FormName = "適用額明細書"
            list(index).GroupCode = "HtsTeikiyogakumeisai"
            list(index).TeishutsuUse = True
            list(index).JumenUse = False
            list(index).Etc1Use = True
            list(index).Etc2Use = False
            list(index).HikaeUse = True
            list(index).JimushoHikaeUse = False
            index += 1
        End If

        ' This repeats the branch test of the counting pass, so it chooses between the C06 and
        ' Sono2 class names. Rows are always added in Chiba, Tokyo, Osaka order, whatever order
        ' the data rows are in.
        If reportData.HtsPrintResultClass.HtsBasicInfoResultData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            '地方税 第六号様式OCR

            If True = ChibaFlg Then '千葉県の帳票（一行追加）
                list(index) = New PrintShijiManualSettingInfo
                list(index).ClassNameOmote = "HtsC06xOcr12Edit"
                list(index).FormName = "第六号様式（東京都様式）　千葉県分"
                list(index).GroupCode = "HtsC06xOcr12"
                list(index).TeishutsuUse = True
                list(index).JumenUse = False
                list(index).Etc1Use = False
                list(index).Etc2Use = False
                list(index).HikaeUse = True
                list(index).JimushoHikaeUse = False
                index += 1
            End If

            If True = TokyoFlg Then '東京都の帳票（一行追加）
                list(index) = New PrintShijiManualSettingInfo
                list(index).ClassNameOmote = "HtsC06xOcr13Edit"
                list(index).FormName = "第六号様式（東京都様式）　東京都分"
                list(index).GroupCode = "HtsC06xOcr13"
                list(index).TeishutsuUse = True
                list(index).JumenUse = False
                ' Tokyo is the only prefecture row with Etc1Use on. For the Chiba and Osaka rows,
                ' PrintChangeControl disables the column 6 cell instead.
                list(index).Etc1Use = True
                list(index).Etc2Use = False
                list(index).HikaeUse = True
                list(index).JimushoHikaeUse = False
                index += 1
            End If

            If True = OsakaFlg Then '大阪府の帳票（一行追加）
                list(index) = New PrintShijiManualSettingInfo
                list(index).ClassNameOmote = "HtsC06xOcr27Edit"
                list(index).FormName = "第六号様式（東京都様式）　大阪府分"
                list(index).GroupCode = "HtsC06xOcr27"
                list(index).TeishutsuUse = True
                list(index).JumenUse = False
                list(index).Etc1Use = False
                list(index).Etc2Use = False
                list(index).HikaeUse = True
                list(index).JimushoHikaeUse = False
                index += 1

            End If
        Else
            If True = ChibaFlg Then '千葉県の帳票（一行追加）
                list(index) = New PrintShijiManualSettingInfo
                ' The Sono2 rows use the same three keys and flag settings, with Sono2 added to
                ' the class and group names.
                list(index).ClassNameOmote = "HtsC06Sono2xOcr12Edit"
                list(index).FormName = "第六号様式(その２)（東京都様式）　千葉県分"
                list(index).GroupCode = "HtsC06Sono2xOcr12"
                list(index).TeishutsuUse = True
                list(index).JumenUse = False
                list(index).Etc1Use = False
                list(index).Etc2Use = False
                list(index).HikaeUse = True
                list(index).JimushoHikaeUse = False
                index += 1
            End If

            If True = TokyoFlg Then '東京都の帳票（一行追加）
                list(index) = New PrintShijiManualSettingInfo
                list(index).ClassNameOmote = "HtsC06Sono2xOcr13Edit"
                list(index).FormName = "第六号様式(その２)（東京都様式）　東京都分"
                list(index).GroupCode = "HtsC06Sono2xOcr13"
                list(index).TeishutsuUse = True
                list(index).JumenUse = False
                list(index).Etc1Use = True
                list(index).Etc2Use = False
                list(index).HikaeUse = True
                list(index).JimushoHikaeUse = False
                index += 1
            End If

            If True = OsakaFlg Then '大阪府の帳票（一行追加）
                list(index) = New PrintShijiManualSettingInfo
                list(index).ClassNameOmote = "HtsC06Sono2xOcr27Edit"
                list(index).FormName = "第六号様式(その２)（東京都様式）　大阪府分"
                list(index).GroupCode = "HtsC06Sono2xOcr27"
                list(index).TeishutsuUse = True
                list(index).JumenUse = False
                list(index).Etc1Use = False
                list(index).Etc2Use = False
                list(index).HikaeUse = True
                list(index).JimushoHikaeUse = False
                index += 1
            End If
        End If

        ' Load and optFormPrint_CheckedChanged pass this array to GetReportList.
        Return list

    End Function

    ''' <summary>
    ''' フォーム(帳票選択ラジオボタン)有効・選択状態を変更時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optFormPrint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFormPrint.CheckedChanged
        Try
            ' Redraw is turned off so the rebuild shows in a single repaint. Finally turns it back
            ' on even after an error.
            Me.ReportListSheet.Redraw = False

            ' Skipped during form setup, while IsLoaded is still False, because Load builds the
            ' list itself once reportData is ready.
            If Me.IsLoaded Then
                Me.GetReportList(CreateReportListInfo(), False)
            End If

            ' Runs on every change, loaded or not, to apply the captions and cell states for the
            ' new choice.
            PrintChangeControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        Finally
            Me.ReportListSheet.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' テキストボックスがリーブした時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTeishutsuYear_Leave(sender As Object, e As System.EventArgs) Handles txtTeishutsuYear.Leave, txtTeishutsuMonth.Leave, txtTeishutsuDay.Leave
        '日付エラーでない時
        If Not Dateflg Then

            ' IIf evaluates both branches and returns Object, and CInt of Nothing is 0, so a zero
            ' year stays 0. A month above 12 or a day above 31 is reset to 0; for example, month
            ' 13 becomes 0.
            txtTeishutsuYear.CalculateValue = CInt(IIf(0 = Convert.ToInt32(txtTeishutsuYear.CalculateValue), Nothing, Convert.ToInt32(txtTeishutsuYear.CalculateValue)))
            txtTeishutsuMonth.CalculateValue = CInt(IIf(12 < Convert.ToInt32(txtTeishutsuMonth.CalculateValue), 0, Convert.ToInt32(txtTeishutsuMonth.CalculateValue)))
            txtTeishutsuDay.CalculateValue = CInt(IIf(31 < Convert.ToInt32(txtTeishutsuDay.CalculateValue), 0, Convert.ToInt32(txtTeishutsuDay.CalculateValue)))

        Else
            'フラグがTrueだったらFalseにする
            txtTeishutsuYear.CalculateValue = CInt(IIf(0 = Convert.ToInt32(txtTeishutsuYear.CalculateValue), Nothing, Convert.ToInt32(txtTeishutsuYear.CalculateValue)))
            ' Only the year is normalised on this pass, so the bad month or day flagged by F9
            ' survives. Clearing the flag lets the next Leave reset them.
            Dateflg = False
        End If
    End Sub


    ''' <summary>
    ''' 一覧の該当レポートの表示/非表示を制御
    ''' </summary>
    ''' <param name="className">表示したい帳票のクラス名(画面クラス名)</param>
    ''' <remarks></remarks>
    <System.Obsolete("<10.0.0>時点で使用していない。")>
    Public Overloads Sub ReportStartCallingAuto(ByVal className As String, ByVal data As DataSet)

        ' Switches to preview and hides every listed row except className. It hides both copy
        ' columns and queues a single entry that has no data holder.
        Me.optPreview.Checked = True
        Dim infoData As PrintShijiManualSettingInfo() = Me.CreateReportListInfo()
        AllRowHidden()


        Me.RowHidden(className) = False
        Me.JimushoHikaeVisible = False
        Me.HikaeVisible = False

        Dim shiji As New PrintShijiDataInfo()
        shiji.Add(className, data, Nothing)

        Me.ReportStartCallingAuto(shiji)

    End Sub

    ''' <summary>
    ''' 一覧をすべて非表示に
    ''' </summary>
    ''' <remarks></remarks>
    <System.Obsolete("<10.0.0>時点で使用していない。")>
    Private Sub AllRowHidden()
        '申告書発行
        Me.RowHidden("HtsB01x01Edit") = True
        Me.RowHidden("HtsFukkoB01Edit") = True
        '申告書訂正
        Me.RowHidden("HtsB01x02Edit") = True
        '計算書
        Me.RowHidden("HtsC06xOcr12Edit") = True
        Me.RowHidden("HtsC06xOcr13Edit") = True
        Me.RowHidden("HtsC06xOcr27Edit") = True
        '事業税収入金額明細書
        Me.RowHidden("HtsC09x03Edit") = True
    End Sub

    ''' <summary>
    ''' 画面が閉じた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsOCROutput_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        Try

        Catch ex As Exception
            Throw New Pap05Exception("特殊事情画面を開放する時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 全チェックを実行して、エラーがあればRaiseErrorする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcHtsAllNoLimitCheck()

        Dim jogai As New HtsAllCalcLogicGW

        ' 適用額明細書
        Dim teikiyogakumeisaiCalculateBL As New HtsTekiyogakumeisaiCalcLogicGW


        ' The calculation runs as a fixed chain. The full calculation works on the filing data
        ' converted to a DataSet, its output feeds the statement calculation, and SetCalcData
        ' copies the final dataset into reportData, which the list builder and F9 then read.
        Dim CalcData As New DataSet()
        ' 申告書情報
        Dim blS2 As New HtsShinkokushoInputBusinessLogicGW
        ' The filing data is fetched for this form's Name. A copy of its local-tax basic info is
        ' kept in m_DataChihoBasicInfo.
        dataShinkokusho = blS2.GetDataKobetsu(Me.UserContext, Me.Name)
        m_DataChihoBasicInfo = CType(dataShinkokusho.HtsChihoBasicInfoData.Copy(), HtsChihoBasicInfoData)

        '2)計算前クラスよりデータ取得
        CalcData = jogai.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(dataShinkokusho))


        ' 適用額明細書
        CalcData = teikiyogakumeisaiCalculateBL.CalcControl(Me.UserContext, CalcData)

        '3)セット
        HtsCommon.SetCalcData(CalcData, reportData)

        '項目単体クリア
        CalcData.Dispose()
        ' The local references are cleared once their results have been copied into reportData.
        CalcData = Nothing
        jogai = Nothing
        blS2 = Nothing
        teikiyogakumeisaiCalculateBL = Nothing

    End Sub

    ''' <summary>
    ''' Applies the column captions, visibility and per-row cell states for the current optFormPrint
    ''' choice. Load and the radio handler call it after each list build.
    ''' </summary>
    Private Sub PrintChangeControl()
        If Me.optFormPrint.Checked Then
            TeishutsuVisible = True
            Etc1Caption = "提出用写"
            Etc1Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Etc1Visible = True
            HikaeVisible = True
            ' Rows are matched by the key in column 0. The base form gets columns 6 and 8 greyed
            ' and disabled, and the Chiba and Osaka OCR rows of either layout get only column 6.
            ' Tokyo and statement rows keep their cells enabled.
            For i As Integer = 0 To Me.ReportListSheet.MaxRows - 1
                'キー項目を持つセルより値を取得
                Dim key As String = NullReplace.NStr(Me.ReportListSheet(0, i).Value)
                If key = "HtsB01Edit" Then
                    Me.ReportListSheet(6, i).DisabledBackColor = Color.LightGray
                    Me.ReportListSheet(8, i).DisabledBackColor = Color.LightGray
                    Me.ReportListSheet(6, i).Enabled = False
                    Me.ReportListSheet(8, i).Enabled = False
                ElseIf key = "HtsC06xOcr12Edit" Then
                    Me.ReportListSheet(6, i).DisabledBackColor = Color.LightGray
                    Me.ReportListSheet(6, i).Enabled = False
                ElseIf key = "HtsC06xOcr27Edit" Then
                    Me.ReportListSheet(6, i).DisabledBackColor = Color.LightGray
                    Me.ReportListSheet(6, i).Enabled = False
                ElseIf key = "HtsC06Sono2xOcr12Edit" Then
                    Me.ReportListSheet(6, i).DisabledBackColor = Color.LightGray
                    Me.ReportListSheet(6, i).Enabled = False
                ElseIf key = "HtsC06Sono2xOcr27Edit" Then
                    Me.ReportListSheet(6, i).DisabledBackColor = Color.LightGray
                    Me.ReportListSheet(6, i).Enabled = False
                End If
            Next
        Else
            Etc1Visible = False
            HikaeVisible = False
        End If
    End Sub

#End Region

End Class
