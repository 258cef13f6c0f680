' Builds a print-instruction screen with one list row per municipality code found in the holder's
' C20 detail table, where each row has copy counts per report kind that can be loaded, saved and
' printed. SetReportList runs at Load. It fills the list and ShikuchosonCodes in ascending code
' order, drops saved HtsChihoC20 settings whose code no longer appears, and writes the remaining
' saved counts into the sheet. F9 checks the submission date, then for each row with a non-zero
' count builds one DataSet from the shared tables plus that municipality's detail rows, and queues
' five output entries. F10 rebuilds and saves the whole settings table. Both F9 and F10 pair sheet
' row i with ShikuchosonCodes(i).
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

<Framework.Library.Attribute.ClassVersion("11.4.0")> _
Public Class frmHtsShinkokushoChihoCx20Output
    Inherits Framework.Report.Engine.frmFwkPrintShijiBase

    ''' <summary>
    ''' Edit class name used in several places: as the front-side class of every list entry, as the
    ''' class for every queued output, and as the row key hidden by AllRowHidden.
    ''' </summary>
    Private Const m_EditClassName As String = "HtsC20Edit"  'C#の場合はかならず定数定義を行う事
    ''' <summary>
    ''' Group code stamped on every settings row that F10 writes for this screen. The filter strings
    ''' in SetReportList and F10 spell out the same value literally.
    ''' </summary>
    Private Const m_C20GroupCode As String = "HtsChihoC20"  'C#の場合はかならず定数定義を行う事
    ''' <summary>
    ''' Set by F9 when it rejects a month above 12 or a day above 31. The next Leave of a date box
    ''' sees it and skips clearing month and day, so the rejected values stay visible once; that
    ''' Leave then resets the flag.
    ''' </summary>
    Dim Dateflg As Boolean = False
    '市町村コード設定用
    Dim ShikuchosonCodes As New ArrayList()

    ''' <summary>
    ''' DataHolder取得
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ReportDataHolder() As HtsReportDataHolder
        Get
            ' Casts the base form's DataHolder. An InvalidCastException here means the holder
            ' supplied to the form is not an HtsReportDataHolder.
            Return CType(DataHolder, HtsReportDataHolder)
        End Get
    End Property

    ''' <summary>
    ''' フォームLoad
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoCx20Output_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Any failure during setup, including in SetReportList, is shown as one open-time error
        ' message rather than propagating.
        Try
            '処理が入る前にファンクションキーの初期化を行う。
            InitFunctionButton()
            optFormPrint.Checked = True

            ' Runs after InitFunctionButton. It loads the saved counts into the sheet, so the
            ' screen opens with the last saved copy counts.
            SetReportList()

            ' The three date boxes share one handler, so editing any of them clears the error
            ' marks on all three that F9 may have set.
            AddHandler txtTeishutsuYear.ValueChanged, AddressOf setBackColor
            AddHandler txtTeishutsuMonth.ValueChanged, AddressOf setBackColor
            AddHandler txtTeishutsuDay.ValueChanged, AddressOf setBackColor


            '提出年月日に今日の日付をデフォルトでセット
            Dim nowDate As DateTime = DateTime.Now

            ' The era box takes the full DateTime, while the year box gets the era-relative year
            ' from DateUtil. Month and day are not pre-filled here.
            Me.txtTeishutsuGengo.Value = nowDate
            Me.txtTeishutsuYear.Value = New Framework.Library.DateUtil().ToJapaneseEra(nowDate).Year

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 背景色の設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub setBackColor(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The era box's error mark is not cleared here; only F9 clears it at its start.
        txtTeishutsuYear.ClearError()
        txtTeishutsuMonth.ClearError()
        txtTeishutsuDay.ClearError()

    End Sub

    ''' <summary>
    ''' F9キー：出力開始
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoCx20Output_F9KeyDown() Handles Me.F9KeyDown
        ' Every step from validation to queuing outputs is inside this Try, so any exception
        ' aborts the whole print with one message and nothing is sent to ReportStartCalling.
        Try
            '宣言
            Dim messageData As New Framework.Data.MessageInfoData
            Dim messageLogic As New Framework.UI.ServiceGateway.FwkMessageInfoLogicGW
            Dim dateLibrary As New Framework.Library.DateUtil
            Dim outputInfos As New Framework.Report.Engine.OutputInfoCollection()

            'エラーフラグの初期化
            txtTeishutsuGengo.ClearError()
            txtTeishutsuYear.ClearError()
            txtTeishutsuMonth.ClearError()
            txtTeishutsuDay.ClearError()

            '日付/和暦区切り変換
            Dim dtTeishutsu As DateTime
            ' Full conversion is attempted only when era, year, month and day are all positive. If
            ' some part is zero but month and day are in range, neither branch runs and printing
            ' continues with the zero parts copied into ReportData.
            If 0 < txtTeishutsuGengo.EraNumber AndAlso _
               0 < txtTeishutsuYear.CalculateValue AndAlso _
               0 < txtTeishutsuMonth.CalculateValue AndAlso _
               0 < txtTeishutsuDay.CalculateValue Then
                '日付として有効確認
                Try
                    Dim Igengou As Integer = CType(txtTeishutsuGengo.EraNumber, Integer)
                    Dim Iyy As Integer = CType(txtTeishutsuYear.CalculateValue, Integer)
                    Dim Imm As Integer = CType(txtTeishutsuMonth.CalculateValue, Integer)
                    Dim Idd As Integer = CType(txtTeishutsuDay.CalculateValue, Integer)

                    ' ToChristianEra throwing FormatException is treated as an invalid date, for
                    ' example a day 31 in a 30-day month.
                    dtTeishutsu = dateLibrary.ToChristianEra(Igengou, Iyy, Imm, Idd)

                Catch exc As InvalidCastException
                    '日付として無効
                Catch exc2 As FormatException
                    ' 日付として無効なら
                    txtTeishutsuGengo.SetError()
                    txtTeishutsuYear.SetError()
                    txtTeishutsuMonth.SetError()
                    txtTeishutsuDay.SetError()


                    ' The message text comes from the message service by ID. The empty strings
                    ' fill the remaining arguments.
                    messageData = messageLogic.GetMessageInfo(Me.UserContext, "ID_ERR_DATE", "", "", "", "", "", "")
                    Framework.UI.UIUtil.ShowErrorMessage(messageData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    txtTeishutsuYear.Focus()
                    Exit Sub
                End Try

                '入力チェック
            ElseIf 12 < txtTeishutsuMonth.CalculateValue OrElse _
                   31 < txtTeishutsuDay.CalculateValue Then
                If 12 < txtTeishutsuMonth.CalculateValue Then
                    txtTeishutsuMonth.SetError()
                ElseIf 31 < txtTeishutsuDay.CalculateValue Then
                    txtTeishutsuDay.SetError()

                End If

                'エラーメッセージ発行
                messageData = messageLogic.GetMessageInfo(Me.UserContext, "ID_ERR_DATE", "", "", "", "", "", "")
                Framework.UI.UIUtil.ShowErrorMessage(messageData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                ' Tells the next Leave handler not to reset month and day to 0, so the user sees
                ' the value that was rejected.
                Dateflg = True
                txtTeishutsuYear.Focus()
                Exit Sub

            End If


            '報告書データ宣言
            Dim ReportData As New HtsReportDataHolderData
            ' One ReportData instance is shared by every output entry queued below, so all reports
            ' in this run carry the same submission date and print option.
            With ReportData
                .TeishutsuEra = Me.txtTeishutsuGengo.Era
                .TeishutsuYear = CType(Me.txtTeishutsuYear.CalculateValue, Integer)
                .TeishutsuMonth = CType(Me.txtTeishutsuMonth.CalculateValue, Integer)
                .TeishutsuDay = CType(Me.txtTeishutsuDay.CalculateValue, Integer)
                ' PrintKbn is True only when optKomokuPrint1 is selected.
                If optKomokuPrint1.Checked Then
                    .PrintKbn = True
                Else
                    .PrintKbn = False
                End If
            End With

            '印刷リストのシートを取得
            Dim ReportListSheet As JalnorexSheet = Me.ReportListSheet

            'データ宣言
            Dim HtsC20MeisaiData As New HtsC20MeisaiData
            ' These two typed datasets are reused across rows and cleared at the top of each pass,
            ' so each row's DataSet receives only that municipality's detail rows.
            Dim HtsC20JigyoshoMeisaiData As New HtsC20JigyoshoMeisaiData
            '控（印刷部数）がある行を対象に、帳票印刷
            For i As Integer = 0 To ReportListSheet.MaxRows - 1

                'データクリア
                HtsC20MeisaiData.Clear()
                HtsC20JigyoshoMeisaiData.Clear()

                Dim Edit_SuuT As Integer
                Dim Edit_SuuH As Integer
                Dim Edit_SuuJ As Integer
                Dim Edit_SuuSonota As Integer
                Dim Edit_SuuSonota2 As Integer
                '帳票印刷する部数を取得する
                Edit_SuuT = Framework.Library.NullReplace.NInt(ReportListSheet(4, i).Value)
                Edit_SuuH = Framework.Library.NullReplace.NInt(ReportListSheet(8, i).Value)
                Edit_SuuJ = Framework.Library.NullReplace.NInt(ReportListSheet(9, i).Value)
                Edit_SuuSonota = Framework.Library.NullReplace.NInt(ReportListSheet(6, i).Value)
                Edit_SuuSonota2 = Framework.Library.NullReplace.NInt(ReportListSheet(7, i).Value)

                ' A row is printed only if at least one of its five counts is non-zero. A row with
                ' all five at 0 queues nothing.
                If Edit_SuuT <> 0 OrElse Edit_SuuH <> 0 OrElse Edit_SuuJ <> 0 OrElse Edit_SuuSonota <> 0 OrElse Edit_SuuSonota2 <> 0 Then

                    'アウトプット用データセット宣言
                    Dim ds As New DataSet()

                    '報告書データセットに情報を入れる
                    ds.Merge(ReportDataHolder.CmmJimushoInfoData)   '住所録情報
                    ds.Merge(ReportDataHolder.CmmKomonsakiInfoData) '顧問先情報
                    ds.Merge(ReportDataHolder.HtsB010CommonData) '労災申請書共通情報
                    ds.Merge(ReportDataHolder.HtsB05x01Data)    '政府管掌健康保険被保険者数の表
                    ds.Merge(ReportDataHolder.HtsBasicInfoData) '基本情報
                    ds.Merge(ReportDataHolder.HtsChihoBasicInfoData) '地方事業基本情報
                    ds.Merge(ReportDataHolder.HtsJigyoshoInfoData) '事業所別基本情報
                    ds.Merge(ReportDataHolder.CmmKomonsakiKeiriTantoshaData) '顧問先系理担当者情報

                    '報告書専用の入力情報を選択されている事業所分のみ絞込む
                    Dim rowsC20Meisai As HtsC20MeisaiData.M_HtsC20MeisaiRow()
                    Dim rowsC20JigyoshoMeisai As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow()

                    ' The row's municipality code is taken from ShikuchosonCodes at the sheet row
                    ' index i, then used as a quoted literal in the Select filter.
                    rowsC20Meisai = CType( _
                         ReportDataHolder.HtsC20MeisaiData.M_HtsC20Meisai.Select("ShikuchosonCode='" & NullReplace.NStr(ShikuchosonCodes.Item(i)) & "'"), _
                         HtsC20MeisaiData.M_HtsC20MeisaiRow())

                    rowsC20JigyoshoMeisai = CType( _
                         ReportDataHolder.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Select("ShikuchosonCode='" & NullReplace.NStr(ShikuchosonCodes.Item(i)) & "'"), _
                         HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow())

                    '↑新しい遣り方の為、一度下記必須設定を取り出し
                    '必須フィールドの取り出し
                    Dim HtsC20Meisaiitems As HtsC20MeisaiData.M_HtsC20MeisaiRow
                    HtsC20Meisaiitems = HtsC20MeisaiData.M_HtsC20Meisai.NewM_HtsC20MeisaiRow()
                    ' Only the first matching detail row is used. The code expects at least one
                    ' row per listed code; with none, indexing (0) throws and the outer Catch
                    ' reports it. The ItemArray copy into a new row is needed because a DataRow
                    ' can belong to only one DataTable.
                    HtsC20Meisaiitems.ItemArray = rowsC20Meisai(0).ItemArray
                    HtsC20MeisaiData.M_HtsC20Meisai.AddM_HtsC20MeisaiRow(HtsC20Meisaiitems)

                    ' Every matching office-level row is copied, not just the first. For example,
                    ' three rows with the same municipality code yield three rows in the merged
                    ' DataSet.
                    For k As Integer = 0 To rowsC20JigyoshoMeisai.Length - 1
                        Dim HtsC20JigyoshoMeisaiitems As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow
                        HtsC20JigyoshoMeisaiitems = HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow()
                        HtsC20JigyoshoMeisaiitems.ItemArray = rowsC20JigyoshoMeisai(k).ItemArray
                        HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.AddM_HtsC20JigyoshoMeisaiRow(HtsC20JigyoshoMeisaiitems)
                    Next

                    '報告書専用の入力情報セット
                    ds.Merge(HtsC20MeisaiData)
                    ds.Merge(HtsC20JigyoshoMeisaiData)

                    'それぞれの帳票タイプごとに印刷情報を作成
                    outputInfos.add(Me.UserContext _
                                    , m_EditClassName _
                                    , Edit_SuuT _
                                    , Framework.Report.Engine.ReportSyurui.Tyo_EditPage _
                                    , ds _
                                    , ReportData)

                    ' Five entries are queued per printed row, one per report kind, each with the
                    ' count from its own column: 4 for EditPage, 6 for EtcPage, 7 for Servey2, 8
                    ' for Servey1 and 9 for JimushoServey. Entries are added even when their own
                    ' count is 0.
                    outputInfos.add(Me.UserContext _
                                    , m_EditClassName _
                                    , Edit_SuuSonota _
                                    , Framework.Report.Engine.ReportSyurui.Tyo_EtcPage _
                                    , ds _
                                    , ReportData)

                    outputInfos.add(Me.UserContext _
                                    , m_EditClassName _
                                    , Edit_SuuSonota2 _
                                    , Framework.Report.Engine.ReportSyurui.Tyo_Servey2 _
                                    , ds _
                                    , ReportData)

                    outputInfos.add(Me.UserContext _
                                    , m_EditClassName _
                                    , Edit_SuuH _
                                    , Framework.Report.Engine.ReportSyurui.Tyo_Servey1 _
                                    , ds _
                                    , ReportData)

                    outputInfos.add(Me.UserContext _
                                    , m_EditClassName _
                                    , Edit_SuuJ _
                                    , Framework.Report.Engine.ReportSyurui.Tyo_JimushoServey _
                                    , ds _
                                    , ReportData)
                End If
            Next

            '帳票印刷
            ReportStartCalling(outputInfos)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 印刷リスト設定メソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetReportList()

        Dim map As New HtsShinkokushoChihoCx20OutputBusinessLogicGW()
        ' afterMap holds the saved copy-count settings for every group. It is pruned, possibly
        ' saved, and used to fill the sheet below.
        Dim afterMap As HtsShinkokushoChihoCx20OutputResultData = map.GetData(UserContext)
        'データを取得
        Dim c20MeisaiRows As Hts.Data2025.HtsC20MeisaiData.M_HtsC20MeisaiRow() = CType(ReportDataHolder.HtsC20MeisaiData.M_HtsC20Meisai.Select("", "ShikuchosonCode ASC"), HtsC20MeisaiData.M_HtsC20MeisaiRow())

        Dim msb As New System.Text.StringBuilder

        '印刷部数登録済みのデータを引っ張る(除外用）
        msb.Append("GroupCode='HtsChihoC20' AND NOT ShikuchosonCode IN (")
        With afterMap.HtsChihoOutputSetteiData
            Dim tmpTodofuken As String = ""
            Dim mPrintShijiManualSettingInfo() As PrintShijiManualSettingInfo = Nothing
            Dim settingRows As Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow()

            '非表示のリストの設定＆リスト作る為の条件指定
            For Each dr As Hts.Data2025.HtsC20MeisaiData.M_HtsC20MeisaiRow In c20MeisaiRows
                Dim _PrintShijiManualSettingInfo As New PrintShijiManualSettingInfo()

                ' The first two characters of the code are compared with the previous row's. The
                ' first row never matches the empty starting value, so it always shows the
                ' prefecture name. Later rows of the same prefecture show only the municipality
                ' name after padding.
                If tmpTodofuken = dr.ShikuchosonCode.Substring(0, 2) Then
                    _PrintShijiManualSettingInfo.FormName = "　　　　　　  " & dr.ShichosonName
                ElseIf dr.TodofukenName.Length = 4 Then
                    _PrintShijiManualSettingInfo.FormName = dr.TodofukenName & "　" & dr.ShichosonName
                Else
                    _PrintShijiManualSettingInfo.FormName = dr.TodofukenName & "　 " & dr.ShichosonName
                End If
                _PrintShijiManualSettingInfo.ClassNameOmote = m_EditClassName
                _PrintShijiManualSettingInfo.ClassNameUra = ""
                _PrintShijiManualSettingInfo.TeishutsuUse = True
                ' Jumen is disabled here, matching the hidden Jumen column below and the JumenBusu
                ' of 0 that F10 saves.
                _PrintShijiManualSettingInfo.JumenUse = False
                _PrintShijiManualSettingInfo.Etc1Use = True
                _PrintShijiManualSettingInfo.Etc2Use = True
                _PrintShijiManualSettingInfo.HikaeUse = True
                _PrintShijiManualSettingInfo.JimushoHikaeUse = True
                _PrintShijiManualSettingInfo.IsActiveReports = False
                _PrintShijiManualSettingInfo.GroupCode = m_C20GroupCode

                ' The array grows by one slot per row: it is created with length 1 on the first
                ' row, then resized to Length + 1. After three detail rows it holds three entries
                ' in code order.
                If mPrintShijiManualSettingInfo Is Nothing Then
                    ReDim Preserve mPrintShijiManualSettingInfo(0)
                Else
                    ReDim Preserve mPrintShijiManualSettingInfo(mPrintShijiManualSettingInfo.Length)
                End If
                mPrintShijiManualSettingInfo(mPrintShijiManualSettingInfo.Length - 1) = _PrintShijiManualSettingInfo

                ShikuchosonCodes.Add(dr.ShikuchosonCode)

                tmpTodofuken = dr.ShikuchosonCode.Substring(0, 2)

                msb.Append("'" & dr.ShikuchosonCode & "',")

            Next

            ' With no detail rows the method returns here, before the IN list is closed and before
            ' the column visibility and captions below are set.
            If mPrintShijiManualSettingInfo Is Nothing OrElse mPrintShijiManualSettingInfo.Length = 0 Then Exit Sub

            'リストビジネスロジックより印刷リストを設定する
            GetReportList(mPrintShijiManualSettingInfo, False)

            '2.印刷部数ヒモ付き登録済みのデータを除外
            If .M_HtsChihoOutputSettei.Rows.Count > 0 Then
                ' Drops the trailing comma before closing the list, for example "IN
                ' ('01100','01202'," becomes "IN ('01100','01202')". The early return above
                ' guarantees at least one code.
                msb.Remove(msb.Length - 1, 1)
                msb.Append(")")

                ' Selects this group's saved rows whose municipality no longer appears in the
                ' detail table.
                settingRows = CType(.M_HtsChihoOutputSettei.Select(msb.ToString()), Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())

                '2.上記該当データ（ヒモ付き登録済みの）は一旦削除
                If settingRows.Length > 0 Then
                    ' After removal, the remaining rows of every group are renumbered from 1 in
                    ' table order, so saved rows with MeisaiID 1, 2, 3 that lose row 2 become 1,
                    ' 2. The result is saved only when something was removed.
                    For cntfind As Integer = 0 To settingRows.Length - 1
                        .M_HtsChihoOutputSettei.RemoveM_HtsChihoOutputSetteiRow(settingRows(cntfind))
                    Next
                    Dim data As Integer = 1

                    For Each dr As Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow In .M_HtsChihoOutputSettei.Rows
                        dr.MeisaiID = data
                        data += 1
                    Next

                    map.SaveBusu(UserContext, afterMap)
                End If
            End If

            'データセットの内容にあわせ、追加で表示する
            If .M_HtsChihoOutputSettei.Rows.Count > 0 Then
                ' Each sheet row looks up the saved row for its code. Rows with no saved settings
                ' keep whatever GetReportList put in their cells.
                Dim listSheet As JalnorexSheet = ReportListSheet
                'INDEXからリストにADD
                For row As Integer = 0 To listSheet.Rows.Count - 1

                    ' １行目のアウトプット情報取得
                    settingRows = CType(.M_HtsChihoOutputSettei.Select("GroupCode = 'HtsChihoC20' AND ShikuchosonCode = '" & NullReplace.NStr(ShikuchosonCodes.Item(row)) & "'"), Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())

                    If settingRows.Length > 0 Then
                        ' 部数の設定
                        listSheet(4, row).Value = settingRows(0).TeishutsuBusu
                        listSheet(6, row).Value = settingRows(0).Etc1Busu
                        listSheet(7, row).Value = settingRows(0).Etc2Busu
                        listSheet(8, row).Value = settingRows(0).HikaeBusu
                        listSheet(9, row).Value = settingRows(0).JimushoHikaeBusu
                    End If
                Next
            End If
        End With
        afterMap.Dispose()
        afterMap = Nothing
        map = Nothing

        '項目設定するため列非表示
        Me.TeishutsuVisible = True
        Me.JumenVisible = False
        Me.Etc1Visible = True
        Me.Etc2Visible = True
        Me.HikaeVisible = True
        Me.JimushoHikaeVisible = True

        '列見出し_変更
        Me.Etc1Caption = "入力用"
        Me.Etc1Font = New Font("ＭＳ ゴシック", 9, FontStyle.Regular, GraphicsUnit.Point)

        Me.Etc2Caption = "写し用"
        Me.Etc1Font = New Font("ＭＳ ゴシック", 9, FontStyle.Regular, GraphicsUnit.Point)

    End Sub

    ''' <summary>
    ''' F10キー：部数保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoCx20Output_F10KeyDown() Handles Me.F10KeyDown

        ' A fresh read of the saved settings. It is used only to carry over rows of groups other
        ' than HtsChihoC20.
        Dim map As New HtsShinkokushoChihoCx20OutputBusinessLogicGW()
        Dim afterMap As HtsShinkokushoChihoCx20OutputResultData = map.GetData(UserContext)

        Dim ReportListSheet As JalnorexSheet = Me.ReportListSheet

        Dim afterData As New HtsShinkokushoChihoCx20OutputResultData
        Dim settingRows As Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow()
        Dim addRowData As Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow
        Dim MeisaiIDCount As Integer = 1

        ' When the list sheet has focus, a key action is issued on it before the cell values are
        ' read below.
        If Me.ActiveControl Is ReportListSheet Then ReportListSheet.KeyAction(CType(16, GrapeCity.Win.ElTabelle.KeyAction))

        'ｸﾞﾙｰﾌﾟがHtsChihoC20以外のデータを引き継ぐ（開始）
        If afterMap.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Rows.Count > 0 Then
            ' Other groups' rows are copied in MeisaiID order and renumbered from 1. This group's
            ' old rows are not copied, so the sheet fully replaces them.
            settingRows = CType(afterMap.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Select("NOT GroupCode='HtsChihoC20'", "MeisaiID ASC"), Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())
            For AftercntFin As Integer = 0 To settingRows.Length - 1
                addRowData = afterData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.NewM_HtsChihoOutputSetteiRow
                addRowData.ItemArray = settingRows(AftercntFin).ItemArray
                addRowData.MeisaiID = MeisaiIDCount
                afterData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.AddM_HtsChihoOutputSetteiRow(addRowData)
                MeisaiIDCount += 1
            Next
            afterMap.Dispose()
            afterMap = Nothing
        End If

        'ｸﾞﾙｰﾌﾟがHtsChihoC20以外のデータを引き継ぐ（終了）

        For i As Integer = 0 To ReportListSheet.Rows.Count - 1
            addRowData = afterData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.NewM_HtsChihoOutputSetteiRow
            addRowData.JimushoID = UserContext.JimushoID
            addRowData.NaibuID = UserContext.Komonsaki.NaibuID
            addRowData.MeisaiID = MeisaiIDCount
            addRowData.GroupCode = m_C20GroupCode
            ' The prefecture code is the first two characters of the municipality code, the same
            ' prefix SetReportList uses to group rows.
            addRowData.TodofukenCode = NullReplace.NStr(ShikuchosonCodes.Item(i)).Substring(0, 2)
            addRowData.ShikuchosonCode = NullReplace.NStr(ShikuchosonCodes.Item(i))
            ' Each count is read from the same column F9 prints from, with an empty cell saved as
            ' 0.
            addRowData.TeishutsuBusu = NullReplace.NInt(ReportListSheet(4, i).Value)
            addRowData.HikaeBusu = NullReplace.NInt(ReportListSheet(8, i).Value)
            addRowData.JimushoHikaeBusu = NullReplace.NInt(ReportListSheet(9, i).Value)
            addRowData.JumenBusu = 0
            addRowData.Etc1Busu = NullReplace.NInt(ReportListSheet(6, i).Value)
            addRowData.Etc2Busu = NullReplace.NInt(ReportListSheet(7, i).Value)
            afterData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.AddM_HtsChihoOutputSetteiRow(addRowData)
            MeisaiIDCount += 1
        Next

        '部数登録を保存する
        map.SaveBusu(UserContext, afterData)

        afterData.Dispose()
        afterData = Nothing
        map = Nothing
    End Sub

    ''' <summary>
    ''' F12キー：終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoCx20Output_F12KeyDown() Handles Me.F12KeyDown
        Try
            '画面を閉じる
            Me.Close()
        Catch ex As Exception
            '例外が発生した時の処理
            Framework.UI.UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' Shift+F12キー：全終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoCx20Output_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            '画面を閉じる
            Framework.UI.FormController.Instance.AllClose()
        Catch ex As Exception
            '例外が発生した時の処理
            Framework.UI.UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' 提出年月日設定処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTeishutsuYear_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTeishutsuYear.Leave, txtTeishutsuMonth.Leave, txtTeishutsuDay.Leave
        If Dateflg = False Then
            ' An empty or zero year is written back through IIf and CType to Integer.
            Me.txtTeishutsuYear.CalculateValue = CType(IIf(Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue) = 0, Nothing, Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue)), Integer)
            ' A month above 12 or a day above 31 is reset to 0, so 13 becomes 0 and 32 becomes 0.
            ' Values within range are kept as they are.
            Me.txtTeishutsuMonth.CalculateValue = CType(IIf(Convert.ToInt32(Me.txtTeishutsuMonth.CalculateValue) > 12, 0, Convert.ToInt32(Me.txtTeishutsuMonth.CalculateValue)), Integer)
            Me.txtTeishutsuDay.CalculateValue = CType(IIf(Convert.ToInt32(Me.txtTeishutsuDay.CalculateValue) > 31, 0, Convert.ToInt32(Me.txtTeishutsuDay.CalculateValue)), Integer)
        Else
            ' This path runs once after F9 rejects the month or day: only the year is rewritten,
            ' so the rejected month and day stay visible, and the flag is cleared.
            Me.txtTeishutsuYear.CalculateValue = CType(IIf(Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue) = 0, Nothing, Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue)), Integer)
            Dateflg = False
        End If
    End Sub

    '2021/09/20 add 自動出力対応　s

    ''' <summary>
    ''' 自動出力
    ''' </summary>
    ''' <param name="className"></param>
    ''' <param name="data"></param>
    ''' <remarks></remarks>
    Public Overloads Sub ReportStartCallingAuto(ByVal className As String, _
                      ByVal data As DataSet)

        ' Forces preview mode, so output requested through this entry point is previewed rather
        ' than printed.
        Me.optPreview.Checked = True

        ' Builds the list from the "HtsShityoson" entry rather than from the per-municipality
        ' entries SetReportList creates.
        GetReportList(New String() {"HtsShityoson"})

        ' 面倒なので、すべての行を非表示に
        AllRowHidden()

        ' 指定された行だけ表示
        RowHidden(className) = False

        Me.JimushoHikaeVisible = False
        Me.HikaeVisible = False

        Dim _PrintShijiDataInfo As New Framework.Report.Engine.PrintShijiDataInfo()
        ' The caller's DataSet is passed straight through, one entry keyed by className. The
        ' ReportData and date checks that F9 uses are not involved.
        _PrintShijiDataInfo.Add(className, data, Nothing)

        MyBase.ReportStartCallingAuto(_PrintShijiDataInfo)

    End Sub

    ''' <summary>
    ''' すべての行を非表示にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllRowHidden()
        ' Hides the rows keyed by m_EditClassName, which are the only rows this form adds itself.
        RowHidden(m_EditClassName) = True
    End Sub

    '2021/09/20 add 自動出力対応　e

    ''' <summary>
    ''' ファンクションキーの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()
        '各ファンクションキーを初期表示に戻す
        Me.uclFunction.F1Enabled = True
        Me.uclFunction.F1KeyText = "ヘルプ"
        Me.uclFunction.F2Enabled = True
        ' The F-key labels set here are the ones this form exposes. F9, F10, F12 and Shift+F12 are
        ' handled in this class.
        Me.uclFunction.F2KeyText = "部数加算"
        Me.uclFunction.F3Enabled = True
        Me.uclFunction.F3KeyText = "部数ｸﾘｱ"
        Me.uclFunction.F4Enabled = False
        Me.uclFunction.F4KeyText = ""
        Me.uclFunction.F5Enabled = True
        Me.uclFunction.F5KeyText = "プリンタ"
        Me.uclFunction.F6Enabled = False
        Me.uclFunction.F6KeyText = ""
        Me.uclFunction.F7Enabled = True
        Me.uclFunction.F7KeyText = "項目設定"
        Me.uclFunction.F8Enabled = True
        Me.uclFunction.F8KeyText = "位置調整"
        Me.uclFunction.F9Enabled = True
        Me.uclFunction.F9KeyText = "出力開始"
        Me.uclFunction.F10Enabled = True
        Me.uclFunction.F10KeyText = "部数保存"
        Me.uclFunction.F11Enabled = False
        Me.uclFunction.F11KeyText = ""
        Me.uclFunction.F12Enabled = True
        Me.uclFunction.F12KeyText = "終了"

        'シフトキーを押している間に有効になるファンクションキーの制御を行う。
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

        '笑顔シート向け設定変更
        Me.ReportListSheet.ImeMode = Windows.Forms.ImeMode.Disable
        ' Checked during Load before optFormPrint is selected, so the two page options are enabled
        ' only if optPrintOut was already checked at that point.
        If optPrintOut.Checked Then
            Me.optSinglePage.Enabled = True
            Me.optMultiPage.Enabled = True
        End If
    End Sub

End Class
