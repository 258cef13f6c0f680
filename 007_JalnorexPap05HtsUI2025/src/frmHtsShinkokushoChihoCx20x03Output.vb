' Runs a print-instruction screen that lists one row per municipality from the holder's
' M_HtsC20x03 table and prints that form for each row in the counts the user enters. On load,
' SetReportList builds the list rows sorted by municipality code. It records each code in
' ShikuchosonCodes at the same index as its sheet row, deletes this form's saved count rows whose
' code is no longer listed, and fills the sheet with the saved counts. F9 checks the submission
' date, gathers every row with a nonzero count into an OutputInfoCollection and starts printing.
' F10 rebuilds this group's saved counts from the sheet. Every handler relies on the row-to-code
' mapping in ShikuchosonCodes, so it must be filled before F9 or F10 run.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports System.Text

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> _
Public Class frmHtsShinkokushoChihoCx20x03Output
    Inherits frmFwkPrintShijiBase

    ''' <summary>
    ''' Report class name set as each list row's front-side class and passed with every output
    ''' request in F9.
    ''' </summary>
    Private Const m_HtsC20x03Edit As String = "HtsC20x03Edit"
    ''' <summary>
    ''' Marks this screen's rows in the shared M_HtsChihoOutputSettei table. Rows of other groups
    ''' live in the same table, and both SetReportList and F10 keep them while renumbering MeisaiID.
    ''' </summary>
    Private Const m_HtsC20x03GroupCode As String = "HtsYoteiC20x03"

    ''' <summary>
    ''' エラーフラグの変数
    ''' </summary>
    ''' <remarks></remarks>
    Private Dateflg As Boolean = False

    ''' <summary>
    ''' 市区町村コードのリスト
    ''' </summary>
    ''' <remarks></remarks>
    Private ShikuchosonCodes As New Collections.ArrayList

    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Casts the base form's DataHolder. CType throws InvalidCastException if the holder set on
    ''' this form is of another type, and every data read in SetReportList and F9 goes through this
    ''' property.
    ''' </summary>
    Public ReadOnly Property ReportDataHolder() As HtsReportDataHolder
        Get
            Return CType(Me.DataHolder, HtsReportDataHolder)
        End Get
    End Property

    ''' <summary>
    ''' If a step fails, the steps after it are skipped and one fixed message is shown without the
    ''' exception detail; this includes failures from SetReportList's fetch and save.
    ''' </summary>
    Private Sub frmHtsShinkokushoChihoCx20x03Output_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            'ファンクションボタンの設定
            Call Me.InitFunctionButton()

            '一覧画面の初期化
            Call Me.SetReportList()

            ' Any change to year, month or day drops the error marks that F9 may have set. The era
            ' box is not wired here; F9 clears its mark itself.
            AddHandler txtTeishutsuYear.ValueChanged, AddressOf setBackColor
            AddHandler txtTeishutsuMonth.ValueChanged, AddressOf setBackColor
            AddHandler txtTeishutsuDay.ValueChanged, AddressOf setBackColor

            Dim nowDate As DateTime = DateTime.Now

            '提出年月日
            ''和暦にて表示
            Me.txtTeishutsuGengo.Value = nowDate
            ' Only the era and the year are preset from today's date. Month and day are left to
            ' the user, and F9 treats a zero part as no full date rather than as an error.
            Me.txtTeishutsuYear.Value = (New DateUtil).ToJapaneseEra(nowDate).Year

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Clears the error state of the three numeric date parts and is called from each one's
    ''' ValueChanged.
    ''' </summary>
    Private Sub setBackColor(ByVal sender As Object, ByVal e As EventArgs)
        txtTeishutsuYear.ClearError()
        txtTeishutsuMonth.ClearError()
        txtTeishutsuDay.ClearError()
    End Sub

    ''' <summary>
    ''' This class itself handles only F9 (output), F10 (save counts), F12 and Shift+F12. Keys given
    ''' empty text are also disabled.
    ''' </summary>
    Private Sub InitFunctionButton()

        '機能ボタングループの設定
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

        '一覧画面のIMEモードをOFFにする
        Me.ReportListSheet.ImeMode = Windows.Forms.ImeMode.Disable

    End Sub

    ''' <summary>
    ''' Builds the list rows, removes saved count rows for municipalities that are no longer listed,
    ''' and then loads the saved counts into the sheet. Called once from Load.
    ''' </summary>
    Private Sub SetReportList()

        ' Holds the two-character prefix of the previous row's code. It starts empty, so the first
        ' row always shows its prefecture name.
        Dim shikuchosonCode As String
        Dim resultHtsChihoOutputSetteiData As HtsChihoOutputSetteiData
        Dim jimushoHikaeSql As System.Text.StringBuilder
        Dim htsC20x03Row As HtsC20x03Data.M_HtsC20x03Row()
        Dim jimushoHikaeRow As Framework.Report.Engine.PrintShijiManualSettingInfo() = Nothing
        Dim resultHtsChihoOutputSetteiRow As HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow()
        Dim t_HtsShinkokushoYoteiOutputResultData As HtsShinkokushoYoteiOutputResultData
        Dim htsShinkokushoYoteiOutputBusinessLogicGW As New HtsShinkokushoYoteiOutputBusinessLogicGW

        'データ取得
        t_HtsShinkokushoYoteiOutputResultData = htsShinkokushoYoteiOutputBusinessLogicGW.GetData(Me.UserContext)

        'データをセット
        htsC20x03Row = CType(Me.ReportDataHolder.HtsC20x03xData.M_HtsC20x03.Select("", "ShikuchosonCode ASC"), HtsC20x03Data.M_HtsC20x03Row())

        '出力対象外の市区町村取得条件
        jimushoHikaeSql = New System.Text.StringBuilder
        ' The IN list is opened here, and the loop appends each code with a trailing comma. The
        ' last comma is trimmed before the filter is used.
        jimushoHikaeSql.Append("GroupCode='" & m_HtsC20x03GroupCode & "' AND NOT ShikuchosonCode IN (")

        resultHtsChihoOutputSetteiData = t_HtsShinkokushoYoteiOutputResultData.HtsChihoOutputSetteiData
        shikuchosonCode = ""

        ' Rows come sorted by code, so rows sharing a two-character prefix are adjacent. This is
        ' what the prefecture-name suppression below depends on.
        For Each HADMdata As HtsC20x03Data.M_HtsC20x03Row In htsC20x03Row
            '帳票一覧用のテーブルの初期化
            Dim rowdata As New Framework.Report.Engine.PrintShijiManualSettingInfo

            '都道府県名の設定（前の行と異なっている場合のみ設定する）
            If shikuchosonCode = HADMdata.ShikuchosonCode.Substring(0, 2) Then
                ' Same prefix as the previous row: the prefecture name is replaced by fixed
                ' spacing so that the municipality name sits under the names above it.
                rowdata.FormName = "　　　　　　  " & HADMdata.ShichosonName
            ElseIf HADMdata.TodofukenName.Length = 4 Then
                ' A four-character prefecture name gets one full-width space before the
                ' municipality name; a name of any other length gets an extra half-width space.
                rowdata.FormName = HADMdata.TodofukenName & "　" & HADMdata.ShichosonName
            Else
                rowdata.FormName = HADMdata.TodofukenName & "　 " & HADMdata.ShichosonName
            End If

            ' Only a front-side class is set. The Jumen output is switched off here, is hidden
            ' below and is saved as 0 in F10.
            rowdata.ClassNameOmote = m_HtsC20x03Edit
            rowdata.ClassNameUra = ""
            rowdata.TeishutsuUse = True
            rowdata.JumenUse = False
            rowdata.Etc1Use = True
            rowdata.Etc2Use = True
            rowdata.HikaeUse = True
            rowdata.JimushoHikaeUse = True
            rowdata.IsActiveReports = False
            rowdata.GroupCode = m_HtsC20x03GroupCode

            ' The array grows by one slot per row with ReDim Preserve, so its order equals the
            ' sorted row order and the order of ShikuchosonCodes.
            If jimushoHikaeRow Is Nothing Then
                ReDim Preserve jimushoHikaeRow(0)
            Else
                ReDim Preserve jimushoHikaeRow(jimushoHikaeRow.Length)
            End If
            jimushoHikaeRow(jimushoHikaeRow.Length - 1) = rowdata

            '市区町村コードの退避
            ShikuchosonCodes.Add(HADMdata.ShikuchosonCode)

            ' Substring(0, 2) throws ArgumentOutOfRangeException for a code shorter than two
            ' characters; F10 makes the same assumption.
            shikuchosonCode = HADMdata.ShikuchosonCode.Substring(0, 2)

            '出力対象外の市区町村取得条件
            jimushoHikaeSql.Append("'" & HADMdata.ShikuchosonCode & "',")
        Next

        '出力対象データがあるかどうか確認
        If jimushoHikaeRow Is Nothing OrElse jimushoHikaeRow.Length = 0 Then
            ' Leaving here also guarantees that the IN list holds at least one code before its
            ' last character is trimmed below. Otherwise the trim would remove the opening
            ' parenthesis.
            Exit Sub
        End If

        ' Later loops address sheet rows by index into ShikuchosonCodes, so they rely on the sheet
        ' keeping this array's order.
        Call Me.GetReportList(jimushoHikaeRow, False)

        If resultHtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Rows.Count > 0 Then

            '最後の「）」の前の「,」を取り除く
            jimushoHikaeSql.Remove(jimushoHikaeSql.Length - 1, 1)
            jimushoHikaeSql.Append(")")

            ' Example: saved rows for codes 011002 and 012025, with only 011002 listed now. The
            ' filter is GroupCode='HtsYoteiC20x03' AND NOT ShikuchosonCode IN ('011002'), which
            ' selects the 012025 row for deletion.
            resultHtsChihoOutputSetteiRow = CType(resultHtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Select(jimushoHikaeSql.ToString), HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())

            '出力対象外のデータがあれば削除して明細番号を詰める
            If resultHtsChihoOutputSetteiRow.Length > 0 Then
                For index As Integer = 0 To resultHtsChihoOutputSetteiRow.Length - 1
                    resultHtsChihoOutputSetteiData.M_HtsChihoOutputSettei.RemoveM_HtsChihoOutputSetteiRow(resultHtsChihoOutputSetteiRow(index))
                Next

                ' Renumbering covers every remaining row of all groups, starting at 1 in table row
                ' order, so MeisaiID stays contiguous after the deletions.
                Dim meisaiId As Integer = 1
                For Each row As HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow In resultHtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Rows
                    row.MeisaiID = meisaiId
                    meisaiId = meisaiId + 1
                Next

                ' Saved straight away, but only when at least one stale row was removed; otherwise
                ' nothing is written here.
                htsShinkokushoYoteiOutputBusinessLogicGW.SaveBusu(Me.UserContext, t_HtsShinkokushoYoteiOutputResultData)
            End If
        End If

        'データベースに登録された部数があるかどうか取得
        If resultHtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Rows.Count > 0 Then
            '一覧画面のそれぞれの部数の設定
            Dim unyoOutputSheet As Framework.UI.JalnorexSheet = CType(Me.ReportListSheet, Framework.UI.JalnorexSheet)

            ' Each sheet row looks up its saved row by group and code. A code with no saved row
            ' keeps whatever GetReportList put in its cells.
            For ShikuchoSonIndex As Integer = 0 To unyoOutputSheet.Rows.Count - 1

                resultHtsChihoOutputSetteiRow = CType(resultHtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Select("GroupCode = '" & m_HtsC20x03GroupCode & "' AND ShikuchosonCode = '" & NullReplace.NStr(ShikuchosonCodes(ShikuchoSonIndex)) & "'"), HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())

                'データがあった場合はデータベースから取得した部数をセットする
                If resultHtsChihoOutputSetteiRow.Length > 0 Then
                    ' Columns 4, 6, 7, 8 and 9 hold the submission, Etc1, Etc2, hikae and
                    ' jimusho-hikae counts. F9 and F10 read the same indexes, so moving a column
                    ' means changing all three methods.
                    unyoOutputSheet(4, ShikuchoSonIndex).Value = resultHtsChihoOutputSetteiRow(0).TeishutsuBusu
                    unyoOutputSheet(6, ShikuchoSonIndex).Value = resultHtsChihoOutputSetteiRow(0).Etc1Busu
                    unyoOutputSheet(7, ShikuchoSonIndex).Value = resultHtsChihoOutputSetteiRow(0).Etc2Busu
                    unyoOutputSheet(8, ShikuchoSonIndex).Value = resultHtsChihoOutputSetteiRow(0).HikaeBusu
                    unyoOutputSheet(9, ShikuchoSonIndex).Value = resultHtsChihoOutputSetteiRow(0).JimushoHikaeBusu
                End If

            Next
        End If

        t_HtsShinkokushoYoteiOutputResultData.Dispose()
        t_HtsShinkokushoYoteiOutputResultData = Nothing

        htsShinkokushoYoteiOutputBusinessLogicGW = Nothing

        ' The Jumen column is hidden to match JumenUse = False on every row.
        Me.TeishutsuVisible = True
        Me.JumenVisible = False

        Me.Etc1Visible = True
        Me.Etc2Visible = True
        Me.HikaeVisible = True
        Me.JimushoHikaeVisible = True

        ' Captions for the two extra output kinds, whose counts sit in columns 6 and 7.
        Me.Etc1Caption = "入力用"
        Me.Etc1Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Etc2Caption = "写し用"
        Me.Etc1Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)

    End Sub

    ''' <summary>
    ''' Validates the submission date and then queues the C20x03 form for every list row with a
    ''' nonzero count.
    ''' </summary>
    Private Sub frmHtsShinkokushoChihoCx20x03Output_F9KeyDown() Handles Me.F9KeyDown

        '出力情報の設定
        Dim outputInfos As New OutputInfoCollection
        ' One scratch dataset is reused for every row and cleared at the top of each pass.
        ' DataSet.Merge copies its rows into columndata, so clearing it later leaves the requests
        ' already added unchanged.
        Dim tmpHtsC20x03xData As New HtsC20x03Data

        Try

            Dim infoData As Framework.Data.MessageInfoData = New Framework.Data.MessageInfoData()
            Dim GW As New FwkMessageInfoLogicGW
            ' 西暦に変換
            Dim dateConverter As New Framework.Library.DateUtil()
            ' Marks from an earlier run are cleared so that only this run's failures show.
            Me.txtTeishutsuGengo.ClearError()
            Me.txtTeishutsuYear.ClearError()
            Me.txtTeishutsuMonth.ClearError()
            Me.txtTeishutsuDay.ClearError()
            Dim iTeishutsuSeireki As DateTime

            ' The full conversion check runs only when the era and all three parts are positive.
            ' If a part is zero and month and day are in range, neither branch applies and output
            ' goes ahead with those values.
            If (0 < txtTeishutsuGengo.EraNumber) AndAlso Decimal.Zero < Me.txtTeishutsuYear.CalculateValue AndAlso _
               Decimal.Zero < Me.txtTeishutsuMonth.CalculateValue AndAlso Decimal.Zero < Me.txtTeishutsuDay.CalculateValue Then

                Dim iGengoId As Integer
                Dim iYear As Integer
                Dim iMonth As Integer
                Dim iDay As Integer

                Try
                    iGengoId = Me.txtTeishutsuGengo.EraNumber
                    iYear = Me.txtTeishutsuYear.CalculateValue
                    iMonth = Me.txtTeishutsuMonth.CalculateValue
                    iDay = Me.txtTeishutsuDay.CalculateValue

                    '和暦から西暦に変換できるか確認
                    iTeishutsuSeireki = dateConverter.ToChristianEra(iGengoId, iYear, iMonth, iDay)

                Catch ex As InvalidCastException
                Catch ex As FormatException
                    ' Only a FormatException reaches here. An InvalidCastException is caught by
                    ' the empty clause above and output continues, and any other exception falls
                    ' to the outer handler's message.
                    txtTeishutsuGengo.SetError()
                    txtTeishutsuYear.SetError()
                    txtTeishutsuMonth.SetError()
                    txtTeishutsuDay.SetError()
                    infoData = GW.GetMessageInfo(Me.UserContext, "ID_ERR_DATE", "", "", "", "", "", "")
                    Call UIUtil.ShowErrorMessage(infoData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Me.txtTeishutsuYear.Focus()
                    Exit Sub

                End Try

            ElseIf (txtTeishutsuMonth.CalculateValue > 12) OrElse (txtTeishutsuDay.CalculateValue > 31) Then

                ' Only one part is marked: the month when it is over 12, otherwise the day.
                If (txtTeishutsuMonth.CalculateValue > 12) Then
                    txtTeishutsuMonth.SetError()
                ElseIf (txtTeishutsuDay.CalculateValue > 31) Then
                    txtTeishutsuDay.SetError()
                End If
                infoData = GW.GetMessageInfo(Me.UserContext, "ID_ERR_DATE", "", "", "", "", "", "")
                Call UIUtil.ShowErrorMessage(infoData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                ' The Leave handler, which runs when focus moves, then skips resetting month and
                ' day once. This leaves the out-of-range value visible with its error mark.
                Dateflg = True
                Me.txtTeishutsuYear.Focus()
                Exit Sub
            End If

            Dim dHtsC20x03Data As HtsC20x03Data = Me.ReportDataHolder.HtsC20x03xData
            Dim dCmmKomonsakiInfoData As CmmKomonsakiInfoData = Me.ReportDataHolder.CmmKomonsakiInfoData
            Dim dCmmKomonsakiKeiriTantoshaData As CmmKomonsakiKeiriTantoshaData = Me.ReportDataHolder.CmmKomonsakiKeiriTantoshaData
            Dim dHtsBasicInfoData As HtsBasicInfoData = Me.ReportDataHolder.HtsBasicInfoData
            Dim dHtsC20x03MeisaiData As HtsC20x03MeisaiData = Me.ReportDataHolder.HtsC20x03xMeisaiData

            Dim dHtsJigyoshoInfoData As HtsJigyoshoInfoData = Me.ReportDataHolder.HtsJigyoshoInfoData

            Dim dHtsChihoBasicInfoData As HtsChihoBasicInfoData = Me.ReportDataHolder.HtsChihoBasicInfoData

            ' No list rows means nothing can be printed, so a message is shown and the method
            ' returns before any request is built.
            If dHtsC20x03Data.M_HtsC20x03.Count <= 0 Then

                '対象データが無い場合、印刷出来ない旨を通知してメソッドを抜ける
                ShowMessageBox(Me.UserContext, "Hts_Con_Y20x03Zero", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

                Exit Sub
            Else

                '連動情報の設定
                Dim reportHolderData As New HtsReportDataHolderData

                ' The date parts go in as entered and are shared, through one reportHolderData, by
                ' every output request.
                reportHolderData.TeishutsuEra = txtTeishutsuGengo.Era
                reportHolderData.TeishutsuYear = txtTeishutsuYear.CalculateValue
                reportHolderData.TeishutsuMonth = Me.txtTeishutsuMonth.CalculateValue
                reportHolderData.TeishutsuDay = Me.txtTeishutsuDay.CalculateValue

                '項目印刷の判定
                If Me.optKomokuPrint1.Checked = True Then

                    ' PrintKbn is True only when the first item-print option is checked.
                    reportHolderData.PrintKbn = True

                Else

                    reportHolderData.PrintKbn = False

                End If

                '---------------------------------------------------------------------
                '一覧の行の数だけ以下の処理を繰り返す。
                '  部数が指定されていれば、出力情報オブジェクトに出力種類ごとの情報を追加する。
                '---------------------------------------------------------------------
                Dim RowTeishutsuBusu As Integer
                Dim RowHikaeBusu As Integer
                Dim RowJimushoHikaeBusu As Integer
                Dim RowEtc1Busu As Integer
                Dim RowEtc2Busu As Integer
                Dim unyoOutputSheet As Framework.UI.JalnorexSheet = CType(Me.ReportListSheet, Framework.UI.JalnorexSheet)

                ' Each sheet row index also indexes ShikuchosonCodes to find that row's
                ' municipality.
                For unyoOutputSheet_Row As Integer = 0 To unyoOutputSheet.MaxRows - 1
                    '出力用データを初期化する
                    tmpHtsC20x03xData.Clear()

                    '一覧から出力情報の取得
                    RowTeishutsuBusu = NullReplace.NInt(unyoOutputSheet(4, unyoOutputSheet_Row).Value)
                    RowHikaeBusu = NullReplace.NInt(unyoOutputSheet(8, unyoOutputSheet_Row).Value)
                    RowJimushoHikaeBusu = NullReplace.NInt(unyoOutputSheet(9, unyoOutputSheet_Row).Value)
                    RowEtc1Busu = NullReplace.NInt(unyoOutputSheet(6, unyoOutputSheet_Row).Value)
                    RowEtc2Busu = NullReplace.NInt(unyoOutputSheet(7, unyoOutputSheet_Row).Value)

                    '部数が指定されている場合
                    If (RowTeishutsuBusu <> 0) OrElse (RowHikaeBusu <> 0) OrElse (RowJimushoHikaeBusu <> 0) _
                        OrElse (RowEtc1Busu <> 0) OrElse (RowEtc2Busu <> 0) Then

                        '情報の設定
                        Dim columndata As New DataSet

                        '事務所データの設定
                        columndata.Merge(Me.ReportDataHolder.CmmJimushoInfoData)
                        ' Every request gets the same shared office, client and basic data, plus
                        ' this row's single C20x03 row added below.
                        columndata.Merge(dCmmKomonsakiInfoData)
                        columndata.Merge(dCmmKomonsakiKeiriTantoshaData)
                        columndata.Merge(dHtsBasicInfoData)
                        columndata.Merge(dHtsC20x03MeisaiData)
                        columndata.Merge(dHtsJigyoshoInfoData)
                        columndata.Merge(dHtsChihoBasicInfoData)

                        ' The code was read from this same table at load, so at least one row is
                        ' expected; c20x03Rows(0) would throw otherwise.
                        Dim c20x03Rows As HtsC20x03Data.M_HtsC20x03Row() = CType(dHtsC20x03Data.M_HtsC20x03.Select("ShikuchosonCode='" & NullReplace.NStr(ShikuchosonCodes(unyoOutputSheet_Row)) & "'"), HtsC20x03Data.M_HtsC20x03Row())

                        'データセットに申告書の初期データをマージ
                        Dim newdr1 As DataRow
                        newdr1 = tmpHtsC20x03xData.M_HtsC20x03.NewRow
                        ' The row is copied through ItemArray into a new row of the scratch table,
                        ' so the holder's row stays in its own table.
                        newdr1.ItemArray = c20x03Rows(0).ItemArray
                        tmpHtsC20x03xData.M_HtsC20x03.Rows.Add(newdr1)

                        columndata.Merge(tmpHtsC20x03xData)

                        '申告書（出力種類ごと）
                        outputInfos.add(Me.UserContext, m_HtsC20x03Edit, RowTeishutsuBusu, Framework.Report.Engine.ReportSyurui.Syurui_Teishutsu, columndata, reportHolderData)
                        outputInfos.add(Me.UserContext, m_HtsC20x03Edit, RowEtc1Busu, Framework.Report.Engine.ReportSyurui.Syurui_Etc1, columndata, reportHolderData)
                        outputInfos.add(Me.UserContext, m_HtsC20x03Edit, RowEtc2Busu, Framework.Report.Engine.ReportSyurui.Syurui_Etc2, columndata, reportHolderData)
                        outputInfos.add(Me.UserContext, m_HtsC20x03Edit, RowHikaeBusu, Framework.Report.Engine.ReportSyurui.Syurui_Hikae, columndata, reportHolderData)
                        outputInfos.add(Me.UserContext, m_HtsC20x03Edit, RowJimushoHikaeBusu, Framework.Report.Engine.ReportSyurui.Syurui_JimushoHikae, columndata, reportHolderData)

                    End If

                Next

                ' Printing starts once, after all rows have been gathered into the collection.
                Call MyBase.ReportStartCalling(outputInfos)

            End If

        Catch ex As Exception
            ' Unlike the other handlers' messages, this one passes the exception along with the
            ' text.
            Call UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the saved counts: other groups' rows are kept and renumbered, and this group's rows
    ''' are recreated from the sheet. There is no Try here, so exceptions from GetData or SaveBusu
    ''' are not handled in this method.
    ''' </summary>
    Private Sub frmHtsShinkokushoChihoCx20x03Output_F10KeyDown() Handles Me.F10KeyDown

        Dim resultHtsChihoOutputSetteiRow As HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow()
        Dim result As HtsShinkokushoYoteiOutputResultData
        Dim htsShinkokushoYoteiOutputBusinessLogicGW As New HtsShinkokushoYoteiOutputBusinessLogicGW
        'データ取得
        result = htsShinkokushoYoteiOutputBusinessLogicGW.GetData(Me.UserContext)

        Dim unyoOutputSheet As Framework.UI.JalnorexSheet = CType(Me.ReportListSheet, Framework.UI.JalnorexSheet)

        Dim tmpHtsShinkokushoYoteiOutputResultData As New HtsShinkokushoYoteiOutputResultData
        Dim resultHtsChihoOutputSetteiRowForSave As HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow
        Dim resultHtsChihoOutputSetteiRowTmp As HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow
        Dim meisaiId As Integer = 1

        'enterイベント発生させる
        If Me.ActiveControl Is unyoOutputSheet Then
            ' Sends Enter to the sheet when it has focus, so that a value still being edited in a
            ' cell is committed before the loops below read it.
            unyoOutputSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Enter)
        End If

        If result.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Rows.Count > 0 Then
            ' Only rows of other groups are carried over, in MeisaiID order. This group's saved
            ' rows are left out and rebuilt from the sheet below.
            resultHtsChihoOutputSetteiRow = CType(result.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.Select("NOT GroupCode='" & m_HtsC20x03GroupCode & "'", "MeisaiID ASC"), HtsChihoOutputSetteiData.M_HtsChihoOutputSetteiRow())

            For index As Integer = 0 To resultHtsChihoOutputSetteiRow.Length - 1
                '行データを新規作成し、データをコピーして戻す
                resultHtsChihoOutputSetteiRowTmp = tmpHtsShinkokushoYoteiOutputResultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.NewM_HtsChihoOutputSetteiRow()
                resultHtsChihoOutputSetteiRowTmp.ItemArray = resultHtsChihoOutputSetteiRow(index).ItemArray
                ' Renumbered from 1. Example: other-group rows numbered 2, 5 and 9 become 1, 2 and
                ' 3.
                resultHtsChihoOutputSetteiRowTmp.MeisaiID = meisaiId
                tmpHtsShinkokushoYoteiOutputResultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.AddM_HtsChihoOutputSetteiRow(resultHtsChihoOutputSetteiRowTmp)
                meisaiId = meisaiId + 1
            Next

            result.Dispose()
            result = Nothing
        End If

        ' One row is appended per sheet row, with numbering continuing after the carried rows.
        ' With three carried rows and four sheet rows, the new rows get 4 to 7.
        For hikaeSheet_Row As Integer = 0 To unyoOutputSheet.Rows.Count - 1
            resultHtsChihoOutputSetteiRowForSave = tmpHtsShinkokushoYoteiOutputResultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.NewM_HtsChihoOutputSetteiRow

            resultHtsChihoOutputSetteiRowForSave.JimushoID = Me.UserContext.JimushoID
            resultHtsChihoOutputSetteiRowForSave.NaibuID = Me.UserContext.Komonsaki.NaibuID
            resultHtsChihoOutputSetteiRowForSave.MeisaiID = meisaiId
            resultHtsChihoOutputSetteiRowForSave.GroupCode = m_HtsC20x03GroupCode
            ' The prefecture code is the first two characters of the municipality code, the same
            ' prefix SetReportList groups by.
            resultHtsChihoOutputSetteiRowForSave.TodofukenCode = NullReplace.NStr(ShikuchosonCodes(hikaeSheet_Row)).Substring(0, 2)
            resultHtsChihoOutputSetteiRowForSave.ShikuchosonCode = NullReplace.NStr(ShikuchosonCodes(hikaeSheet_Row))

            resultHtsChihoOutputSetteiRowForSave.TeishutsuBusu = NullReplace.NInt(unyoOutputSheet(4, hikaeSheet_Row).Value)
            resultHtsChihoOutputSetteiRowForSave.HikaeBusu = NullReplace.NInt(unyoOutputSheet(8, hikaeSheet_Row).Value)
            resultHtsChihoOutputSetteiRowForSave.JimushoHikaeBusu = NullReplace.NInt(unyoOutputSheet(9, hikaeSheet_Row).Value)
            ' Jumen is hidden on this screen, so its count is always stored as 0.
            resultHtsChihoOutputSetteiRowForSave.JumenBusu = 0
            resultHtsChihoOutputSetteiRowForSave.Etc1Busu = NullReplace.NInt(unyoOutputSheet(6, hikaeSheet_Row).Value)
            resultHtsChihoOutputSetteiRowForSave.Etc2Busu = NullReplace.NInt(unyoOutputSheet(7, hikaeSheet_Row).Value)

            tmpHtsShinkokushoYoteiOutputResultData.HtsChihoOutputSetteiData.M_HtsChihoOutputSettei.AddM_HtsChihoOutputSetteiRow(resultHtsChihoOutputSetteiRowForSave)
            meisaiId = meisaiId + 1

        Next

        '部数を保存する
        htsShinkokushoYoteiOutputBusinessLogicGW.SaveBusu(Me.UserContext, tmpHtsShinkokushoYoteiOutputResultData)
        tmpHtsShinkokushoYoteiOutputResultData.Dispose()
        tmpHtsShinkokushoYoteiOutputResultData = Nothing
        htsShinkokushoYoteiOutputBusinessLogicGW = Nothing

    End Sub

    Private Sub frmHtsShinkokushoChihoCx20x03Output_F12KeyDown() Handles Me.F12KeyDown

        Try
            Me.Close()

        Catch ex As Exception

            ' The exception detail is not shown, only the fixed text.
            Call UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    Private Sub frmHtsShinkokushoChihoCx20x03Output_SF12KeyDown() Handles Me.SF12KeyDown

        Try
            ' Shift+F12 hands closing to FormController.Instance.AllClose instead of closing only
            ' this form.
            Call FormController.Instance.AllClose()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shared Leave handler for year, month and day. It puts a month over 12 or a day over 31 back
    ''' to 0, unless F9 has just flagged a range error.
    ''' </summary>
    Private Sub txtTeishutsuYear_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTeishutsuYear.Leave, txtTeishutsuMonth.Leave, txtTeishutsuDay.Leave
        If Not Dateflg Then

            ' The year is written back through an Int32 conversion. A zero year goes through IIf
            ' as Nothing, and CInt turns that into 0 again.
            txtTeishutsuYear.CalculateValue = CInt(IIf(System.Convert.ToInt32(txtTeishutsuYear.CalculateValue) = 0, Nothing, System.Convert.ToInt32(txtTeishutsuYear.CalculateValue)))

            ' Example: month 13 becomes 0 and day 32 becomes 0, while 12 and 31 are kept as typed.
            txtTeishutsuMonth.CalculateValue = CInt(IIf(System.Convert.ToInt32(txtTeishutsuMonth.CalculateValue) > 12, 0, System.Convert.ToInt32(txtTeishutsuMonth.CalculateValue)))
            txtTeishutsuDay.CalculateValue = CInt(IIf(System.Convert.ToInt32(txtTeishutsuDay.CalculateValue) > 31, 0, System.Convert.ToInt32(txtTeishutsuDay.CalculateValue)))
        Else
            '値を0に設定
            txtTeishutsuYear.CalculateValue = CInt(IIf(System.Convert.ToInt32(txtTeishutsuYear.CalculateValue) = 0, Nothing, System.Convert.ToInt32(txtTeishutsuYear.CalculateValue)))

            ' The flag covers a single Leave only; the next Leave resets out-of-range month and
            ' day values again.
            Dateflg = False
        End If

    End Sub

End Class
