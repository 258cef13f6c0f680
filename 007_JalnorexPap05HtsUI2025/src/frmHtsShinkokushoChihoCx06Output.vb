Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Data

''' <summary>
''' The form builds on the print-instruction base class, which supplies ReportListSheet, DataHolder,
''' GetReportList, ReportStartCalling and the function-key events this form handles.
''' </summary>
<ClassVersionAttribute("11.4.0")> _
Public Class frmHtsShinkokushoChihoCx06Output
    Inherits frmFwkPrintShijiBase
    ''' <summary>
    ''' F9 sets this when it rejects a month above 12 or a day above 31. The next Leave of a date
    ''' box reads it and clears it, so the rejected values stay on screen instead of being reset to
    ''' 0.
    ''' </summary>
    Dim Dateflg As Boolean = False
    ''' <summary>
    ''' Prefecture codes in the same order as the report entries, one per entry, so index i matches
    ''' sheet row i. F9 and F10 look up the prefecture of a sheet row only through this list.
    ''' </summary>
    Dim TodofukenCodes As New ArrayList
    ''' <summary>
    ''' The edit class names become ClassNameOmote of each entry. C06x14Edit is also compared with
    ''' the text in sheet column 0 to tell 別十四 rows from main rows.
    ''' </summary>
    Const C06Edit = "HtsC06Edit"
    Const C06_OldEdit = "HtsC06_OldEdit"
    Const C06Sono2Edit As String = "HtsC06Sono2Edit"
    Const C06Sono2_OldEdit As String = "HtsC06Sono2_OldEdit"
    Const C06x14Edit As String = "HtsC06x14Edit"
    ''' <summary>
    ''' These group codes are what the output-settings table stores. The _Old variants are used only
    ''' for report entries when the start of the business year is before 2025/04/01.
    ''' </summary>
    Const C06GroupCode As String = "HtsChihoC06"
    Const C06_OldGroupCode As String = "HtsChihoC06_Old"
    Const C06Sono2GroupCode As String = "HtsChihoC06Sono2"
    Const C06Sono2_OldGroupCode As String = "HtsChihoC06Sono2_Old"
    Const C06x14GroupCode As String = "HtsChihoC06x14"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 申告書出力画面のデータを保持するデータクラス
    ''' </summary>
    Public ReadOnly Property ReportDataHolder() As HtsReportDataHolder
        Get
            ' DataHolder is cast to the Hts-specific holder; CType throws InvalidCastException if
            ' the base holds any other type.
            Return CType(DataHolder, HtsReportDataHolder)
        End Get
    End Property

    ''' <summary>
    ''' The order matters: the function keys first, then the report list and counts, and only after
    ''' that the date handlers and the default submission date.
    ''' </summary>
    Private Sub frmHtsShinkokushoChihoCx06Output_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            InitFunctionButton()

            '帳票一覧の設定
            SetReportList()
            ' The handlers are attached after SetReportList, so any change to year, month or day
            ' clears the error marks that F9 may have set.
            AddHandler txtTeishutsuYear.ValueChanged, AddressOf setBackColor
            AddHandler txtTeishutsuMonth.ValueChanged, AddressOf setBackColor
            AddHandler txtTeishutsuDay.ValueChanged, AddressOf setBackColor
            ' The era box gets the current DateTime, and the year box gets the year within that
            ' era rather than the Western year.
            Dim sDate As DateTime = System.DateTime.Now
            txtTeishutsuGengo.Value = sDate
            txtTeishutsuYear.Value = New DateUtil().ToJapaneseEra(sDate).Year

        Catch ex As Exception
            ' Any failure in loading shows a fixed message without the exception details, and the
            ' form stays open.
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The era box is not cleared here; only F9 clears all four at the start of its check.
    ''' </summary>
    Private Sub setBackColor(ByVal sender As Object, ByVal e As EventArgs)
        Me.txtTeishutsuYear.ClearError()
        Me.txtTeishutsuMonth.ClearError()
        Me.txtTeishutsuDay.ClearError()
    End Sub
    ''' <summary>
    ''' ファンクションボタンの初期設定を行う
    ''' </summary>
    Private Sub InitFunctionButton()
        '----------------------------------------------------------------------------------------------------
        '| F1 :ヘルプ   | F2 :部数加算 | F3 :部数ｸﾘｱ  | F4 :         | F5 :プリンタ | F6 :         |
        '----------------------------------------------------------------------------------------------------
        '| F7 :項目設定 | F8 :位置調整 | F9 :出力開始 | F10:部数保存 | F11:         | F12:終了     |
        '----------------------------------------------------------------------------------------------------
        '| SF1:項目ﾍﾙﾌﾟ | SF2:         | SF3:         | SF4:         | SF5:         | SF12:全終了  |
        '----------------------------------------------------------------------------------------------------

        '以下に有効にするボタン及び表示文字列を定義します。
        Me.uclFunction.F1Enabled = True
        Me.uclFunction.F1KeyText = "ヘルプ"
        Me.uclFunction.F2Enabled = True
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

        ' The IME is disabled on the list sheet so that count cells take direct input.
        Me.ReportListSheet.ImeMode = System.Windows.Forms.ImeMode.Disable

    End Sub

    Private Sub SetReportList()
        Dim groupCode As String
        Dim sb As System.Text.StringBuilder
        Dim rowsC06 As HtsC06Data.M_HtsC06Row()
        Dim rowsC06Sono2 As HtsC06Sono2Data.M_HtsC06Sono2Row()
        Dim info As PrintShijiManualSettingInfo
        Dim infos() As PrintShijiManualSettingInfo
        Dim row As HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow
        Dim rows() As HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow
        Dim i As Integer
        Dim sheet As JalnorexSheet
        Dim j As Integer
        Dim result = New HtsShinkokushoChihoCx06OutputBusinessLogicGW()
        ' These settings are loaded fresh from the gateway, not taken from ReportDataHolder, and
        ' they are disposed at the end of the method.
        Dim dataHtsChiho = result.GetData(UserContext)
        ' Settings saved under HtsChiho06 or HtsChiho06x14 are renamed to HtsChihoC06 or
        ' HtsChihoC06x14 and saved at once, so the filters below find them.
        Dim Chihorow() As DataRow = dataHtsChiho.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Select("GroupCode='HtsChiho06' OR GroupCode='HtsChiho06x14'")
        If Chihorow.Length > 0 Then
            For i = 0 To Chihorow.Length - 1
                If NStr(Chihorow(i)("GroupCode")) = "HtsChiho06" Then
                    Chihorow(i)("GroupCode") = C06GroupCode
                ElseIf NStr(Chihorow(i)("GroupCode")) = "HtsChiho06x14" Then
                    Chihorow(i)("GroupCode") = C06x14GroupCode
                End If
            Next
            ' A save happens here only when at least one row was renamed; otherwise nothing is
            ' written at this step.
            result.SaveBusu(UserContext, dataHtsChiho)
        End If

        ' Only one of rowsC06 and rowsC06Sono2 is filled, and the same JigyoYoshikiKbn test below
        ' picks which array is walked.
        If dataHtsChiho.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            rowsC06 = DirectCast(ReportDataHolder.HtsC06xData.M_HtsC06.Select("", "TodofukenCode ASC"), HtsC06Data.M_HtsC06Row())
        Else
            rowsC06Sono2 = DirectCast(ReportDataHolder.HtsC06Sono2Data.M_HtsC06Sono2.Select("", "TodofukenCode ASC"), HtsC06Sono2Data.M_HtsC06Sono2Row())
        End If


        sb = New System.Text.StringBuilder
        If dataHtsChiho.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
            ' This starts a filter for settings of this screen's groups whose prefecture is not
            ' listed. Each listed code is appended below, and the text is closed only after the
            ' loop.
            sb.Append("(GroupCode='HtsChihoC06' OR GroupCode='HtsChihoC06x14') AND NOT TodofukenCode IN (")
        Else
            sb.Append("(GroupCode='HtsChihoC06Sono2' OR GroupCode='HtsChihoC06x14') AND NOT TodofukenCode IN (")
        End If


        With dataHtsChiho.HtsChihoOutputSetteiData

            If dataHtsChiho.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                For Each rowC06 In rowsC06
                    info = New PrintShijiManualSettingInfo
                    ' A four-character prefecture name gets one full-width space before the title;
                    ' any other length gets one extra half-width space after it.
                    If rowC06.TodofukenName.Length = 4 Then
                        info.FormName = rowC06.TodofukenName + "　第六号様式"
                    Else
                        info.FormName = rowC06.TodofukenName + "　 第六号様式"
                    End If
                    ' The cutoff is inclusive: a business year starting 2025/04/01 uses
                    ' HtsC06Edit, while one starting 2025/03/31 uses HtsC06_OldEdit. The group
                    ' code below follows the same test.
                    If DateValue("2025/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                        info.ClassNameOmote = C06Edit
                    Else
                        info.ClassNameOmote = C06_OldEdit
                    End If
                    info.ClassNameUra = ""
                    info.TeishutsuUse = True
                    info.JumenUse = False
                    info.Etc1Use = True
                    info.Etc2Use = True
                    info.HikaeUse = True
                    info.JimushoHikaeUse = True
                    info.IsActiveReports = False


                    If DateValue("2025/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                        info.GroupCode = C06GroupCode
                    Else
                        info.GroupCode = C06_OldGroupCode
                    End If

                    ' infos starts as Nothing, so the first entry makes a one-element array and
                    ' each later one grows it by one. For example, two prefectures with 別十四 on the
                    ' first give lengths 1, 2 and 3.
                    If infos Is Nothing Then
                        ReDim Preserve infos(0)
                    Else
                        ReDim Preserve infos(infos.Length)
                    End If
                    infos(infos.Length - 1) = info

                    TodofukenCodes.Add(rowC06.TodofukenCode)
                    sb.Append("'" + rowC06.TodofukenCode + "',")

                    '第六号様式別十四
                    If rowC06.ChohyoSakuseiKbn Then
                        info = New PrintShijiManualSettingInfo
                        info.FormName = "　　　　　　  第六号様式別十四"
                        info.ClassNameOmote = C06x14Edit
                        info.ClassNameUra = ""
                        info.TeishutsuUse = True
                        info.JumenUse = False
                        info.Etc1Use = True
                        info.Etc2Use = True
                        info.HikaeUse = True
                        info.JimushoHikaeUse = True
                        info.IsActiveReports = False

                        info.GroupCode = C06x14GroupCode

                        ' infos is never Nothing here, because the main entry was added just
                        ' before.
                        ReDim Preserve infos(infos.Length)
                        infos(infos.Length - 1) = info

                        ' The same prefecture code is added again, so the 別十四 sheet row maps to
                        ' the prefecture of the row above it.
                        TodofukenCodes.Add(rowC06.TodofukenCode)
                    End If
                Next
            Else
                ' This mirrors the C06 branch for the その２ form, with the Sono2 edit classes and
                ' group codes.
                For Each rowC06Sono2 In rowsC06Sono2
                    info = New PrintShijiManualSettingInfo
                    If rowC06Sono2.TodofukenName.Length = 4 Then
                        info.FormName = rowC06Sono2.TodofukenName + "　第六号様式(その２)"
                    Else
                        info.FormName = rowC06Sono2.TodofukenName + "　 第六号様式(その２)"
                    End If
                    If DateValue("2025/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                        info.ClassNameOmote = C06Sono2Edit
                    Else
                        info.ClassNameOmote = C06Sono2_OldEdit
                    End If
                    info.ClassNameUra = ""
                    info.TeishutsuUse = True
                    info.JumenUse = False
                    info.Etc1Use = True
                    info.Etc2Use = True
                    info.HikaeUse = True
                    info.JimushoHikaeUse = True
                    info.IsActiveReports = False

                    If DateValue("2025/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                        info.GroupCode = C06Sono2GroupCode
                    Else
                        info.GroupCode = C06Sono2_OldGroupCode
                    End If

                    If infos Is Nothing Then
                        ReDim Preserve infos(0)
                    Else
                        ReDim Preserve infos(infos.Length)
                    End If
                    infos(infos.Length - 1) = info

                    TodofukenCodes.Add(rowC06Sono2.TodofukenCode)
                    sb.Append("'" + rowC06Sono2.TodofukenCode + "',")

                    '第六号様式別十四
                    If rowC06Sono2.ChohyoSakuseiKbn Then
                        info = New PrintShijiManualSettingInfo
                        info.FormName = "　　　　　　  第六号様式別十四"
                        info.ClassNameOmote = C06x14Edit
                        info.ClassNameUra = ""
                        info.TeishutsuUse = True
                        info.JumenUse = False
                        info.Etc1Use = True
                        info.Etc2Use = True
                        info.HikaeUse = True
                        info.JimushoHikaeUse = True
                        info.IsActiveReports = False

                        info.GroupCode = C06x14GroupCode

                        ReDim Preserve infos(infos.Length)
                        infos(infos.Length - 1) = info

                        TodofukenCodes.Add(rowC06Sono2.TodofukenCode)
                    End If
                Next
            End If

            'レポートリストの作成
            If infos Is Nothing OrElse infos.Length = 0 Then Exit Sub

            GetReportList(infos, False)

            If .M_HtsChihoOutputSettei.Rows.Count > 0 Then

                ' The trailing comma is dropped before closing the list, for example "IN
                ' ('01','13'," becomes "IN ('01','13')".
                sb.Remove(sb.Length - 1, 1)
                sb.Append(")")
                rows = DirectCast(.M_HtsChihoOutputSettei.Select(sb.ToString()), HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())
                If rows.Length > 0 Then
                    For i = 0 To rows.Length - 1
                        ' Settings for prefectures that are no longer listed are removed. Rows of
                        ' other groups do not match the filter and stay.
                        .M_HtsChihoOutputSettei.RemoveM_HtsChihoOutputSetteiRow(rows(i))
                    Next
                    j = 1
                    ' Every remaining row, of any group, is renumbered from 1 in table order. For
                    ' example, if rows 1 to 5 remain after deleting 3, they become 1 to 4, and the
                    ' result is saved.
                    For Each row In .M_HtsChihoOutputSettei.Rows
                        row.MeisaiID = j
                        j += 1
                    Next
                    result.SaveBusu(UserContext, dataHtsChiho)
                End If

            End If
            If .M_HtsChihoOutputSettei.Rows.Count > 0 Then
                sheet = Me.ReportListSheet
                For i = 0 To sheet.Rows.Count - 1

                    groupCode = NStr(sheet(0, i).Text)
                    If groupCode = C06x14Edit Then
                        ' The lookups use only HtsChihoC06, HtsChihoC06Sono2 and HtsChihoC06x14,
                        ' never the _Old codes, which matches the group codes F10 saves.
                        rows = DirectCast(.M_HtsChihoOutputSettei.Select("GroupCode = 'HtsChihoC06x14' AND TodofukenCode = '" + NStr(TodofukenCodes(i)) + "'"), HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())
                    Else
                        If dataHtsChiho.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                            rows = DirectCast(.M_HtsChihoOutputSettei.Select("GroupCode = 'HtsChihoC06' AND TodofukenCode = '" + NStr(TodofukenCodes(i)) + "'"), HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())
                        Else
                            rows = DirectCast(.M_HtsChihoOutputSettei.Select("GroupCode = 'HtsChihoC06Sono2' AND TodofukenCode = '" + NStr(TodofukenCodes(i)) + "'"), HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())
                        End If
                    End If

                    ' A row with no saved setting keeps whatever counts the sheet already shows,
                    ' and only the first matching setting is used.
                    If rows.Length > 0 Then
                        sheet(4, i).Value = rows(0).TeishutsuBusu
                        ' The Etc1 count is written only into an enabled cell; the other four
                        ' counts are always written.
                        If sheet(6, i).Enabled Then
                            sheet(6, i).Value = rows(0).Etc1Busu
                        End If
                        sheet(7, i).Value = rows(0).Etc2Busu
                        sheet(8, i).Value = rows(0).HikaeBusu
                        sheet(9, i).Value = rows(0).JimushoHikaeBusu
                    End If

                Next i
            End If

            ' Six count kinds are shown and 住民 is hidden, matching the flags set on each entry
            ' above.
            Me.TeishutsuVisible = True
            Me.JumenVisible = False
            Me.Etc1Visible = True
            Me.Etc2Visible = True
            Me.HikaeVisible = True
            Me.JimushoHikaeVisible = True
            Me.Etc1Caption = "入力用"
            Me.Etc1Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
            Me.Etc2Caption = "写し用"
            Me.Etc1Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)

        End With

        ' The gateway data is released here only on the normal path; the early return above skips
        ' it.
        dataHtsChiho.Dispose()
        dataHtsChiho = Nothing
        result = Nothing

    End Sub


    ''' <summary>
    ''' 印刷(F9)ボタン押下時の処理を行います。
    ''' </summary>
    Private Sub frmHtsShinkokushoChihoCx06Output_F9KeyDown() Handles Me.F9KeyDown
        ' F9 checks the submission date, then builds one output set for each sheet row whose
        ' counts are not all zero, queues it for every count kind and starts the report output.
        Dim reportDataHolderData As HtsReportDataHolderData
        Dim result = New HtsShinkokushoChihoCx06OutputBusinessLogicGW()
        Dim dataHtsChiho = result.GetData(UserContext)

        '==データセット宣言==
        Dim dataC06 = New HtsC06Data
        Dim dataC06Sono2 = New HtsC06Sono2Data
        Dim dataC06x14 = New HtsC06x14Data
        Dim outputInfoCollection = New OutputInfoCollection
        Try

            '別途保持しているデータ
            Dim dataC06x As HtsC06Data
            Dim dataC06Sono2x As HtsC06Sono2Data
            Dim dataCmmKomonsakiInfo As CmmKomonsakiInfoData
            Dim dataKomonsakiKeiriTantosha As CmmKomonsakiKeiriTantoshaData
            Dim dataChihoBasicInfo As HtsChihoBasicInfoData
            Dim dataHtsB010Common As HtsB010CommonData
            Dim dataHtsB05x01 As HtsB05x01Data
            Dim dataHtsBasicInfo As HtsBasicInfoData
            Dim dataHtsJigyoshoInfo As HtsJigyoshoInfoData
            Dim dataHtsC06x05 As HtsC06x05Data
            Dim dataC06x14x As HtsC06x14Data

            Dim rowC06x() As HtsC06Data.M_HtsC06Row
            Dim rowC06Sono2() As HtsC06Sono2Data.M_HtsC06Sono2Row
            Dim rowC06x14() As HtsC06x14Data.M_HtsC06x14Row
            Dim groupCode As String
            Dim dtSet As DataSet
            Dim okURow As DataRow
            Dim okTRow As DataRow

            Dim sheet As JalnorexSheet
            Dim sumBusu As Integer
            Dim hikaeBusu As Integer
            Dim jimushoHikaeBusu As Integer
            Dim etc1Busu As Integer
            Dim etc2Busu As Integer

            ' Exceptions raised while building the output are shown with their details, and
            ' dataHtsChiho is still released by the outer Finally.
            Try

                '----------------------------------
                'Nullや数字以外が入力されたときのエラーチェック
                '----------------------------------

                '------------------------
                '西暦和暦変換（提出年月日）
                '------------------------

                Dim setGengo As Integer             'Integer：元号
                Dim setNenndo As Integer            'Integer：安全機能付き変換用年度
                Dim setTsuki As Integer             'Integer：安全機能付き変換用月
                Dim setHi As Integer                'Integer：安全機能付き変換用日付
                Dim FwkMessageInfoData As New MessageInfoData
                Dim FwkMessageInfoLogicGW = New FwkMessageInfoLogicGW

                '入力した値を西暦値に変換します(日付チェックなし)
                Dim DateUtil As New DateUtil
                Dim teishutsuDate As Date

                Me.txtTeishutsuGengo.ClearError()
                Me.txtTeishutsuYear.ClearError()
                Me.txtTeishutsuMonth.ClearError()
                Me.txtTeishutsuDay.ClearError()


                ' Conversion is tried only when era, year, month and day are all positive. If any
                ' of them is 0, the date is never converted and the values go to the report as
                ' entered.
                If Me.txtTeishutsuGengo.EraNumber > 0 AndAlso Me.txtTeishutsuYear.CalculateValue > 0 AndAlso Me.txtTeishutsuMonth.CalculateValue > 0 AndAlso Me.txtTeishutsuDay.CalculateValue > 0 Then

                    '年がセットされていた場合
                    '入力された和暦を西暦に変換する
                    Try
                        setGengo = Me.txtTeishutsuGengo.EraNumber

                        setNenndo = Me.txtTeishutsuYear.CalculateValue
                        setTsuki = Me.txtTeishutsuMonth.CalculateValue
                        setHi = Me.txtTeishutsuDay.CalculateValue
                        teishutsuDate = DateUtil.ToChristianEra(setGengo, setNenndo, setTsuki, setHi)
                    Catch ex As InvalidCastException
                        Exit Try
                    Catch ex As FormatException
                        Me.txtTeishutsuGengo.SetError()
                        Me.txtTeishutsuYear.SetError()
                        Me.txtTeishutsuMonth.SetError()
                        Me.txtTeishutsuDay.SetError()
                        FwkMessageInfoData = FwkMessageInfoLogicGW.GetMessageInfo(UserContext, "ID_ERR_DATE", "", "", "", "", "", "")
                        UIUtil.ShowErrorMessage(FwkMessageInfoData.MessageContents, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
                        Me.txtTeishutsuYear.Focus()
                        Exit Sub
                    End Try

                ElseIf Me.txtTeishutsuMonth.CalculateValue > 12 OrElse Me.txtTeishutsuDay.CalculateValue > 31 Then

                    ' This runs only when some date part is 0. For example, a blank year with
                    ' month 13 marks the month box; if both month and day are out of range, only
                    ' the month is marked.
                    If Me.txtTeishutsuMonth.CalculateValue > 12 Then
                        Me.txtTeishutsuMonth.SetError()
                    ElseIf Me.txtTeishutsuDay.CalculateValue > 31 Then
                        Me.txtTeishutsuDay.SetError()
                    End If
                    FwkMessageInfoData = FwkMessageInfoLogicGW.GetMessageInfo(UserContext, "ID_ERR_DATE", "", "", "", "", "", "")
                    UIUtil.ShowErrorMessage(FwkMessageInfoData.MessageContents, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
                    ' Setting the flag stops the next Leave of a date box from resetting the
                    ' rejected month or day to 0.
                    Dateflg = True
                    Me.txtTeishutsuYear.Focus()
                    Exit Sub
                End If

                ' The report receives the era and the numbers as entered, not the converted
                ' teishutsuDate.
                reportDataHolderData = New HtsReportDataHolderData
                reportDataHolderData.TeishutsuEra = Me.txtTeishutsuGengo.Era
                reportDataHolderData.TeishutsuYear = System.Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue)
                reportDataHolderData.TeishutsuMonth = System.Convert.ToInt32(Me.txtTeishutsuMonth.CalculateValue)
                reportDataHolderData.TeishutsuDay = System.Convert.ToInt32(Me.txtTeishutsuDay.CalculateValue)
                ' PrintKbn is set only when optKomokuPrint1 is checked; otherwise it keeps the
                ' value it has on a new HtsReportDataHolderData.
                If optKomokuPrint1.Checked Then
                    reportDataHolderData.PrintKbn = True
                End If

                ' These are the holder's datasets themselves. They are merged whole into each
                ' row's DataSet, except C06 and Sono2, which are cut down to one prefecture for
                ' main rows.
                dataC06x = ReportDataHolder.HtsC06xData
                dataC06Sono2x = ReportDataHolder.HtsC06Sono2Data
                dataCmmKomonsakiInfo = ReportDataHolder.CmmKomonsakiInfoData
                dataKomonsakiKeiriTantosha = ReportDataHolder.CmmKomonsakiKeiriTantoshaData
                dataChihoBasicInfo = ReportDataHolder.HtsChihoBasicInfoData
                dataHtsB010Common = ReportDataHolder.HtsB010CommonData
                dataHtsB05x01 = ReportDataHolder.HtsB05x01Data
                dataHtsBasicInfo = ReportDataHolder.HtsBasicInfoData
                dataHtsJigyoshoInfo = ReportDataHolder.HtsJigyoshoInfoData
                dataHtsC06x05 = ReportDataHolder.HtsC06x05Data
                dataC06x14x = ReportDataHolder.HtsC06x14Data

                sheet = Me.ReportListSheet
                For i As Integer = 0 To sheet.MaxRows - 1

                    groupCode = NStr(sheet(0, i).Text)

                    dataC06.Clear()
                    dataC06Sono2.Clear()
                    dataC06x14.Clear()

                    ' Cell columns map to kinds as in SetReportList: 4 submission, 6 Etc1, 7 Etc2,
                    ' 8 Hikae, 9 JimushoHikae; NInt turns empty cells into numbers.
                    sumBusu = NInt(sheet(4, i).Value)
                    hikaeBusu = NInt(sheet(8, i).Value)
                    jimushoHikaeBusu = NInt(sheet(9, i).Value)
                    etc1Busu = NInt(sheet(6, i).Value)
                    etc2Busu = NInt(sheet(7, i).Value)

                    ' A row whose five counts are all 0 adds nothing to the output.
                    If sumBusu <> 0 OrElse hikaeBusu <> 0 OrElse jimushoHikaeBusu <> 0 OrElse
                       etc1Busu <> 0 OrElse etc2Busu <> 0 Then

                        ' Each printed row gets its own DataSet with the office, client,
                        ' accountant, basic and 別表 data that all forms share.
                        dtSet = New DataSet
                        dtSet.Merge(ReportDataHolder.CmmJimushoInfoData)
                        dtSet.Merge(dataCmmKomonsakiInfo)
                        dtSet.Merge(dataKomonsakiKeiriTantosha)
                        dtSet.Merge(dataChihoBasicInfo)
                        dtSet.Merge(dataHtsB010Common)
                        dtSet.Merge(dataHtsB05x01)
                        dtSet.Merge(dataHtsBasicInfo)
                        dtSet.Merge(dataHtsJigyoshoInfo)
                        dtSet.Merge(dataHtsC06x05)


                        ' A 別十四 row gets only its prefecture's C06x14 row, together with the full
                        ' C06 and Sono2 datasets.
                        If groupCode = C06x14Edit Then
                            rowC06x14 = DirectCast(dataC06x14x.M_HtsC06x14.Select("TodofukenCode='" + NStr(TodofukenCodes(i)) + "'"), HtsC06x14Data.M_HtsC06x14Row())
                            okTRow = dataC06x14.M_HtsC06x14.NewRow
                            ' Only the first match is copied. If the prefecture has no row,
                            ' indexing (0) throws, and the outer handler shows the F9 error.
                            okTRow.ItemArray = rowC06x14(0).ItemArray
                            dataC06x14.M_HtsC06x14.Rows.Add(okTRow)
                            dtSet.Merge(dataC06x14)
                            dtSet.Merge(dataC06x)
                            dtSet.Merge(dataC06Sono2x)
                        Else
                            ' A main row gets its prefecture's row from both the C06 and the Sono2
                            ' data, whichever form it prints. Both lookups must find a match or
                            ' indexing (0) throws.
                            rowC06x = DirectCast(dataC06x.M_HtsC06.Select("TodofukenCode='" + NStr(TodofukenCodes(i)) + "'"), HtsC06Data.M_HtsC06Row())
                            okTRow = dataC06.M_HtsC06.NewRow
                            okTRow.ItemArray = rowC06x(0).ItemArray
                            dataC06.M_HtsC06.Rows.Add(okTRow)
                            dtSet.Merge(dataC06)
                            rowC06Sono2 = DirectCast(dataC06Sono2x.M_HtsC06Sono2.Select("TodofukenCode='" + NStr(TodofukenCodes(i)) + "'"), HtsC06Sono2Data.M_HtsC06Sono2Row())
                            okURow = dataC06Sono2.M_HtsC06Sono2.NewRow
                            okURow.ItemArray = rowC06Sono2(0).ItemArray
                            dataC06Sono2.M_HtsC06Sono2.Rows.Add(okURow)
                            dtSet.Merge(dataC06Sono2)
                        End If

                        ' Every row is queued once for each of the five kinds, each with its own
                        ' count and the same DataSet and date data.
                        outputInfoCollection.add(UserContext, groupCode, sumBusu, ReportSyurui.Teishutsu, dtSet, reportDataHolderData)
                        outputInfoCollection.add(UserContext, groupCode, etc1Busu, ReportSyurui.Etc1, dtSet, reportDataHolderData)
                        outputInfoCollection.add(UserContext, groupCode, etc2Busu, ReportSyurui.Etc2, dtSet, reportDataHolderData)
                        outputInfoCollection.add(UserContext, groupCode, hikaeBusu, ReportSyurui.Hikae, dtSet, reportDataHolderData)
                        outputInfoCollection.add(UserContext, groupCode, jimushoHikaeBusu, ReportSyurui.JimushoHikae, dtSet, reportDataHolderData)

                    End If
                Next i

                'レポート出力開始
                ReportStartCalling(outputInfoCollection)

            Catch ex As Exception
                ' The error message includes the exception, unlike the load and close handlers.
                UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
            End Try

        Finally
            ' dataHtsChiho is released here on every path, including the early returns after a
            ' date error.
            dataHtsChiho.Dispose()
            dataHtsChiho = Nothing
            result = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' 部数保存(F10)ボタン押下時の処理を行います。
    ''' </summary>
    Private Sub frmHtsShinkokushoChihoCx06Output_F10KeyDown() Handles Me.F10KeyDown
        ' F10 rebuilds the whole output-settings table: rows of other groups come first,
        ' renumbered, and then one row for each sheet line.
        Dim result = New HtsShinkokushoChihoCx06OutputBusinessLogicGW()
        Dim dataHtsChiho = result.GetData(UserContext)

        Dim sheet As JalnorexSheet = Me.ReportListSheet
        Dim resultData = New HtsShinkokushoChihoCx06OutputResultData()
        Dim meisaiID As Integer = 1
        ' JigyoYoshikiKbn decides which main group is kept out of the copy below and which group
        ' code each sheet line is saved under.
        Dim jigyoYoshikiKbn As String = dataHtsChiho.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn
        Dim rowsChiho As Jalnorex.Pap05.Hts.Data2025.HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow()
        Dim rowChiho As HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow

        ' The key action is sent only while the sheet has focus, and before any cell value is read
        ' in the loop below.
        If Me.ActiveControl Is sheet Then
            sheet.KeyAction(CType(16, GrapeCity.Win.ElTabelle.KeyAction))
        End If

        If dataHtsChiho.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Rows.Count > 0 Then

            ' Saved rows of this screen's groups are skipped, because the sheet lines below
            ' replace them. Rows of every other group are copied in MeisaiID order.
            If jigyoYoshikiKbn = "0" Then
                rowsChiho = dataHtsChiho.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Select("NOT (GroupCode='HtsChihoC06' OR GroupCode='HtsChihoC06x14')", "MeisaiID ASC")
            Else
                rowsChiho = dataHtsChiho.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Select("NOT (GroupCode='HtsChihoC06Sono2' OR GroupCode='HtsChihoC06x14')", "MeisaiID ASC")
            End If
            For i As Integer = 0 To rowsChiho.Length - 1
                rowChiho = resultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.NewM_HtsChihoOutputSetteiRow()
                ' After the ItemArray copy, MeisaiID is overwritten so the kept rows are numbered
                ' 1, 2, 3 and so on without gaps.
                rowChiho.ItemArray = rowsChiho(i).ItemArray
                '明細IDを振り直す
                rowChiho.MeisaiID = meisaiID
                resultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.AddM_HtsChihoOutputSetteiRow(rowChiho)
                meisaiID += 1
            Next
            dataHtsChiho.Dispose()
            dataHtsChiho = Nothing

        End If

        Dim groupCode As String
        ' Sheet lines continue the numbering. For example, with three kept rows, sheet row 0 is
        ' saved as MeisaiID 4.
        For i As Integer = 0 To sheet.Rows.Count - 1
            rowChiho = resultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.NewM_HtsChihoOutputSetteiRow()
            rowChiho.JimushoID = UserContext.JimushoID
            rowChiho.NaibuID = UserContext.Komonsaki.NaibuID
            rowChiho.MeisaiID = meisaiID
            groupCode = NStr(sheet(0, i).Text)
            ' Column 0 again tells 別十四 lines from main lines. Main lines always get the non-_Old
            ' group code, whatever the business-year cutoff.
            If groupCode = C06x14Edit Then
                rowChiho.GroupCode = C06x14GroupCode
            Else
                If jigyoYoshikiKbn = "0" Then
                    rowChiho.GroupCode = C06GroupCode
                Else
                    rowChiho.GroupCode = C06Sono2GroupCode
                End If
            End If

            rowChiho.TodofukenCode = NStr(TodofukenCodes(i))
            rowChiho.ShikuchosonCode = ""
            rowChiho.TeishutsuBusu = NInt(sheet(4, i).Value)
            rowChiho.HikaeBusu = NInt(sheet(8, i).Value)
            rowChiho.JimushoHikaeBusu = NInt(sheet(9, i).Value)
            ' The 住民 count is always saved as 0, because its column is hidden and JumenUse is
            ' False on every entry.
            rowChiho.JumenBusu = 0
            rowChiho.Etc1Busu = NInt(sheet(6, i).Value)
            rowChiho.Etc2Busu = NInt(sheet(7, i).Value)
            resultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.AddM_HtsChihoOutputSetteiRow(rowChiho)
            meisaiID += 1
        Next
        ' Only resultData, built from the kept rows and the sheet lines, is passed to SaveBusu.
        result.SaveBusu(UserContext, resultData)

        resultData.Dispose()
        resultData = Nothing
        result = Nothing

    End Sub

    ''' <summary>
    ''' F12 closes only this form; SF12 below closes all forms through FormController.
    ''' </summary>
    Private Sub frmHtsShinkokushoChihoCx06Output_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmHtsShinkokushoChihoCx06Output_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            'すべて閉じる
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' This one handler covers leaving the year, month or day box.
    ''' </summary>
    Private Sub txtTeishutsuYear_Leave(sender As System.Object, e As System.EventArgs) Handles txtTeishutsuYear.Leave, txtTeishutsuMonth.Leave, txtTeishutsuDay.Leave
        If Dateflg = False Then
            ' A month above 12 or a day above 31 is reset to 0. A year of 0 is written back
            ' through CInt(Nothing), which also gives 0.
            Me.txtTeishutsuYear.CalculateValue = CInt(IIf(System.Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue) = 0, Nothing, System.Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue)))
            Me.txtTeishutsuMonth.CalculateValue = CInt(IIf(System.Convert.ToInt32(Me.txtTeishutsuMonth.CalculateValue) > 12, 0, System.Convert.ToInt32(Me.txtTeishutsuMonth.CalculateValue)))
            Me.txtTeishutsuDay.CalculateValue = CInt(IIf(System.Convert.ToInt32(Me.txtTeishutsuDay.CalculateValue) > 31, 0, System.Convert.ToInt32(Me.txtTeishutsuDay.CalculateValue)))
        Else
            ' After a rejected date only the year is rewritten, so the rejected month and day stay
            ' visible. The flag is cleared so the next Leave resets them again.
            Me.txtTeishutsuYear.CalculateValue = CInt(IIf(System.Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue) = 0, Nothing, System.Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue)))
            Dateflg = False
        End If

    End Sub
End Class
