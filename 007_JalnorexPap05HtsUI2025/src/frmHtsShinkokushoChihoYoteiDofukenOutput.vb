Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> _
Public Class frmHtsShinkokushoChihoYoteiDofukenOutput
    Inherits Jalnorex.Pap05.Framework.Report.Engine.frmFwkPrintShijiBase

    ''' <summary>
    ''' Report edit class names; each is set as ClassNameOmote of a list row and passed to
    ''' PrintOutputInfos.Add when that row is printed.
    ''' </summary>
    Private Const HtsYoteiDofukenEdit As String = "HtsYoteiDofukenEdit"
    ''' <summary>
    ''' Group codes stored in the saved copy-count settings. The filter strings in SetReportList
    ''' repeat these literals, so a change here must be made there too.
    ''' </summary>
    Private Const HtsYoteiDofukenGroupCode As String = "HtsYoteiDofuken"

    Private Const HtsYoteiDofukenSono2Edit As String = "HtsYoteiDofukenSono2Edit"
    Private Const HtsYoteiDofukenSono2GroupCode As String = "HtsYoteiDofukenSono2"

    Private Const HtsYoteiDofukenSono2JiyoEdit As String = "HtsYoteiDofukenSono2JiyoEdit"
    Private Const HtsYoteiDofukenSono2JiyoGroupCode As String = "HtsYoteiDofukenSono2Jiyo"

    ''' <summary>
    ''' Set when F9 rejects an out-of-range month or day. The next Leave of a date box then keeps
    ''' those values for correction instead of zeroing them, and clears the flag.
    ''' </summary>
    Private Dateflg As Boolean = False

    ''' <summary>
    ''' Prefecture codes in the same order as the list rows. In the non-"0" case each code appears
    ''' twice in a row, once for the main row and once for its 次葉 row. It is filled only by
    ''' SetReportList.
    ''' </summary>
    Private TodofukenCodes As New ArrayList

    Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ' ReportDataHolder プロパティ
    Public ReadOnly Property ReportDataHolder() As HtsReportDataHolder
        Get
            ' The base DataHolder must be an HtsReportDataHolder; CType throws
            ' InvalidCastException otherwise.
            Return CType(Me.DataHolder, HtsReportDataHolder)
        End Get
    End Property

    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            InitFunctionButton()
            SetReportList()

            ' Editing any date part clears the error marks that F9 may have set on the year, month
            ' and day boxes.
            AddHandler txtTeishutsuYear.ValueChanged, AddressOf setBackColor
            AddHandler txtTeishutsuMonth.ValueChanged, AddressOf setBackColor
            AddHandler txtTeishutsuDay.ValueChanged, AddressOf setBackColor

            Dim nowdate As Date = Date.Now
            ' Defaults the era box and year to today in the Japanese calendar; month and day are
            ' left for the user to enter.
            txtTeishutsuGengo.Value = nowdate
            txtTeishutsuYear.Value = New DateUtil().ToJapaneseEra(nowdate).Year

        Catch ex As Exception
            ' Any failure during setup only shows a message, so the form can open with a partial
            ' list.
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shared ValueChanged handler for the year, month and day boxes. It clears the error marks on
    ''' those three boxes only, not on the era box.
    ''' </summary>
    Private Sub setBackColor(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtTeishutsuYear.ClearError()
        txtTeishutsuMonth.ClearError()
        txtTeishutsuDay.ClearError()
    End Sub
#Region "F1キー～F12キー"

    ''' <summary>
    ''' Enables only F1-F3, F5, F7-F10, F12, Shift+F1 and Shift+F12, and sets their captions. Each
    ''' disabled key gets an empty caption.
    ''' </summary>
    Private Sub InitFunctionButton()
        'Function キー情報
        With Me.uclFunction
            .F1Enabled = True
            .F1KeyText = "ヘルプ"
            .F2Enabled = True
            .F2KeyText = "部数加算"
            .F3Enabled = True
            .F3KeyText = "部数ｸﾘｱ"
            .F4Enabled = False
            .F4KeyText = String.Empty
            .F5Enabled = True
            .F5KeyText = "プリンタ"
            .F6Enabled = False
            .F6KeyText = String.Empty
            .F7Enabled = True
            .F7KeyText = "項目設定"
            .F8Enabled = True
            .F8KeyText = "位置調整"
            .F9Enabled = True
            .F9KeyText = "出力開始"
            .F10Enabled = True
            .F10KeyText = "部数保存"
            .F11Enabled = False
            .F11KeyText = String.Empty
            .F12Enabled = True
            .F12KeyText = "終了"
            .SF1Enabled = True
            .SF1KeyText = "項目ﾍﾙﾌﾟ"
            .SF2Enabled = False
            .SF2KeyText = String.Empty
            .SF3Enabled = False
            .SF3KeyText = String.Empty
            .SF4Enabled = False
            .SF4KeyText = String.Empty
            .SF5Enabled = False
            .SF5KeyText = String.Empty
            .SF6Enabled = False
            .SF6KeyText = String.Empty
            .SF7Enabled = False
            .SF7KeyText = String.Empty
            .SF8Enabled = False
            .SF8KeyText = String.Empty
            .SF9Enabled = False
            .SF9KeyText = String.Empty
            .SF10Enabled = False
            .SF10KeyText = String.Empty
            .SF11Enabled = False
            .SF11KeyText = String.Empty
            .SF12Enabled = True
            .SF12KeyText = "全終了"
        End With
        ' Keeps the input method off in the list, where the cells take copy counts.
        ReportListSheet.ImeMode = System.Windows.Forms.ImeMode.Disable
    End Sub

    ''' <summary>
    ''' Builds the list rows from the report data holder and drops saved settings for prefectures no
    ''' longer present. It then copies saved counts into the list and sets the visible count columns
    ''' and captions. JigyoYoshikiKbn "0" selects the single-form layout; any other value selects
    ''' the main-plus-次葉 layout.
    ''' </summary>
    Private Sub SetReportList()
        Dim YoteiDofukenData() As Hts.Data2025.HtsYoteiDofukenData.M_HtsYoteiDofukenRow
        Dim YoteiDofukenSono2Data() As Hts.Data2025.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row
        Dim YoteiDofukenSono2JiyoData() As Hts.Data2025.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow
        Dim PrintShijiManualInfos() As PrintShijiManualSettingInfo

        Dim BusuSetteiRows() As Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow

        Dim BusuResultData As Hts.Data2025.HtsChihoOutputSetteiData

        Dim Gw As New Hts.UI.ServiceGateway2025.HtsShinkokushoYoteiOutputBusinessLogicGW
        Dim OutputResultData As Hts.Data2025.HtsShinkokushoYoteiOutputResultData
        ' This fresh gateway read supplies both JigyoYoshikiKbn and the saved copy-count settings.
        ' The prefecture rows themselves come from ReportDataHolder.
        OutputResultData = Gw.GetData(UserContext)

        '作業区分の取得
        If OutputResultData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            YoteiDofukenData = CType(ReportDataHolder.HtsYoteiDofukenData.M_HtsYoteiDofuken.Select("", "TodofukenCode ASC"), Hts.Data2025.HtsYoteiDofukenData.M_HtsYoteiDofukenRow())
        Else
            '変更の場合
            YoteiDofukenSono2Data = CType(ReportDataHolder.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Select("", "TodofukenCode ASC"), Hts.Data2025.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row())
            ' The 次葉 rows are later read by the same index as the Sono2 rows. Both tables must
            ' therefore hold the same prefectures so that, sorted by code, they line up one to
            ' one.
            YoteiDofukenSono2JiyoData = CType(ReportDataHolder.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Select("", "TodofukenCode ASC"), Hts.Data2025.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow())
        End If

        ' Collects a filter that matches this form's saved settings whose prefecture is not in the
        ' current list; the code list is closed after the loops.
        Dim builder As New System.Text.StringBuilder
        '作業区分の取得
        If OutputResultData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            builder.Append("GroupCode='HtsYoteiDofuken' AND NOT TodofukenCode IN (")
        Else
            builder.Append("(GroupCode='HtsYoteiDofukenSono2' OR GroupCode='HtsYoteiDofukenSono2Jiyo') AND NOT TodofukenCode IN (")
        End If

        BusuResultData = OutputResultData.HtsChihoOutputSetteiData

        '作業区分の取得
        If OutputResultData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then

            ' One list row per prefecture in the "0" layout.
            For Each row As Hts.Data2025.HtsYoteiDofukenData.M_HtsYoteiDofukenRow In YoteiDofukenData

                Dim PrintShijiManualInfo As New PrintShijiManualSettingInfo
                PrintShijiManualInfo.FormName = row.TodofukenName

                PrintShijiManualInfo.ClassNameOmote = HtsYoteiDofukenEdit
                PrintShijiManualInfo.ClassNameUra = ""
                PrintShijiManualInfo.TeishutsuUse = True
                PrintShijiManualInfo.JumenUse = False
                PrintShijiManualInfo.Etc1Use = True
                PrintShijiManualInfo.Etc2Use = True
                PrintShijiManualInfo.HikaeUse = True
                PrintShijiManualInfo.JimushoHikaeUse = True
                ' Each row's settings mark which count columns it uses. Jumen is never used here,
                ' and ActiveReports is off.
                PrintShijiManualInfo.IsActiveReports = False

                PrintShijiManualInfo.GroupCode = HtsYoteiDofukenGroupCode

                ' The array grows by one element per row with ReDim Preserve. It starts from
                ' Nothing, so the first row needs a one-element array.
                If PrintShijiManualInfos Is Nothing Then
                    ReDim Preserve PrintShijiManualInfos(0)
                Else
                    ReDim Preserve PrintShijiManualInfos(PrintShijiManualInfos.Length)
                End If
                PrintShijiManualInfos(PrintShijiManualInfos.Length - 1) = PrintShijiManualInfo
                TodofukenCodes.Add(row.TodofukenCode)

                ' Each code is appended as a quoted item followed by a comma; the last comma is
                ' removed before use.
                builder.Append("'" & row.TodofukenCode & "',")

            Next
        Else
            For i As Integer = 0 To YoteiDofukenSono2Data.Length - 1
                Dim PrintShijiManualInfo As New PrintShijiManualSettingInfo
                PrintShijiManualInfo.FormName = YoteiDofukenSono2Data(i).TodofukenName

                PrintShijiManualInfo.ClassNameOmote = HtsYoteiDofukenSono2Edit
                PrintShijiManualInfo.ClassNameUra = ""
                PrintShijiManualInfo.TeishutsuUse = True
                PrintShijiManualInfo.JumenUse = False
                PrintShijiManualInfo.Etc1Use = True
                PrintShijiManualInfo.Etc2Use = True
                PrintShijiManualInfo.HikaeUse = True
                PrintShijiManualInfo.JimushoHikaeUse = True
                PrintShijiManualInfo.IsActiveReports = False

                PrintShijiManualInfo.GroupCode = HtsYoteiDofukenSono2GroupCode

                If PrintShijiManualInfos Is Nothing Then
                    ReDim Preserve PrintShijiManualInfos(0)
                Else
                    ReDim Preserve PrintShijiManualInfos(PrintShijiManualInfos.Length)
                End If
                PrintShijiManualInfos(PrintShijiManualInfos.Length - 1) = PrintShijiManualInfo
                TodofukenCodes.Add(YoteiDofukenSono2Data(i).TodofukenCode)

                builder.Append("'" & YoteiDofukenSono2Data(i).TodofukenCode & "',")

                ' Second row for the same prefecture, built from the 次葉 table at the same index.
                PrintShijiManualInfo = New PrintShijiManualSettingInfo
                '４文字以外の場合の処理（アドホック)
                If YoteiDofukenSono2JiyoData(i).TodofukenName.Length = 4 Then
                    PrintShijiManualInfo.FormName = YoteiDofukenSono2JiyoData(i).TodofukenName & "　(次葉)"
                Else
                    PrintShijiManualInfo.FormName = YoteiDofukenSono2JiyoData(i).TodofukenName & "　 (次葉)"
                End If

                PrintShijiManualInfo.ClassNameOmote = HtsYoteiDofukenSono2JiyoEdit
                PrintShijiManualInfo.ClassNameUra = ""
                PrintShijiManualInfo.TeishutsuUse = True
                PrintShijiManualInfo.JumenUse = False
                ' Continuation rows do not use the Etc1 (入力用) count; the count loading below also
                ' skips column 6 for them.
                PrintShijiManualInfo.Etc1Use = False
                PrintShijiManualInfo.Etc2Use = True
                PrintShijiManualInfo.HikaeUse = True
                PrintShijiManualInfo.JimushoHikaeUse = True
                PrintShijiManualInfo.IsActiveReports = False

                PrintShijiManualInfo.GroupCode = HtsYoteiDofukenSono2JiyoGroupCode

                ' No Nothing check is needed, because the main row for this prefecture has just
                ' been added.
                ReDim Preserve PrintShijiManualInfos(PrintShijiManualInfos.Length)
                PrintShijiManualInfos(PrintShijiManualInfos.Length - 1) = PrintShijiManualInfo
                TodofukenCodes.Add(YoteiDofukenSono2Data(i).TodofukenCode)
            Next
        End If

        ' With no prefecture rows, the method returns before building the list. The filter would
        ' then have an empty code list, and the visibility and captions are left unset.
        If PrintShijiManualInfos Is Nothing OrElse PrintShijiManualInfos.Length = 0 Then
            Return
        End If

        ' Hands the row settings to the base form, which builds the list sheet from them.
        GetReportList(PrintShijiManualInfos, False)

        If BusuResultData.M_HtsChihoOutputSettei.Rows.Count > 0 Then
            builder.Remove(builder.Length - 1, 1)
            builder.Append(")")
            ' Matches this form's saved settings whose prefecture is no longer in the data;
            ' settings of other groups are not matched.
            BusuSetteiRows = CType(BusuResultData.M_HtsChihoOutputSettei.Select(builder.ToString), Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())
            If BusuSetteiRows.Length > 0 Then
                For i As Integer = 0 To BusuSetteiRows.Length - 1
                    ' The typed Remove method takes the rows out of the table, so the renumbering
                    ' loop below sees only the rows that remain.
                    BusuResultData.M_HtsChihoOutputSettei.RemoveM_HtsChihoOutputSetteiRow(BusuSetteiRows(i))
                Next
                ' MeisaiID is renumbered 1, 2, 3... over all remaining rows in table order,
                ' closing the gaps left by the removed rows. The result is saved at once, and only
                ' when something was removed.
                Dim no As Integer = 1
                For Each row As Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow In BusuResultData.M_HtsChihoOutputSettei.Rows
                    row.MeisaiID = no
                    no += 1
                Next
                Gw.SaveBusu(UserContext, OutputResultData)
            End If
        End If

        'F7で設定した内容を一覧に表示する
        If BusuResultData.M_HtsChihoOutputSettei.Rows.Count > 0 Then
            ' Copies saved counts into list columns 4 (提出), 6 (Etc1), 7 (Etc2), 8 (控) and 9
            ' (事務所控). The lookup matches group and prefecture code by list row index. Rows with no
            ' saved setting keep their current values.
            With CType(ReportListSheet, JalnorexSheet)
                For i As Integer = 0 To .Rows.Count - 1
                    '作業区分の取得
                    If OutputResultData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                        BusuSetteiRows = CType(BusuResultData.M_HtsChihoOutputSettei.Select("GroupCode = '" & HtsYoteiDofukenGroupCode & "' AND TodofukenCode = '" & NullReplace.NStr(TodofukenCodes(i)) & "'"), Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())
                        If BusuSetteiRows.Length > 0 Then
                            .Item(4, i).Value = BusuSetteiRows(0).TeishutsuBusu
                            .Item(6, i).Value = BusuSetteiRows(0).Etc1Busu
                            .Item(7, i).Value = BusuSetteiRows(0).Etc2Busu
                            .Item(8, i).Value = BusuSetteiRows(0).HikaeBusu
                            .Item(9, i).Value = BusuSetteiRows(0).JimushoHikaeBusu
                        End If
                    Else
                        ' In the main-plus-次葉 layout, the current index is the main row of a pair.
                        BusuSetteiRows = CType(BusuResultData.M_HtsChihoOutputSettei.Select("GroupCode = '" & HtsYoteiDofukenSono2GroupCode & "' AND TodofukenCode = '" & NullReplace.NStr(TodofukenCodes(i)) & "'"), Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())
                        If BusuSetteiRows.Length > 0 Then
                            .Item(4, i).Value = BusuSetteiRows(0).TeishutsuBusu
                            .Item(6, i).Value = BusuSetteiRows(0).Etc1Busu
                            .Item(7, i).Value = BusuSetteiRows(0).Etc2Busu
                            .Item(8, i).Value = BusuSetteiRows(0).HikaeBusu
                            .Item(9, i).Value = BusuSetteiRows(0).JimushoHikaeBusu
                        End If

                        ' Moves the index onto the paired 次葉 row. The For statement's own step
                        ' then lands on the next pair's main row. For example, rows 0 and 1 are
                        ' filled in one pass and the next pass starts at 2. This relies on the
                        ' list holding complete pairs.
                        i += 1

                        BusuSetteiRows = CType(BusuResultData.M_HtsChihoOutputSettei.Select("GroupCode = '" & HtsYoteiDofukenSono2JiyoGroupCode & "' AND TodofukenCode = '" & NullReplace.NStr(TodofukenCodes(i)) & "'"), Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())
                        If BusuSetteiRows.Length > 0 Then
                            .Item(4, i).Value = BusuSetteiRows(0).TeishutsuBusu
                            ' Column 6 is not filled for 次葉 rows, since they do not use Etc1.
                            .Item(7, i).Value = BusuSetteiRows(0).Etc2Busu
                            .Item(8, i).Value = BusuSetteiRows(0).HikaeBusu
                            .Item(9, i).Value = BusuSetteiRows(0).JimushoHikaeBusu
                        End If
                    End If
                Next
            End With
        End If

        ' The gateway result is only needed during setup, so it is released here.
        OutputResultData.Dispose()
        OutputResultData = Nothing
        Gw = Nothing

        ' Shows every count column except 受面 and labels Etc1 and Etc2 as 入力用 and 写し用.
        TeishutsuVisible = True
        JumenVisible = False
        Etc1Visible = True
        Etc2Visible = True
        HikaeVisible = True
        JimushoHikaeVisible = True
        Etc1Caption = "入力用"
        Etc1Font = New Font("ＭＳ ゴシック", 9, FontStyle.Regular, GraphicsUnit.Point)
        Etc2Caption = "写し用"
        Etc1Font = New Font("ＭＳ ゴシック", 9, FontStyle.Regular, GraphicsUnit.Point)

    End Sub

    ''' <summary>
    ''' F9 checks the submission date, then builds one output entry per form kind for each list row
    ''' that has any nonzero count, and starts printing. JigyoYoshikiKbn is read again from a fresh
    ''' gateway call; the result is disposed in Finally.
    ''' </summary>
    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
        Dim Gw As New Hts.UI.ServiceGateway2025.HtsShinkokushoYoteiOutputBusinessLogicGW
        Dim resultData As Hts.Data2025.HtsShinkokushoYoteiOutputResultData
        resultData = Gw.GetData(UserContext)

        Try 'JalnorexExceptionHandling発火ポイント
            Dim TodofukenData As Hts.Data2025.HtsYoteiDofukenData
            Dim S2TodofukenData As Hts.Data2025.HtsYoteiDofukenSono2Data
            Dim SJTodofukenData As Hts.Data2025.HtsYoteiDofukenSono2JiyoData
            ' Working datasets that receive one prefecture's row at a time. They are cleared at
            ' the top of each list row so a merge carries only that row's prefecture.
            Dim CopyTodofukenData As New Hts.Data2025.HtsYoteiDofukenData
            Dim CopyS2TodofukenData As New Hts.Data2025.HtsYoteiDofukenSono2Data
            Dim CopySJTodofukenData As New Hts.Data2025.HtsYoteiDofukenSono2JiyoData

            Dim PrintOutputInfos As New OutputInfoCollection
            Dim messageInfo As New MessageInfoData
            Dim service As New FwkMessageInfoLogicGW

            Dim teishutsuDate As Date
            Dim du As New DateUtil


            ' Clears earlier error marks on all four date boxes before checking again.
            txtTeishutsuGengo.ClearError()
            txtTeishutsuYear.ClearError()
            txtTeishutsuMonth.ClearError()
            txtTeishutsuDay.ClearError()

            ' Conversion is tried only when era, year, month and day are all positive. A
            ' FormatException from ToChristianEra marks all four boxes, shows the ID_ERR_DATE
            ' message and stops.
            If 0 < txtTeishutsuGengo.EraNumber AndAlso 0 < txtTeishutsuYear.CalculateValue AndAlso 0 < txtTeishutsuMonth.CalculateValue AndAlso 0 < txtTeishutsuDay.CalculateValue Then
                Try
                    Dim alternatingEra As Integer = txtTeishutsuGengo.EraNumber
                    Dim alternatingYear As Integer = CInt(txtTeishutsuYear.CalculateValue)
                    Dim alternatingMonth As Integer = CInt(txtTeishutsuMonth.CalculateValue)
                    Dim alternatingDay As Integer = CInt(txtTeishutsuDay.CalculateValue)

                    ' teishutsuDate is computed here only to check the date; the report receives
                    ' the separate parts set on ReportHolder below.
                    teishutsuDate = du.ToChristianEra(alternatingEra, alternatingYear, alternatingMonth, alternatingDay)

                Catch ice As InvalidCastException
                    '処理なし
                Catch fe As FormatException
                    'データの妥当性が確認できなかったとき
                    txtTeishutsuGengo.SetError()
                    txtTeishutsuYear.SetError()
                    txtTeishutsuMonth.SetError()
                    txtTeishutsuDay.SetError()
                    messageInfo = service.GetMessageInfo(UserContext, "ID_ERR_DATE", "", "", "", "", "", "")
                    UIUtil.ShowErrorMessage(messageInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                    txtTeishutsuYear.Focus()
                    Exit Sub

                End Try

            ElseIf 12 < txtTeishutsuMonth.CalculateValue OrElse 31 < txtTeishutsuDay.CalculateValue Then
                If 12 < txtTeishutsuMonth.CalculateValue Then
                    txtTeishutsuMonth.SetError()
                ElseIf 31 < txtTeishutsuDay.CalculateValue Then
                    txtTeishutsuDay.SetError()
                End If

                messageInfo = service.GetMessageInfo(UserContext, "ID_ERR_DATE", "", "", "", "", "", "")
                UIUtil.ShowErrorMessage(messageInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

                ' Tells the Leave handler to keep the bad month or day instead of zeroing it on
                ' the next focus change.
                Dateflg = True
                txtTeishutsuYear.Focus()
                Exit Sub
            End If

            '-------------------------------------
            ' 帳票に送るパラメータをセットする
            '-------------------------------------
            ' データの作成
            TodofukenData = ReportDataHolder.HtsYoteiDofukenData
            S2TodofukenData = ReportDataHolder.HtsYoteiDofukenSono2Data
            SJTodofukenData = ReportDataHolder.HtsYoteiDofukenSono2JiyoData

            Dim KomonsakiData As Hts.Data2025.CmmKomonsakiInfoData = ReportDataHolder.CmmKomonsakiInfoData
            Dim HtsBasicInfoData As Hts.Data2025.HtsBasicInfoData = ReportDataHolder.HtsBasicInfoData
            Dim CmmKomonsakiKeiriTantoshaData As Hts.Data2025.CmmKomonsakiKeiriTantoshaData = ReportDataHolder.CmmKomonsakiKeiriTantoshaData
            Dim HtsChihoBasicInfoData As Hts.Data2025.HtsChihoBasicInfoData = ReportDataHolder.HtsChihoBasicInfoData
            Dim HtsJigyoshoInfoData As Hts.Data2025.HtsJigyoshoInfoData = ReportDataHolder.HtsJigyoshoInfoData
            Dim ReportHolder As New Hts.Data2025.HtsReportDataHolderData

            ' One ReportHolder, carrying the submission date parts and the print-kind option, is
            ' shared by every output entry.
            ReportHolder.TeishutsuEra = txtTeishutsuGengo.Era
            ReportHolder.TeishutsuYear = CInt(txtTeishutsuYear.CalculateValue)
            ReportHolder.TeishutsuMonth = CInt(txtTeishutsuMonth.CalculateValue)
            ReportHolder.TeishutsuDay = CInt(txtTeishutsuDay.CalculateValue)
            ' PrintKbn is true only when optKomokuPrint1 is selected.
            If optKomokuPrint1.Checked Then
                ReportHolder.PrintKbn = True
            Else
                ReportHolder.PrintKbn = False
            End If

            '-------------------------------------
            ' 帳票出力状態をみて、出力判定を行う
            '-------------------------------------
            With CType(ReportListSheet, JalnorexSheet)
                For i As Integer = 0 To .MaxRows - 1

                    CopyTodofukenData.Clear()
                    CopyS2TodofukenData.Clear()
                    CopySJTodofukenData.Clear()

                    ' Column 6 is read into Jumen but sent as the Other1 (入力用) form; column 7 is
                    ' the Other2 (写し用) form. Empty cells count as 0.
                    Dim Teishutsu As Integer = NullReplace.NInt(.Item(4, i).Value)
                    Dim Hikae As Integer = NullReplace.NInt(.Item(8, i).Value)
                    Dim JimushoHikae As Integer = NullReplace.NInt(.Item(9, i).Value)
                    Dim Jumen As Integer = NullReplace.NInt(.Item(6, i).Value)
                    Dim Etc2 As Integer = NullReplace.NInt(.Item(7, i).Value)

                    '印刷部数が"０"でない場合
                    If Not (Teishutsu = 0 AndAlso Hikae = 0 AndAlso JimushoHikae = 0 AndAlso Jumen = 0 AndAlso Etc2 = 0) Then
                        ' Each printed row gets a new dataset merged from the shared office,
                        ' client, contact, basic, local-tax and business-site data. Only the
                        ' prefecture table differs between rows.
                        Dim CopyData As New DataSet
                        CopyData.Merge(ReportDataHolder.CmmJimushoInfoData)
                        CopyData.Merge(KomonsakiData)
                        CopyData.Merge(CmmKomonsakiKeiriTantoshaData)
                        CopyData.Merge(HtsBasicInfoData)
                        CopyData.Merge(HtsChihoBasicInfoData)
                        CopyData.Merge(HtsJigyoshoInfoData)

                        '作業区分の取得
                        If resultData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                            Dim rows() As Hts.Data2025.HtsYoteiDofukenData.M_HtsYoteiDofukenRow
                            ' Assumes a row exists for the code; rows(0) throws if the data has
                            ' changed since the list was built. The catch below then shows a
                            ' message and nothing is printed.
                            rows = CType(TodofukenData.M_HtsYoteiDofuken.Select("TodofukenCode='" & NullReplace.NStr(TodofukenCodes(i)) & "'"), Hts.Data2025.HtsYoteiDofukenData.M_HtsYoteiDofukenRow())
                            Dim row As DataRow
                            row = CopyTodofukenData.M_HtsYoteiDofuken.NewRow
                            ' The matching row is copied by value into the cleared working table,
                            ' so the merged dataset holds just this prefecture.
                            row.ItemArray = rows(0).ItemArray
                            CopyTodofukenData.M_HtsYoteiDofuken.Rows.Add(row)
                            CopyData.Merge(CopyTodofukenData)
                            '-------------------------------------
                            ' 帳票の出力内容を設定する
                            '-------------------------------------
                            '提出用
                            PrintOutputInfos.Add(UserContext, HtsYoteiDofukenEdit, Teishutsu, ReportSyurui.TeishutuForm, CopyData, ReportHolder)
                            '入力用
                            PrintOutputInfos.Add(UserContext, HtsYoteiDofukenEdit, Jumen, ReportSyurui.Other1Form, CopyData, ReportHolder)
                            '写し用
                            PrintOutputInfos.Add(UserContext, HtsYoteiDofukenEdit, Etc2, ReportSyurui.Other2Form, CopyData, ReportHolder)
                            '控用
                            PrintOutputInfos.Add(UserContext, HtsYoteiDofukenEdit, Hikae, ReportSyurui.HikaeForm, CopyData, ReportHolder)
                            '事務所控用
                            PrintOutputInfos.Add(UserContext, HtsYoteiDofukenEdit, JimushoHikae, ReportSyurui.JimushoHikaeForm, CopyData, ReportHolder)
                        Else
                            Dim rows() As Hts.Data2025.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row
                            ' In this layout both the main and the 次葉 rows for the prefecture are
                            ' merged into the dataset. Only the forms of the kind named in column
                            ' 3 are queued.
                            rows = CType(S2TodofukenData.M_HtsYoteiDofukenSono2.Select("TodofukenCode='" & NullReplace.NStr(TodofukenCodes(i)) & "'"), Hts.Data2025.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row())
                            Dim row As DataRow
                            row = CopyS2TodofukenData.M_HtsYoteiDofukenSono2.NewRow
                            row.ItemArray = rows(0).ItemArray
                            CopyS2TodofukenData.M_HtsYoteiDofukenSono2.Rows.Add(row)
                            CopyData.Merge(CopyS2TodofukenData)
                            ' A row name without "次葉" is a main row and prints the Sono2 form.
                            If (InStrRev(NullReplace.NStr(.Item(3, i).Value), "次葉") = 0) Then
                                '-------------------------------------
                                ' 帳票の出力内容を設定する
                                '-------------------------------------
                                '提出用
                                PrintOutputInfos.Add(UserContext, HtsYoteiDofukenSono2Edit, Teishutsu, ReportSyurui.TeishutuForm, CopyData, ReportHolder)
                                '入力用
                                PrintOutputInfos.Add(UserContext, HtsYoteiDofukenSono2Edit, Jumen, ReportSyurui.Other1Form, CopyData, ReportHolder)
                                '写し用
                                PrintOutputInfos.Add(UserContext, HtsYoteiDofukenSono2Edit, Etc2, ReportSyurui.Other2Form, CopyData, ReportHolder)
                                '控用
                                PrintOutputInfos.Add(UserContext, HtsYoteiDofukenSono2Edit, Hikae, ReportSyurui.HikaeForm, CopyData, ReportHolder)
                                '事務所控用
                                PrintOutputInfos.Add(UserContext, HtsYoteiDofukenSono2Edit, JimushoHikae, ReportSyurui.JimushoHikaeForm, CopyData, ReportHolder)
                            End If

                            Dim rows2() As Hts.Data2025.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow
                            rows2 = CType(SJTodofukenData.M_HtsYoteiDofukenSono2Jiyo.Select("TodofukenCode='" & NullReplace.NStr(TodofukenCodes(i)) & "'"), Hts.Data2025.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2JiyoRow())
                            Dim row2 As DataRow
                            row2 = CopySJTodofukenData.M_HtsYoteiDofukenSono2Jiyo.NewRow
                            row2.ItemArray = rows2(0).ItemArray
                            CopySJTodofukenData.M_HtsYoteiDofukenSono2Jiyo.Rows.Add(row2)
                            CopyData.Merge(CopySJTodofukenData)
                            ' A row name containing "次葉" prints the continuation form. Its Jumen
                            ' count comes from column 6, which SetReportList does not fill for
                            ' these rows.
                            If (InStrRev(NullReplace.NStr(.Item(3, i).Value), "次葉") > 0) Then
                                '-------------------------------------
                                ' 帳票の出力内容を設定する
                                '-------------------------------------
                                '提出用
                                PrintOutputInfos.Add(UserContext, HtsYoteiDofukenSono2JiyoEdit, Teishutsu, ReportSyurui.TeishutuForm, CopyData, ReportHolder)
                                '入力用
                                PrintOutputInfos.Add(UserContext, HtsYoteiDofukenSono2JiyoEdit, Jumen, ReportSyurui.Other1Form, CopyData, ReportHolder)
                                '写し用
                                PrintOutputInfos.Add(UserContext, HtsYoteiDofukenSono2JiyoEdit, Etc2, ReportSyurui.Other2Form, CopyData, ReportHolder)
                                '控用
                                PrintOutputInfos.Add(UserContext, HtsYoteiDofukenSono2JiyoEdit, Hikae, ReportSyurui.HikaeForm, CopyData, ReportHolder)
                                '事務所控用
                                PrintOutputInfos.Add(UserContext, HtsYoteiDofukenSono2JiyoEdit, JimushoHikae, ReportSyurui.JimushoHikaeForm, CopyData, ReportHolder)
                            End If

                        End If

                    End If

                Next

            End With

            ' Hands every queued entry to the base form's output start in one call. It runs even
            ' if every row was skipped.
            ReportStartCalling(PrintOutputInfos)

        Catch ex As Exception
            ' Any failure while building the output shows a message with the exception, and
            ' nothing is started.
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            resultData.Dispose()
            resultData = Nothing
            Gw = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' F10 saves copy counts. Saved settings of other groups are kept and renumbered first, then
    ''' one row per list row is appended with the current counts, and the whole set is sent to
    ''' SaveBusu.
    ''' </summary>
    Private Sub MyF10KeyDown() Handles MyBase.F10KeyDown
        Dim Gw As New Hts.UI.ServiceGateway2025.HtsShinkokushoYoteiOutputBusinessLogicGW
        Dim OutputResultData As Hts.Data2025.HtsShinkokushoYoteiOutputResultData
        OutputResultData = Gw.GetData(UserContext)
        Dim list As JalnorexSheet = CType(ReportListSheet, JalnorexSheet)
        Dim BusuExistTodofukenDelRows() As Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow
        Dim BusuResultData As New Hts.Data2025.HtsShinkokushoYoteiOutputResultData
        Dim sort As Integer = 1

        ' Read once and reused for the delete filter and for each new row's GroupCode.
        Dim ChangeFlg As String = OutputResultData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn

        ' If the list has focus, a field-enter key action is sent first so the cell being edited
        ' is entered before the counts are read.
        If Me.ActiveControl Is list Then
            list.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.FieldEnter)
        End If

        '削除対象を取得
        If OutputResultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Rows.Count > 0 Then
            If ChangeFlg = "0" Then
                ' Despite its name, this selects the rows to keep: settings whose group is not
                ' this form's. They are copied into the new result in MeisaiID order.
                BusuExistTodofukenDelRows = CType(OutputResultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Select("NOT GroupCode='" & HtsYoteiDofukenGroupCode & "'", "MeisaiID ASC"), Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())
            Else
                BusuExistTodofukenDelRows = CType(OutputResultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Select("NOT (GroupCode='" & HtsYoteiDofukenSono2GroupCode & "' OR GroupCode='" & HtsYoteiDofukenSono2JiyoGroupCode & "') ", "MeisaiID ASC"), Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())

            End If

            ' Kept rows are renumbered from 1. For example, three kept rows become 1-3 and the
            ' first list row then gets 4.
            For i As Integer = 0 To BusuExistTodofukenDelRows.Length - 1
                Dim row2 As Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow = BusuResultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.NewM_HtsChihoOutputSetteiRow
                row2.ItemArray = BusuExistTodofukenDelRows(i).ItemArray
                '----------------管理青No
                row2.MeisaiID = sort
                '-------------------------------
                BusuResultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.AddM_HtsChihoOutputSetteiRow(row2)
                sort = sort + 1
            Next

            OutputResultData.Dispose()
            OutputResultData = Nothing
        End If

        With list
            ' One setting row per list row, numbered on from the kept rows. In the main-plus-次葉
            ' layout the group is chosen by the "次葉" text in column 3, and both rows of a pair
            ' carry the same prefecture code.
            For i As Integer = 0 To .Rows.Count - 1
                Dim row As Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow = BusuResultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.NewM_HtsChihoOutputSetteiRow
                row.JimushoID = Me.UserContext.JimushoID
                row.NaibuID = Me.UserContext.Komonsaki.NaibuID
                '----------------管理青No
                row.MeisaiID = sort
                '-------------------------------
                '作業区分の取得
                If ChangeFlg = "0" Then
                    row.GroupCode = HtsYoteiDofukenGroupCode
                Else
                    'GroupCodeを設定する
                    If (InStrRev(NullReplace.NStr(.Item(3, i).Value), "次葉") = 0) Then
                        row.GroupCode = HtsYoteiDofukenSono2GroupCode
                    Else
                        row.GroupCode = HtsYoteiDofukenSono2JiyoGroupCode
                    End If
                End If
                '--------------------------
                row.TodofukenCode = NullReplace.NStr(TodofukenCodes(i))
                row.ShikuchosonCode = ""
                row.TeishutsuBusu = NullReplace.NInt(.Item(4, i).Value)
                row.HikaeBusu = NullReplace.NInt(.Item(8, i).Value)
                row.JimushoHikaeBusu = NullReplace.NInt(.Item(9, i).Value)
                ' JumenBusu is always saved as 0, and column 6 is saved as Etc1Busu. SetReportList
                ' reads Etc1Busu back into column 6.
                row.JumenBusu = 0
                row.Etc1Busu = NullReplace.NInt(.Item(6, i).Value)
                row.Etc2Busu = NullReplace.NInt(.Item(7, i).Value)
                BusuResultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.AddM_HtsChihoOutputSetteiRow(row)

                sort = sort + 1
            Next
        End With

        ' The saved set holds the kept rows of other groups plus the current list.
        Gw.SaveBusu(UserContext, BusuResultData)

        BusuResultData.Dispose()
        BusuResultData = Nothing
        Gw = Nothing
    End Sub

    ''' <summary>
    ''' F12 closes only this form; a failure shows a message instead of propagating.
    ''' </summary>
    Private Sub MyF12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F12 asks FormController to close all open forms.
    ''' </summary>
    Private Sub MySF12KeyDown() Handles MyBase.SF12KeyDown
        ' 全ての画面を閉じる
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region 'F1キー～F12キー

    ''' <summary>
    ''' Shared Leave handler for the year, month and day boxes. Normally a month over 12 or a day
    ''' over 31 is reset to 0; for example, month 13 becomes 0. Right after F9 reported a range
    ''' error, only the year line runs and the flag is cleared, so the bad values stay visible once.
    ''' </summary>
    Private Sub txtTeishutsuYear_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTeishutsuDay.Leave, txtTeishutsuMonth.Leave, txtTeishutsuYear.Leave
        If Not Dateflg Then
            ' CInt(Nothing) is 0, so a zero year stays 0.
            txtTeishutsuYear.CalculateValue = CInt(IIf(CInt(txtTeishutsuYear.CalculateValue) = 0, Nothing, CInt(txtTeishutsuYear.CalculateValue)))
            txtTeishutsuMonth.CalculateValue = CInt(IIf(CInt(txtTeishutsuMonth.CalculateValue) > 12, 0, CInt(txtTeishutsuMonth.CalculateValue)))
            txtTeishutsuDay.CalculateValue = CInt(IIf(CInt(txtTeishutsuDay.CalculateValue) > 31, 0, CInt(txtTeishutsuDay.CalculateValue)))
        Else
            txtTeishutsuYear.CalculateValue = CInt(IIf(CInt(txtTeishutsuYear.CalculateValue) = 0, Nothing, CInt(txtTeishutsuYear.CalculateValue)))
            Dateflg = False
        End If

    End Sub
End Class
