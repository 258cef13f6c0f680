' Prints the C10 manufacturing-enterprise attachment sheet through the report engine. Printing
' runs in one or two passes keyed by gyouBan (0 or 1), and each pass fills as many pages of twelve
' detail slots as its rows need. OutputEdit first calls CheckDataSet, which pads empty tables with
' placeholder rows and loads the seizo rows into C10Seizo. It then selects the rows for each pass,
' and for each page it picks a layer set via IsShukushoLayer, fills the header (EditDataSet and
' EditDataSetC10, first page only) and lets OutPutPageC10SeizoMeisaiDetail write detail or
' subtotal rows. Each page then ends with the totals row from OutoutGokeiRow or a continuation
' note; a row index, not a page count, carries the position from page to page, and all text goes
' through ReportText, which also fills each field's "-S" twin.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.UserContext
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Report2025.HtsReportCommon
Imports VBB = Jalnorex.Pap05.Framework.Library.Strings

Namespace Pap05.Hts.Report2025
''' <summary>技術参考資料 ・ C10編集クラス</summary>
''' <remarks>最終更新日付:2025/06/01</remarks>
<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.0")> _
Public Class HtsC10SeizoEdit : Inherits EditBase

    ''' <summary>クラス名</summary>
    Private Const ClassName As String = "HtsC10SeizoEdit"
    ''' <summary>
    ''' Number of detail slots on one page. OutPutPageC10SeizoMeisaiDetail stops after this many
    ''' rows and numbers the slots 01 up to this value in the field names. IsOutGakuLengthOther
    ''' looks ahead a fixed 12 rows, so the two must stay equal for the layer choice to match the
    ''' rows actually printed on the page.
    ''' </summary>
    Private PAGE_DETAIL_COUNTN As Integer = 12
    ' 20250529　製造企業用付票追加
    Private m_C10Seizo As New HtsC10xSeizoData
    Private m_C10Total As New HtsC10Data

    ''' <summary>
    ''' Exposes the same set as m_C10Seizo. Assigning it replaces the set that CheckDataSet merges
    ''' into and that OutputEdit reads.
    ''' </summary>
    Friend Property C10Seizo() As HtsC10xSeizoData
        Get
            Return Me.m_C10Seizo
        End Get
        Set(ByVal Value As HtsC10xSeizoData)
            Me.m_C10Seizo = Value
        End Set

    End Property

    ''' <summary>
    ''' Kind of a seizo row, decided by GetMeisaiShurui from MeisaiKbn. It chooses which row writer
    ''' fills a slot.
    ''' </summary>
    Private Enum MeisaiShurui
        Detail = 1 '明細行
        Shokei = 2 '小計行
    End Enum
    ''' <summary>
    ''' Copied from row 0 of M_HtsChihoBasicInfo each time EditDataSet runs, which is on the first
    ''' page of each gyouBan pass.
    ''' </summary>
    Private TodofukenBunkatukbn As String

    ''' <summary>
    ''' Reportテンプレート表示処理
    ''' </summary>
    ''' <param name="Report">処理と対象となるReportエンジン</param>
    ''' <param name="info">処理対象出力情報</param>
    ''' <remarks>仮名による変数名表示処理を追加するため標準部をオーバーライド</remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        ' Despite its name, this is an index into rowsC10Seizo: the next row to print. OutputPage
        ' returns the index after the last row placed, so the value is 0 only on a pass's first
        ' page.
        Dim curPage As Integer = 0
        '〔共通処理〕
        If Jalnorex.Pap05.Framework.Report.Engine.ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.UtiwakeSyouhinHijoji Then
            ' For this print type nothing is written at all, not even the data padding that
            ' CheckDataSet performs.
            Return
        End If

        ' Must run before any table read below. It guarantees that row 0 of M_HtsBasicInfo,
        ' M_HtsChihoBasicInfo and M_CmmKomonsakiInfo and rows 0 and 1 of M_HtsC10 exist in
        ' info.Data, and it loads C10Seizo.
        Me.CheckDataSet(info.Data)

        Dim denkiKyokyuGyoKbn As Boolean
        ' Upper bound of the pass loop, so there are at most two passes: gyouBan 0 and gyouBan 1.
        Dim tmp As Integer = 1
        Dim htsBasic As New HtsBasicInfoData
        Dim gyouBan As Integer
        htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
        ' Captured once before the loop and handed unchanged to every writer that decides whether
        ' to print the prefecture split fields.
        denkiKyokyuGyoKbn = htsBasic.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn
        ' Bumping toubun inside the body ends the loop after one pass. JigyoYoshikiKbn "0" gives
        ' only gyouBan 0; otherwise a true DenkiKyokyuGyoKbn gives only gyouBan 1; otherwise
        ' gyouBan follows toubun, giving pass 0 and then pass 1. The "0" test wins when both
        ' conditions hold.
        For toubun As Integer = 0 To tmp
            If htsBasic.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                gyouBan = 0
                toubun += 1
            ElseIf htsBasic.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then
                gyouBan = 1
                toubun += 1
            Else
                gyouBan = toubun
            End If
            ' Rows for this pass, ordered by MeisaiID, where JigyoYoshikiKbn is compared with
            ' gyouBan as the text "0" or "1". If no row matches, the Do loop never runs and no
            ' page is produced for this pass.
            Dim rowsC10Seizo() As HtsC10xSeizoData.M_HtsC10xSeizoRow = Me.C10Seizo.M_HtsC10xSeizo.Select("JigyoYoshikiKbn = '" & gyouBan.ToString & "'", "MeisaiID")
            ' Reset so that each pass starts from its own first row.
            curPage = 0

            ' One iteration per page. The loop ends once every row index of the pass has been
            ' consumed.
            Do Until rowsC10Seizo.Length - 1 < curPage
                Try
                    ' Opened inside the Try so that the Finally always closes the form, even when
                    ' filling it throws.
                    report.FormOpen("HTCA0000_2", False)

                    ' The check covers the rows this page will hold plus the pass's totals. Any
                    ' value over the limits switches the page to the C,D,E layers instead of
                    ' A,B,E.
                    If IsShukushoLayer(info.Data, curPage, rowsC10Seizo, gyouBan) = True Then
                        report.LayerSet("C,D,E")
                    Else
                        report.LayerSet("A,B,E")
                    End If

                    Me.PositionSetting(report, info)
                    '2ページ目以降、「事業年度」等非表示
                    If curPage = 0 Then
                        Me.EditDataSet(report, info, gyouBan, denkiKyokyuGyoKbn)
                    Else
                        ' On later pages all four circle pairs are hidden explicitly, so no
                        ' selection mark appears on them.
                        report.Visible("CIRCLE-ZB-KBN-01", False)
                        report.Visible("CIRCLE-ZB-KBN-01-S", False)
                        report.Visible("CIRCLE-ZB-KBN-02", False)
                        report.Visible("CIRCLE-ZB-KBN-02-S", False)
                        report.Visible("CIRCLE-ZB-KBN-03", False)
                        report.Visible("CIRCLE-ZB-KBN-03-S", False)
                        report.Visible("CIRCLE-ZB-KBN-04", False)
                        report.Visible("CIRCLE-ZB-KBN-04-S", False)
                    End If

                    ' The period start and end dates are written on every page. Each date is split
                    ' into four fields by passing the "g", "y", "m" and "d" selectors to
                    ' CreateDateStringYmd.
                    Me.ReportText(report, "WA-ZGYO-ZGG", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
                    Me.ReportText(report, "WA-ZGYO-ZYY", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
                    Me.ReportText(report, "WA-ZGYO-ZMM", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
                    Me.ReportText(report, "WA-ZGYO-ZDD", CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
                    Me.ReportText(report, "WA-ZGYO-IGG", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
                    Me.ReportText(report, "WA-ZGYO-IYY", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
                    Me.ReportText(report, "WA-ZGYO-IMM", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
                    Me.ReportText(report, "WA-ZGYO-IDD", CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
                    ' The client name comes from UserContext, not from the merged data.
                    Me.ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)


                    ' Any other ReportSyurui leaves WR-YOUTO unset.
                    Select Case info.ReportSyurui
                        Case ReportSyurui.Teisyutsuyo
                            Me.ReportText(report, "WR-YOUTO", "提出用")
                        Case ReportSyurui.TeisyutsuyoUtsusi
                            Me.ReportText(report, "WR-YOUTO", "提出用写")
                        Case ReportSyurui.UtiwakeSyouhinYoushi
                            Me.ReportText(report, "WR-YOUTO", "控用")
                        Case ReportSyurui.UtiwakeSyouhyouNyushiTeisei
                            Me.ReportText(report, "WR-YOUTO", "事務所控用")
                    End Select

                    ' Writes up to PAGE_DETAIL_COUNTN rows starting at curPage and returns the
                    ' next unprinted index. Example: 30 rows give pages starting at indexes 0, 12
                    ' and 24, returning 12, 24 and 30.
                    curPage = Me.OutputPage(report, info, curPage, rowsC10Seizo, gyouBan, denkiKyokyuGyoKbn)

                    ' Totals go only on the page that printed the last row. With 30 rows, index 30
                    ' exceeds 29 after the third page, so only that page gets the totals.
                    If rowsC10Seizo.Length - 1 < curPage Then
                        '出力中のトランを処理した後の処理
                        Me.OutoutGokeiRow(report, info, gyouBan, denkiKyokyuGyoKbn)
                    Else
                        ' Written on every page that does not end the pass.
                        Me.ReportText(report, "WR-MOJI", "次頁へつづく")
                    End If
                Finally
                    'Reportを閉じる
                    report.FormClose()
                End Try
            Loop
        Next

    End Sub

    ''' <summary>
    ''' 出力処理
    ''' </summary>
    ''' <param name="report">Report</param>
    ''' <param name="info">OutputInfoItem</param>
    ''' <param name="meisaiid">明細ID</param>
    ''' <param name="seizoRows">M_HtsC10xSeizoRow[]</param>
    ''' <param name="gyouBan">業番</param>
    ''' <param name="denkiKyokyuGyoKbn">電気供給業区分</param>
    ''' <returns>明細ID</returns>
    Private Function OutputPage(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal meisaiid As Integer, ByVal seizoRows() As HtsC10xSeizoData.M_HtsC10xSeizoRow, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean) As Integer
        ' Delegates to the detail writer and returns its next index unchanged.
        meisaiid = Me.OutPutPageC10SeizoMeisaiDetail(report, meisaiid, seizoRows, gyouBan, denkiKyokyuGyoKbn)
        Return meisaiid
    End Function

    ''' <summary>
    ''' C10縮小分割明細データ出力処理
    ''' </summary>
    ''' <param name="report">Report</param>
    ''' <param name="meisaiId">明細ID</param>
    ''' <param name="seizoRows">M_HtsC10xSeizoRow[]</param>
    ''' <param name="gyouBan">業番</param>
    ''' <param name="denkiKyokyuGyoKbn">供給業区分</param>
    ''' <returns>処理済明細ID</returns>
    Private Function OutPutPageC10SeizoMeisaiDetail(ByVal report As EngineBase, ByVal meisaiId As Integer, ByVal seizoRows() As HtsC10xSeizoData.M_HtsC10xSeizoRow, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean) As Integer
        ' Slot number on the page, starting at 1. It appears in field names as "(01)" to "(12)".
        Dim pageMeisaiId As Integer = 1
        ' Stops at whichever comes first: the rows run out or the slots are full. OutputEdit only
        ' calls with meisaiId in range, so each page gets at least one row.
        Do Until seizoRows.Length - 1 < meisaiId OrElse Me.PAGE_DETAIL_COUNTN < pageMeisaiId
            '明細種類判定
            Select Case Me.GetMeisaiShurui(meisaiId, seizoRows)
                Case MeisaiShurui.Detail
                    Me.OutoutDetailRow(report, pageMeisaiId, seizoRows(meisaiId), gyouBan, denkiKyokyuGyoKbn)
                Case MeisaiShurui.Shokei
                    Me.OutoutShokeiRow(report, pageMeisaiId, seizoRows(meisaiId), gyouBan, denkiKyokyuGyoKbn)
            End Select
            ' Both counters advance together, so each row fills exactly one slot, whether it is a
            ' detail or a subtotal row.
            meisaiId += 1
            pageMeisaiId += 1
        Loop
        ' The returned index is the first row of the next page, or the row count when the pass is
        ' finished.
        Return meisaiId
    End Function
    ''' <summary>
    ''' 明細種類を判定する
    ''' </summary>
    ''' <param name="meisaiid">明細ID</param>
    ''' <param name="seizoRows">M_HtsC10xSeizoRow[]</param>
    ''' <returns>明細種類</returns>
    ''' <remarks>
    ''' seizoRows(meisaiid)がMeisaiKbn="0"なら明細行、それ以外なら小計行の
    ''' MeisaiShuruiを返す
    ''' </remarks>
    Private Function GetMeisaiShurui(ByVal meisaiid As Integer, ByVal seizoRows() As HtsC10xSeizoData.M_HtsC10xSeizoRow) As MeisaiShurui
        Dim curRow As HtsC10xSeizoData.M_HtsC10xSeizoRow = seizoRows(meisaiid)
        If curRow.MeisaiKbn = "0" Then
            Return MeisaiShurui.Detail
        Else
            Return MeisaiShurui.Shokei
        End If
    End Function

    ''' <summary>
    ''' ページ開始時、縮小分割レイヤー表示判定
    ''' </summary>
    ''' <param name="ds">DataSet</param>
    ''' <param name="meisaiid">明細ID</param>
    ''' <param name="seizoRows">M_HtsC10xSeizoRow[]</param>
    ''' <returns>True:縮小分割レイヤー表示 | False:初期表示レイヤー表示</returns>
    ''' <remarks></remarks>
    Private Function IsShukushoLayer(ByVal ds As System.Data.DataSet, ByVal meisaiid As Integer, ByVal seizoRows() As HtsC10xSeizoData.M_HtsC10xSeizoRow, ByVal gyouBan As Integer) As Boolean
        ' Largest amount and headcount that fit the normal fields; anything larger needs the
        ' reduced layers. Example: an amount of 1,000,000 exceeds 999,999 and gives True.
        Dim limitMaxKin As Decimal = 999999
        Dim limitMaxNin As Decimal = 99999
        Dim htsC10 As New HtsC10Data
        ' A fresh copy of M_HtsC10 is merged from the data set on each call, which means once per
        ' page.
        htsC10.Merge(ds.Tables("M_HtsC10"))
        Return IsOutGakuLengthOther(limitMaxKin, limitMaxNin, seizoRows, htsC10, meisaiid, gyouBan)
    End Function
    ''' <summary>
    ''' 金額が枠に収まるか調査(1レコードでも収まりを超えてれば溢れる判定)
    ''' </summary>
    ''' <param name="limitMaxKin">金額の最大値</param>
    ''' <param name="limitMaxNin">人数の最大値</param>
    ''' <param name="seizoRows">M_HtsC10xSeizoRow配列</param>
    ''' <param name="HtsC10">HtsC10Data</param>
    ''' <returns>True:枠に収まらない, False:収まる</returns>
    ''' <remarks></remarks>
    Private Function IsOutGakuLengthOther(ByVal limitMaxKin As Decimal, ByVal limitMaxNin As Decimal, ByVal seizoRows() As HtsC10xSeizoData.M_HtsC10xSeizoRow, ByVal HtsC10 As HtsC10Data, ByVal meisaiid As Integer, ByVal gyouBan As Integer) As Boolean
        '次ページが存在するか判定
        Dim c10Rows() As HtsC10xSeizoData.M_HtsC10xSeizoRow = seizoRows
        Dim lastIndex As Integer
        ' The window is the twelve rows the page will print. Example: with 30 rows and meisaiid
        ' 12, 24 <= 30 gives lastIndex 23; with meisaiid 24, 36 > 30 gives lastIndex 29.
        If meisaiid + 12 <= c10Rows.Length Then
            lastIndex = meisaiid + 11
        Else
            lastIndex = c10Rows.Length - 1
        End If

        ' Returns True at the first field over its limit. Amounts are compared with limitMaxKin,
        ' and only NDofukenBunkatsuKijunNin is compared with limitMaxNin. The test is strict, so
        ' exactly 999,999 still fits.
        For i As Integer = meisaiid To lastIndex
            '数字だけの判定で構わない
            '必要な情報は以下
            'パターン　net
            '１２）事業分割基準
            '１３）人数
            '１５）確定（所得）
            '１６）繰延資産
            '１７）不確定（所得）
            '１８）事業主特別控除額（要）
            If limitMaxKin < NullReplace.NDec(seizoRows(i).NJigyoShotoku800Under) Then
                Return True
            End If
            If limitMaxKin < NullReplace.NDec(seizoRows(i).NJigyoShotoku800Over) Then
                Return True
            End If
            If limitMaxKin < NullReplace.NDec(seizoRows(i).NJigyoShotoku) Then
                Return True
            End If
            If limitMaxKin < NullReplace.NDec(seizoRows(i).NJigyoFukakachi) Then
                Return True
            End If
            If limitMaxKin < NullReplace.NDec(seizoRows(i).NJigyoShihonkin) Then
                Return True
            End If
            If limitMaxKin < NullReplace.NDec(seizoRows(i).NJigyoShunyu) Then
                Return True
            End If
            If limitMaxNin < NullReplace.NDec(seizoRows(i).NDofukenBunkatsuKijunNin) Then
                Return True
            End If
            If limitMaxKin < NullReplace.NDec(seizoRows(i).NDofukenBunkatsuStandard) Then
                Return True
            End If

        Next
        c10Rows = Nothing

        '(４）合計行
        With HtsC10
            ' The pass totals are checked on every page. A total over its limit therefore puts
            ' every page of the pass on the reduced layers, not just the last page. M_HtsC10 is
            ' read by position gyouBan.
            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShotoku800UnderTotal) Then
                Return True
            End If
            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShotoku800OverTotal) Then
                Return True
            End If
            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShotokuTotal) Then
                Return True
            End If
            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoFukakachiTotal) Then
                Return True
            End If
            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShihonkinTotal) Then
                Return True
            End If
            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NJigyoShunyuTotal) Then
                Return True
            End If
            If limitMaxKin < NullReplace.NDec(.M_HtsC10(gyouBan).NDofukenBunkatsuStandardTotal) Then
                Return True
            End If
        End With

        ' Reached only when every checked row field and every total fits.
        Return False
    End Function

    ''' <summary>
    ''' DataSet編集処理
    ''' </summary>
    ''' <param name="Report">Report</param>
    ''' <param name="info">OutputInfoItem</param>
    ''' <param name="gyouBan">業番</param>
    ''' <param name="denkiKyokyuGyoKbn">電気供給業区分</param>
    ''' <remarks></remarks>
    Sub EditDataSet(ByVal Report As EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)
        ' The four typed sets are filled from info.Data, which CheckDataSet has already padded.
        ' That padding keeps the row-0 reads in EditDataSetC10 from failing on empty tables.
        Dim common As New CmmKomonsakiInfoData
        Dim htsBasic As New HtsBasicInfoData
        Dim htsChiho As New HtsChihoBasicInfoData
        Dim c10 As New HtsC10Data

        common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
        htsChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
        c10.Merge(info.Data.Tables("M_HtsC10"))

        Me.EditDataSetC10(Report, common, htsBasic, htsChiho, c10, info, gyouBan, denkiKyokyuGyoKbn)

        ' Read after EditDataSetC10 has used htsChiho. Only row 0 is consulted.
        Me.TodofukenBunkatukbn = htsChiho.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn

        common.Dispose()
        htsBasic.Dispose()
        htsChiho.Dispose()
        c10.Dispose()
    End Sub

    ''' <summary>
    ''' Pads the data and loads the seizo rows before printing. OutputEdit relies on it for every
    ''' row-0 read that follows.
    ''' </summary>
    Private Sub CheckDataSet(ByVal ds As DataSet)
        Dim common As New CmmKomonsakiInfoData
        Dim htsBasic As New HtsBasicInfoData
        Dim htsChiho As New HtsChihoBasicInfoData
        Dim c10 As New HtsC10Data

        'データが存在しない場合は新たにデータを作成する
        common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
        htsBasic.Merge(ds.Tables("M_HtsBasicInfo"))
        htsChiho.Merge(ds.Tables("M_HtsChihoBasicInfo"))
        c10.Merge(ds.Tables("M_HtsC10"))
        ' The seizo table is merged into the instance-wide C10Seizo, which is the only place
        ' OutputEdit reads seizo rows from.
        Me.C10Seizo.Merge(ds.Tables("M_HtsC10xSeizo"))

        ' Each empty table gets one row carrying only JimushoID and NaibuID (M_HtsC10 two, for
        ' gyouBan 0 and 1), so the later reads of row 0 do not fail on an empty table. These four
        ' tables are merged back into ds, while M_HtsC10xSeizo stays only in C10Seizo.
        If 0 = common.M_CmmKomonsakiInfo.Count Then
            Dim common_row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
            common_row = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            common_row.JimushoID = UserContext.JimushoID
            common_row.NaibuID = UserContext.Komonsaki.NaibuID
            common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(common_row)
        End If
        If 0 = htsBasic.M_HtsBasicInfo.Count Then
            Dim htsBasic_row As HtsBasicInfoData.M_HtsBasicInfoRow
            htsBasic_row = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            htsBasic_row.JimushoID = UserContext.JimushoID
            htsBasic_row.NaibuID = UserContext.Komonsaki.NaibuID
            htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(htsBasic_row)
        End If
        If 0 = htsChiho.M_HtsChihoBasicInfo.Count Then
            Dim htsChiho_row As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
            htsChiho_row = htsChiho.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            htsChiho_row.JimushoID = UserContext.JimushoID
            htsChiho_row.NaibuID = UserContext.Komonsaki.NaibuID
            htsChiho.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(htsChiho_row)
        End If
        If 0 = c10.M_HtsC10.Count Then
            ' Entered only when the table was empty, and then adds exactly two rows.
            Do While c10.M_HtsC10.Count < 2
                Dim c10_row As HtsC10Data.M_HtsC10Row
                c10_row = c10.M_HtsC10.NewM_HtsC10Row
                c10_row.JimushoID = UserContext.JimushoID
                c10_row.NaibuID = UserContext.Komonsaki.NaibuID
                ' Count is read before the row is added, so the first placeholder gets "0" and the
                ' second gets "1", matching gyouBan.
                c10_row.JigyoYoshikiKbn = c10.M_HtsC10.Count.ToString()
                c10.M_HtsC10.AddM_HtsC10Row(c10_row)
            Loop
        End If
        If 0 = Me.C10Seizo.M_HtsC10xSeizo.Count Then
            Dim c10Seizo_row As HtsC10xSeizoData.M_HtsC10xSeizoRow
            c10Seizo_row = Me.C10Seizo.M_HtsC10xSeizo.NewM_HtsC10xSeizoRow
            c10Seizo_row.JimushoID = UserContext.JimushoID
            c10Seizo_row.NaibuID = UserContext.Komonsaki.NaibuID
            c10Seizo_row.MeisaiID = 0
            Me.C10Seizo.M_HtsC10xSeizo.AddM_HtsC10xSeizoRow(c10Seizo_row)
        End If
        ' ds is info.Data, so merging back makes the placeholders visible to EditDataSet,
        ' IsShukushoLayer and OutoutGokeiRow.
        ds.Merge(common.M_CmmKomonsakiInfo)
        ds.Merge(htsBasic.M_HtsBasicInfo)
        ds.Merge(htsChiho.M_HtsChihoBasicInfo)
        ds.Merge(c10.M_HtsC10)

        common.Dispose()
        htsBasic.Dispose()
        htsChiho.Dispose()
        c10.Dispose()
    End Sub
    ''' <summary>
    ''' Fills one detail slot, with detailid as the two-digit suffix of each field name. It writes
    ''' the name, the address, the business split base and, where allowed, the prefecture split
    ''' base.
    ''' </summary>
    Private Sub OutoutDetailRow(ByVal report As EngineBase, ByVal detailid As Integer, ByVal rowMeisai As HtsC10xSeizoData.M_HtsC10xSeizoRow, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)
        '明細行(値セットのみ)

        '１）事業所名
        '【事業所名】
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(NullReplace.NStr(rowMeisai.JigyoshoName)) >= 13 Then
            ' Names of 13 Shift_JIS bytes or more use the main name field and are cut with
            ' VBB.MidB(…, 1, 40) when over 40 bytes; shorter names go to the "-01" field. Example:
            ' eight full-width characters are 16 bytes and use the main field, while six are 12
            ' bytes and use "-01".
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(NullReplace.NStr(rowMeisai.JigyoshoName)) <= 40 Then
                Me.ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")", rowMeisai.JigyoshoName)
            Else
                Me.ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")", VBB.MidB(NullReplace.NStr(rowMeisai.JigyoshoName), 1, 40))
            End If
        Else
            '20250527　改修　20バイト以内もデータを印字する
            Me.ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")-01", rowMeisai.JigyoshoName)
        End If

        '１）所在地
        '【所在地】
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(NullReplace.NStr(rowMeisai.Address)) >= 13 Then
            ' The address follows the same 13 and 40 byte thresholds, choosing between WT-ADR-2
            ' and WT-ADR-1.
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(NullReplace.NStr(rowMeisai.Address)) <= 40 Then
                Me.ReportText(report, "WT-ADR-2(" & detailid.ToString("00") & ")", rowMeisai.Address)
            Else
                Me.ReportText(report, "WT-ADR-2(" & detailid.ToString("00") & ")", VBB.MidB(NullReplace.NStr(rowMeisai.Address), 1, 40))
            End If
        Else
            '20250527　改修　20バイト以内もデータを印字する
            Me.ReportText(report, "WT-ADR-1(" & detailid.ToString("00") & ")", rowMeisai.Address)
        End If

        '１２）事業分割基準
        '【人数】
        Me.ReportText(report, "WA-C000-001-KJ-01(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NJigyoBunkatsuKijunJitsu, "###,###", 7, False))
        ' KJ-01 and KJ-02 are written for every detail row, whatever gyouBan is.
        Me.ReportText(report, "WA-C000-001-KJ-02(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NJigyoBunkatsuKijun, "##,###,##0", 10, False))
        '２）都道府県分割基準
        '【人数】
        If gyouBan = 0 OrElse (gyouBan = 1 AndAlso denkiKyokyuGyoKbn) Then
            ' These fields print only for gyouBan 0, or for gyouBan 1 when the electricity supply
            ' flag is set. OutputEdit picks gyouBan 1 alone exactly when that flag is true, so in
            ' a two-pass print the gyouBan 1 pages leave these slots empty.
            Me.ReportText(report, "WA-C000-001-KJ-03(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NDofukenBunkatsuKijunNin, "###,##0", 7, False))
            '【基準額】
            Me.ReportText(report, "WA-C100-000-25-S(" & detailid.ToString("00") & ")", NRSetFormat(NullReplace.NDec(rowMeisai.NDofukenBunkatsuStandard), "##,###,###", 10, False))
        End If

    End Sub
    ''' <summary>
    ''' Fills a subtotal slot. Unlike a detail row, it also writes the income columns from the row.
    ''' </summary>
    Private Sub OutoutShokeiRow(ByVal report As EngineBase, ByVal detailid As Integer, ByVal rowMeisai As HtsC10xSeizoData.M_HtsC10xSeizoRow, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)
        '縮小分割小計行(値セットのみ)

        '１）事業所名
        '【事業所名】
        If rowMeisai.IsJigyoshoNameNull = False Then
            ' A named subtotal row lays out its name like a detail row, with the same 13 and 40
            ' byte thresholds.
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(rowMeisai.JigyoshoName) >= 13 Then
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(rowMeisai.JigyoshoName) <= 40 Then
                    Me.ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")", rowMeisai.JigyoshoName)
                Else
                    Me.ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")", VBB.MidB(rowMeisai.JigyoshoName, 1, 40))
                End If
            Else
                '20250527　改修　20バイト以内もデータを印字する
                Me.ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")-01", rowMeisai.JigyoshoName)
            End If
        Else
            '20250527　改修　小計は入力不可の為、空文字を印字
            Me.ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")", "")
        End If

        '１）所在地
        '【所在地】
        If rowMeisai.IsJigyoshoNameNull = False Then
            ' This branch also keys on JigyoshoName being null, not on the address. An unnamed
            ' subtotal row gets the "（小計）" label in WC-SYOUKEI-nn in place of an address.
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(rowMeisai.Address) >= 13 Then
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(rowMeisai.Address) <= 40 Then
                    Me.ReportText(report, "WT-ADR-2(" & detailid.ToString("00") & ")", rowMeisai.Address)
                Else
                    Me.ReportText(report, "WT-ADR-2(" & detailid.ToString("00") & ")", VBB.MidB(rowMeisai.Address, 1, 40))
                End If
            Else
                '20250527　改修　20バイト以内もデータを印字する
                Me.ReportText(report, "WT-ADR-1(" & detailid.ToString("00") & ")", rowMeisai.Address)
            End If
        Else
            '20250527　改修　小計は入力不可の為、空文字を印字
            Me.ReportText(report, "WC-SYOUKEI-" & detailid.ToString("00"), "（小計）")
        End If

        '１２）事業分割基準
        '【人数】
        Me.ReportText(report, "WA-C000-001-KJ-01(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NJigyoBunkatsuKijunJitsu, "###,###", 7, False))
        ' The subtotal's second base field uses the C060 prefix, unlike the C000 field that a
        ' detail row writes.
        Me.ReportText(report, "WA-C060-000-KJ-02(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NJigyoBunkatsuKijun, "##,###,##0", 10, False))
        '１３）事業所得金額＿400万以下分
        '【所得金額】
        If gyouBan = 0 Then
            ' The up-to-4M and up-to-8M income fields, and NJigyoShotoku at KAZEI-37, are printed
            ' only for gyouBan 0.
            Me.ReportText(report, "WA-C060-000-KAZEI-34(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NJigyoShotoku400Under, "#,###", 5, False))
            '１４）事業所得金額＿800万以下分
            '【所得金額】
            Me.ReportText(report, "WA-C060-000-KAZEI-35(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NJigyoShotoku800Under, "##,###,###", 10, False))
        End If
        '１５）事業所得金額＿上の合計
        '【所得金額】
        Me.ReportText(report, "WA-C060-000-KAZEI-36(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NJigyoShotoku800Over, "##,###,###", 10, False))
        ' NJigyoShotoku800Over goes to both KAZEI-36 and KAZEI-38.
        Me.ReportText(report, "WA-C060-000-KAZEI-38(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NJigyoShotoku800Over, "##,###,###", 10, False))
        If gyouBan = 0 Then
            Me.ReportText(report, "WA-C060-000-KAZEI-37(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NJigyoShotoku, "##,###,###", 10, False))
        End If
        '１６）事業所得金額＿確定所得申告分
        '【所得金額】
        Me.ReportText(report, "WA-C060-000-KAZEI-40(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NJigyoFukakachi, "##,###,###", 10, False))
        '１７）事業所得金額＿繰延資産勘定償却額
        '【所得金額】
        Me.ReportText(report, "WA-C060-000-KAZEI-42(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NJigyoShihonkin, "##,###,###", 10, False))
        '１８）事業所得金額＿純損失等の繰戻しによる還付額
        '【所得金額】
        '※⑩非課税所得11
        Me.ReportText(report, "WA-C060-000-KAZEI-44(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NJigyoShunyu, "##,###,###", 10, False))
        '２）都道府県分割基準
        '【人数】
        If gyouBan = 0 OrElse (gyouBan = 1 AndAlso denkiKyokyuGyoKbn) Then
            ' Same condition as the detail row's prefecture fields.
            Me.ReportText(report, "WA-C060-000-KJ-03(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NDofukenBunkatsuKijunNin, "###,##0", 7, False))
            '【基準額】
            Me.ReportText(report, "WA-C060-000-07(" & detailid.ToString("00") & ")", NRSetFormat(rowMeisai.NDofukenBunkatsuStandard, "##,###,###", 10, False))
        End If


    End Sub

    ''' <summary>
    ''' Writes the pass's totals on its last page, taken from M_HtsC10 row gyouBan.
    ''' </summary>
    Private Sub OutoutGokeiRow(ByVal report As EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)
        'データセット取得
        Dim c10 As New HtsC10Data
        c10.Merge(info.Data.Tables("M_HtsC10"))
        Dim htsBasic As New HtsBasicInfoData
        htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
        Dim common As New CmmKomonsakiInfoData
        common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
        Dim HtsB010Common As New HtsB010CommonData
        HtsB010Common.Merge(info.Data.Tables("M_HtsB010Common"))

        Dim gaikei As Boolean
        With htsBasic
            ' Read from row 0 of M_HtsBasicInfo, which exists because CheckDataSet padded the
            ' table.
            gaikei = .M_HtsBasicInfo(0).GaikeiKazeiKbn

        End With
        ' M_HtsC10 is read by position gyouBan, so it must hold the row for gyouBan 0 at index 0
        ' and the row for gyouBan 1 at index 1. The placeholders added by CheckDataSet provide
        ' both.
        With c10.M_HtsC10(gyouBan)

            '（４）合計行
            '【人数】
            Me.ReportText(report, "WA-C100-000-ZB-SU", NRSetFormat(.NJigyoBunkatsuKijunTotalUp, "##,###,##0", 10, False))
            '【所得金額】
            If gyouBan = 0 Then
                ' The 400 and 800 splits and NJigyoShotokuTotal appear only for gyouBan 0.
                Me.ReportText(report, "WA-C100-000-18", NRSetFormat(.NJigyoShotoku400UnderTotal, "#,##0", 5, False))
                Me.ReportText(report, "WA-C100-000-19", NRSetFormat(.NJigyoShotoku800UnderTotal, "##,###,##0", 10, False))
                Me.ReportText(report, "WA-C100-000-21", NRSetFormat(.NJigyoShotokuTotal, "##,###,##0", 10, False))
            End If
            '３号様式では非課税所得控除後の金額（11の合計）
            If htsBasic.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" AndAlso gaikei = True Then
                ' When JigyoYoshikiKbn is "1" and gaikei is set, the pattern ends in "#" instead
                ' of "0", the same last-character switch that GetFormatStyle makes. The value
                ' written is identical in both branches.
                Me.ReportText(report, "WA-C100-000-20", NRSetFormat(.NJigyoShotoku800OverTotal, "##,###,###", 10, False))
            Else
                Me.ReportText(report, "WA-C100-000-20", NRSetFormat(.NJigyoShotoku800OverTotal, "##,###,##0", 10, False))
            End If
            Me.ReportText(report, "WA-C100-000-22", NRSetFormat(.NJigyoFukakachiTotal, "##,###,##0", 10, False))
            Me.ReportText(report, "WA-C100-000-23", NRSetFormat(.NJigyoShihonkinTotal, "##,###,##0", 10, False))
            Me.ReportText(report, "WA-C100-000-24", NRSetFormat(.NJigyoShunyuTotal, "##,###,##0", 10, False))
            '１０）都道府県分割基準
            '【人数】
            If gyouBan = 0 OrElse (gyouBan = 1 AndAlso denkiKyokyuGyoKbn) Then
                ' Same gyouBan and electricity condition as in the row writers.
                Me.ReportText(report, "WA-C100-000-D-SU", NRSetFormat(.NDofukenBunkatsuKijunNinTotal, "###,##0", 7, False))
                '【基準額】
                Me.ReportText(report, "WA-C100-000-25", NRSetFormat(.NDofukenBunkatsuStandardTotal, "##,###,##0", 10, False))
            End If

        End With
        c10.Dispose()
    End Sub

    ''' <summary>
    ''' Writes the first-page header: the form-type marks, the M_HtsC10 amounts for the pass, the
    ''' prefecture tax amounts and the split-base selection circles.
    ''' </summary>
    Private Sub EditDataSetC10(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal htsBasic As HtsBasicInfoData, ByVal htsChiho As HtsChihoBasicInfoData, ByVal c10 As HtsC10Data, ByVal info As OutputInfoItem, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)
        ' Exactly one of the two form-type marks shows, chosen by gyouBan.
        report.Visible("JigyoYoshiki-1go", (gyouBan = 0))
        report.Visible("JigyoYoshiki-1go-S", (gyouBan = 0))
        report.Visible("JigyoYoshiki-3go", (gyouBan = 1))
        report.Visible("JigyoYoshiki-3go-S", (gyouBan = 1))

        ' Positional read of row gyouBan. It relies on CheckDataSet's two placeholder rows when
        ' the table was empty.
        With c10.M_HtsC10(gyouBan)

            '３）損金経理による引当金等の控除額の計算(別表四（四二の三）から転記)
            'net M_HtsC10のフィールド
            '④所得金額（差引）
            '【所得金額】
            If (gyouBan = 0) Then
                '④所得金額（４００万円以下の金額）
                Me.ReportText(report, "Shotoku400UnderGaku", NRSetFormat(.NShotoku400UnderGaku, "#,###,###,###,###", 19, True))
                '④所得金額（８００万円以下の金額）
                Me.ReportText(report, "Shotoku800UnderGaku", NRSetFormat(.NShotoku800UnderGaku, "#,###,###,###,###", 19, True))
                '④所得金額（８００万円超の金額）
                Me.ReportText(report, "Shotoku800OverGaku", NRSetFormat(.NShotoku800OverGaku, "#,###,###,###,###", 19, True))
                '④所得金額計
                Me.ReportText(report, "ShotokuTotal", NRSetFormat(.NShotokuTotal, "#,###,###,###,###", 19, True))

            End If

            '⑤欠損金(確定所得申告分を除く。)
            Me.ReportText(report, "ShotokuKeigenFutekiyoGaku", NRSetFormat(.NShotokuKeigenFutekiyoGaku, "#,###,###,###,###", 19, True))
            '⑥不確定所得
            Me.ReportText(report, "FukakachiGaku", NRSetFormat(.NFukakachiGaku, "#,###,###,###,###", 19, True))
            '⑦資本金額又は出資金の額
            '【所得金額】
            Me.ReportText(report, "Shihonkin", NRSetFormat(.NShihonkin, "#,###,###,###,###", 19, True))
            '⑧純損失等の繰戻しによる還付額
            '【所得金額】
            Me.ReportText(report, "Shunyukingaku", NRSetFormat(.NShunyukingaku, "#,###,###,###,###", 19, True))

        End With

        '５）都道府県法標準税率による税額
        With htsChiho.M_HtsChihoBasicInfo(0)
            ' Prefecture tax amounts come from row 0 of M_HtsChihoBasicInfo, under the same
            ' gyouBan and electricity condition as the split fields.
            If gyouBan = 0 OrElse (gyouBan = 1 AndAlso denkiKyokyuGyoKbn) Then
                Me.ReportText(report, "WA-C000-000-01-O", NRSetFormat(.NKazeiStandardShitohitokuZeigaku, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "WA-C000-000-01", NRSetFormat(.NKazeiStandardZeigaku, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "KazeiStandardSpecialKojoGaku", NRSetFormat(.NKazeiStandardSpecialKojoGaku, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "WA-C000-000-04", NRSetFormat(.NKazeiStandardKampuKojoGaku, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "WA-C000-000-05", NRSetFormat(.NKazeiStandardTaishokuNenkinHojinZei, "#,###,###,###,###", 19, True))
                Me.ReportText(report, "KazeiStandardHojinSashihikiTotal", NRSetFormat(.NKazeiStandardHojinSashihikiTotal, "#,###,###,###,###", 19, True))
            End If
        End With

        '(択一)
        '変更事由
        With htsBasic.M_HtsBasicInfo(0)
            '事業分割基準の区分が電気ガス供給業の場合
            ' 業区分の「1」を埋める
            If NullReplace.NStr(.TekiyoJigyoBunkatsuKijunKbn) = "0" Then
                ' TekiyoJigyoBunkatsuKijunKbn "0" shows circle 01, "1" shows circle 02 and "3"
                ' shows circle 04. Circle 03 is always hidden, and any other value hides all four.
                report.Visible("CIRCLE-ZB-KBN-01", True)
                report.Visible("CIRCLE-ZB-KBN-01-S", True)
            Else
                report.Visible("CIRCLE-ZB-KBN-01", False)
                report.Visible("CIRCLE-ZB-KBN-01-S", False)
            End If

            If NullReplace.NStr(.TekiyoJigyoBunkatsuKijunKbn) = "1" Then
                report.Visible("CIRCLE-ZB-KBN-02", True)
                report.Visible("CIRCLE-ZB-KBN-02-S", True)
            Else
                report.Visible("CIRCLE-ZB-KBN-02", False)
                report.Visible("CIRCLE-ZB-KBN-02-S", False)
            End If

            report.Visible("CIRCLE-ZB-KBN-03", False)
            report.Visible("CIRCLE-ZB-KBN-03-S", False)

            If NullReplace.NStr(.TekiyoJigyoBunkatsuKijunKbn) = "3" Then
                report.Visible("CIRCLE-ZB-KBN-04", True)
                report.Visible("CIRCLE-ZB-KBN-04-S", True)
            Else
                report.Visible("CIRCLE-ZB-KBN-04", False)
                report.Visible("CIRCLE-ZB-KBN-04-S", False)
            End If

            '事業分割基準
            Me.ReportText(report, "WA-C000-000-ZB-TANI", NullReplace.NStr(.BunkatsuKijunTani1))
        End With

    End Sub

    ''' <summary>
    ''' テキスト項目設定（－Ｓ付きテキストも同様に設定）
    ''' </summary>
    ''' <param name="report">Report</param>
    ''' <param name="objname">項目名</param>
    ''' <param name="value">設定データ</param>
    ''' <remarks></remarks>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
        ' Every value goes to the named field and to its "-S" twin, so callers pass only the base
        ' name.
        report.Text(objname, value)
        report.Text(objname & "-S", value)
    End Sub

    ''' <summary>
    ''' フォーマットスタイル返し
    ''' </summary>
    ''' <param name="isZeroVisible">0表示</param>
    ''' <param name="formatstring"></param>
    ''' <returns>フォーマット</returns>
    ''' <remarks></remarks>
    Private Function GetFormatStyle(ByVal isZeroVisible As Boolean, ByVal formatstring As String) As String
        ' Only the last character is replaced: "##,##0" with False gives "##,###", and "##,###"
        ' with True gives "##,##0". An empty formatstring makes Substring throw
        ' ArgumentOutOfRangeException.
        If isZeroVisible Then
            Return formatstring.Substring(0, formatstring.Length - 1) & "0"
        Else
            Return formatstring.Substring(0, formatstring.Length - 1) & "#"
        End If
    End Function


End Class
End Namespace
