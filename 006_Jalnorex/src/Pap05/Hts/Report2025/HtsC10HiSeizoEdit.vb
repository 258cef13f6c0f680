' Lays out a multi-page report form (HTEA0000_2) that lists rows of M_HtsC10xHiSeizo, one per
' slot, followed by a grand-total row taken from M_HtsC10. OutputEdit first runs CheckDataSet,
' which pads empty tables in the input DataSet with default rows and loads the detail rows into
' the C10HiSeizo field. It then makes one or two passes, each keyed by a JigyoYoshikiKbn value (0
' or 1) chosen from the basic-info row. Each pass opens one form per page of up to twelve rows and
' picks a normal or reduced layer set through IsShukushoLayer. It prints the header through
' EditDataSet only on the first page, fills row slots through OutputPage, and adds the total row
' through OutoutGokeiRow on the last page. Every text value goes through ReportText, which writes
' the same value to an object and to its "-S" twin.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025
    ''' <summary>
    '''HTSC10（読込用データに散乱データ無し）
    ''' </summary>
    <ClassVersion("11.4.0")> _
    Public Class HtsC10HiSeizoEdit
        Inherits Jalnorex.Pap05.Framework.Report.Engine.EditBase
#Region "定数"
        ''' <summary>
        '''クラス名
        ''' </summary>
        ''' <remarks></remarks>
        Private Const ClassName As String = "HtsC10HiSeizoEdit"

        ''' <summary>
        ''' 明細行の最大数
        ''' </summary>
        ''' <remarks></remarks>
        Private PAGE_DETAIL_COUNTN As Int32 = 12

#End Region
#Region "内部処理用データ定義"

        ''' <summary>
        ''' Holds the detail rows that CheckDataSet merges in from the input table M_HtsC10xHiSeizo,
        ''' and OutputEdit selects each pass's rows from here. CheckDataSet merges into it without
        ''' clearing it first, so its content depends on every earlier merge on the same instance.
        ''' </summary>
        Private m_C10HiSeizo As New HtsC10xHiSeizoData
        Friend Property C10HiSeizo() As HtsC10xHiSeizoData
            Get
                Return Me.m_C10HiSeizo
            End Get
            Set(ByVal value As HtsC10xHiSeizoData)
                Me.m_C10HiSeizo = value
            End Set
        End Property


        Private m_C10Total As New HtsC10Data
        Friend Property C10Total() As HtsC10Data
            Get
                Return Me.m_C10Total
            End Get
            Set(ByVal value As HtsC10Data)
                Me.m_C10Total = value
            End Set
        End Property

        ''' <summary>
        ''' 選択した都道府県の都道府県分割基準
        ''' 被合併市町村の場合、帳票１枚につき１つの読込データだけにする
        ''' </summary>
        ''' <remarks></remarks>
        Private TodofukenBunkatukbn As String

#End Region

#Region "入力"
        ''' <summary>
        ''' 作成するレポート分のデータを出力する
        ''' </summary>
        ''' <param name="Report">レポートクラス</param>
        ''' <remarks></remarks>
        Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
            '報告書出力のとき帳票を出力しない
            If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.Houkokusyo Then Exit Sub
            ' Must run before anything reads info.Data. It inserts default rows into empty tables
            ' and merges them back, so the (0) and (gyouBan) row lookups here and in EditDataSet,
            ' IsShukushoLayer and OutoutGokeiRow find a row. It also fills C10HiSeizo, which the
            ' Select below reads.
            CheckDataSet(info.Data)
            'タイトルの数
            Dim numberOfTitle As Integer = 1
            ' A separate typed copy of the basic-info table; its first row decides how many passes
            ' run and which JigyoYoshikiKbn each pass selects.
            Dim Dayo As New HtsBasicInfoData
            '事業年度ループ
            Dayo.Merge(info.Data.Tables("M_HtsBasicInfo"))
            ' Captured once and handed to every row and total writer, where gyouBan 1 prints the
            ' prefecture division columns only when this flag is set.
            Dim DenkiKyokyuGyoKbn As Boolean = Dayo.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn
            Dim TotalGyoBan As Integer
            ' The loop variable is also bumped inside the body, so the pass count depends on the
            ' branch taken. With JigyoYoshikiKbn "0", year 0 gives TotalGyoBan 0, year becomes 1,
            ' Next makes it 2, and the loop ends after one pass. The same happens with TotalGyoBan
            ' 1 when DenkiKyokyuGyoKbn is set. Otherwise two passes run, with TotalGyoBan 0 and
            ' then 1.
            For year As Integer = 0 To numberOfTitle
                Dim HiSeizoRows() As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow
                ' This test comes first, so a JigyoYoshikiKbn of "0" yields only the gyouBan 0
                ' pass even when DenkiKyokyuGyoKbn is also True.
                If Dayo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                    TotalGyoBan = 0
                    year = year + 1
                ElseIf Dayo.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = True Then
                    TotalGyoBan = 1
                    year = year + 1
                Else
                    ' With both flags off, the pass index itself becomes the JigyoYoshikiKbn
                    ' filter, so the first pass prints rows tagged "0" and the second rows tagged
                    ' "1".
                    TotalGyoBan = year
                End If
                ' Rows for this pass, filtered on JigyoYoshikiKbn equal to TotalGyoBan and sorted
                ' by MeisaiID; that order fixes both the page breaks and the slot positions. If no
                ' row matches, the Do loop never runs and the pass prints no page, not even the
                ' total row.
                HiSeizoRows = DirectCast(Me.C10HiSeizo.M_HtsC10xHiSeizo.Select("JigyoYoshikiKbn = '" + TotalGyoBan.ToString + "'", "MeisaiID"), HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow())

                ' Index of the next unprinted row in HiSeizoRows. It is advanced only by
                ' OutputPage, which returns the index after the last row it placed.
                Dim meisaiid As Integer = 0
                'HTSA100明細ループ
                Do Until HiSeizoRows.Length - 1 < meisaiid
                    ' One iteration per printed page. The Finally closes the form even if filling
                    ' it throws, so a page is never left open after an exception.
                    Try
                        ' Each page is a fresh instance of the form, so everything set below
                        ' applies to this page only.
                        Report.FormOpen("HTEA0000_2", False)
                        '縮小レイヤーの設定
                        If Me.IsShukushoLayer(info.Data, meisaiid, HiSeizoRows, TotalGyoBan) Then
                            ' Layers C and D are used when IsShukushoLayer finds an amount above
                            ' 999999 or a head count above 99999, either in this page's rows or in
                            ' the pass's total row. Layer E is on in both cases.
                            Report.LayerSet("C,D,E")
                        Else
                            Report.LayerSet("A,B,E")
                        End If

                        '座標設定
                        Me.PositionSetting(Report, info)

                        ' Only the first page of each pass gets the header block from EditDataSet,
                        ' which includes the division-basis circle marks; later pages hide all
                        ' four mark pairs instead.
                        If meisaiid = 0 Then
                            'データのセット
                            EditDataSet(Report, info, TotalGyoBan, DenkiKyokyuGyoKbn)
                            'HTSC010ヘッダー以外データセット
                        Else
                            ' Both the normal and the "-S" object of each mark are hidden,
                            ' matching the pairs that EditDataSetC10 toggles on the first page.
                            Report.Visible("CIRCLE-ZB-KBN-01", False)
                            Report.Visible("CIRCLE-ZB-KBN-01-S", False)
                            Report.Visible("CIRCLE-ZB-KBN-02", False)
                            Report.Visible("CIRCLE-ZB-KBN-02-S", False)
                            Report.Visible("CIRCLE-ZB-KBN-03", False)
                            Report.Visible("CIRCLE-ZB-KBN-03-S", False)
                            Report.Visible("CIRCLE-ZB-KBN-04", False)
                            Report.Visible("CIRCLE-ZB-KBN-04-S", False)
                        End If


                        ' The business-year start and end dates are each split into four parts
                        ' (format codes "g", "y", "m", "d"). They are repeated on every page,
                        ' together with the client name.
                        Me.ReportText(Report, "WA-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
                        Me.ReportText(Report, "WA-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
                        Me.ReportText(Report, "WA-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
                        Me.ReportText(Report, "WA-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
                        Me.ReportText(Report, "WA-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
                        Me.ReportText(Report, "WA-ZGYO-IYY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
                        Me.ReportText(Report, "WA-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
                        Me.ReportText(Report, "WA-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))
                        Me.ReportText(Report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

                        ' Sets the copy label from the requested report kind; a kind not listed
                        ' here leaves WR-YOUTO untouched.
                        Select Case info.ReportSyurui
                            Case ReportSyurui.TeishutuYou
                                Me.ReportText(Report, "WR-YOUTO", "提出用")
                            Case ReportSyurui.TeishutuYouSyatiDataRead
                                Me.ReportText(Report, "WR-YOUTO", "提出用写")
                            Case ReportSyurui.Hikae
                                Me.ReportText(Report, "WR-YOUTO", "控用")
                            Case ReportSyurui.OfficeHikae
                                Me.ReportText(Report, "WR-YOUTO", "事務所控用")
                        End Select
                        'HTSA100ページごとの出力
                        meisaiid = OutputPage(Report, info, meisaiid, HiSeizoRows, TotalGyoBan, DenkiKyokyuGyoKbn)
                        '総計行をつくる
                        If meisaiid < HiSeizoRows.Length Then 'おおきい
                        Else
                            ' Reached only when OutputPage has consumed the last row, so the total
                            ' row appears once per pass, on its final page. For example, 30 rows
                            ' give pages holding rows 0-11, 12-23 and 24-29, and only the third
                            ' page carries the total.
                            OutoutGokeiRow(Report, info, TotalGyoBan, DenkiKyokyuGyoKbn)
                        End If
                        If HiSeizoRows.Length - 1 < meisaiid Then
                        Else
                            ' Printed on every page except the last of a pass. After the first
                            ' page of the 30-row example, meisaiid is 12, which is still within
                            ' bounds, so that page gets the continuation text.
                            ReportText(Report, "WR-MOJI", "次頁へつづく")
                        End If
                    Finally
                        Report.FormClose()
                    End Try
                Loop
            Next
        End Sub
        ''' <summary>
        ''' 個別のSheet単位で作成するレポートを出力する
        ''' </summary>
        ''' <param name="report">レポートクラス</param>
        ''' <param name="info">データ</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function OutputPage(ByVal report As EngineBase, ByVal info As OutputInfoItem, ByVal meisaiid As Integer, ByVal hiSeizoRows As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow(), ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean) As Integer
            '明細部分
            meisaiid = OutPutPageC10HiSeizoMeisaiDetail(report, meisaiid, hiSeizoRows, gyouBan, denkiKyokyuGyoKbn)

            ' Returns the index of the first row not yet printed. OutputEdit uses it both to start
            ' the next page and to decide whether this page was the last.
            Return meisaiid
        End Function
        ''' <summary>
        ''' Row kinds, told apart by GetMeisaiShurui from the MeisaiKbn column; only the member
        ''' names are used for branching, never the numeric values.
        ''' </summary>
        Private Enum MeisaiShurui
            Detail = 1 '明細行
            Shokei = 2 '小計行
        End Enum
        ''' <summary>
        ''' 明細行を出力する
        ''' </summary>
        ''' <param name="report">レポート</param>
        ''' <param name="meisaiId"></param>
        ''' <param name="hiseizoRows"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function OutPutPageC10HiSeizoMeisaiDetail(ByVal report As EngineBase, ByVal meisaiId As Integer, ByVal hiseizoRows As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow(), ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean) As Integer

            ' Slot number 1 to 12 on the page. Formatted as two digits it forms the object name
            ' suffix, so slot 3 writes to names such as "WA-C000-001-JI-MEI(03)".
            Dim detailId As Integer

            ' Fills at most PAGE_DETAIL_COUNTN slots with consecutive rows starting at meisaiId.
            ' The literal 12 and 11 in IsOutGakuLengthOther check the same row window, so changing
            ' the count means changing those too.
            For detailId = 1 To Me.PAGE_DETAIL_COUNTN

                '終了チェック
                If hiseizoRows.Length - 1 < meisaiId Then
                    ' Stops early on the last page and leaves the remaining slots empty. With 30
                    ' rows and meisaiId 24, slots 1-6 take rows 24-29 and the loop exits at slot
                    ' 7.
                    Exit For
                End If

                ' Each row takes exactly one slot, whether it is a detail or a subtotal row, so a
                ' page holds up to twelve rows of mixed kinds.
                Select Case Me.GetMeisaiShurui(meisaiId, hiseizoRows)
                    '明細行
                    Case MeisaiShurui.Detail
                        Me.OutoutDetailRow(report, detailId, hiseizoRows(meisaiId), gyouBan, denkiKyokyuGyoKbn)
                        '小計行
                    Case MeisaiShurui.Shokei
                        '小計行を出力する場合
                        Me.OutoutShokeiRow(report, detailId, hiseizoRows(meisaiId), gyouBan, denkiKyokyuGyoKbn)
                End Select

                ' Advanced after each placed row, so the returned value is one past the last
                ' printed index, or the array length once every row is done.
                meisaiId = meisaiId + 1
            Next
            Return meisaiId

        End Function
        ''' <summary>
        ''' 出力するデータの種類をセレクト
        ''' </summary>
        ''' <param name="meisaiid">出力している行Id</param>
        ''' <param name="hiseizoRows">出力データ</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetMeisaiShurui(ByVal meisaiid As Integer, ByVal hiseizoRows As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow()) As MeisaiShurui
            ' Indexes the array without a bounds check; the only caller tests meisaiid against the
            ' array length first.
            Dim hiseizoRow As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow = hiseizoRows(meisaiid)
            '明細の場合
            If hiseizoRow.MeisaiKbn = "0" Then
                Return MeisaiShurui.Detail
            Else        '小計の場合
                ' Any MeisaiKbn value other than "0" is printed as a subtotal row.
                Return MeisaiShurui.Shokei
            End If
        End Function
#Region "表示レイヤー"
        ''' <summary>
        ''' 縮小レイヤーかどうかを返す
        ''' </summary>
        ''' <param name="ds">読込みデータセット</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsShukushoLayer(ByVal ds As DataSet, ByVal meisaiid As Integer, ByVal hiSeizoRows As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow(), ByVal gyouBan As Integer) As Boolean
            ' Amount limit. The tests below use a strict less-than, so a value of exactly 999999
            ' still fits and only a larger value switches to the reduced layer.
            Dim limitMaxKin As Decimal = 999999

            ' Head-count limit, applied only to NDofukenBunkatsuKijunNin in the row check.
            Dim limitMaxNin As Decimal = 99999

            ' A new typed copy of M_HtsC10 is built on every page. Its rows are read by position
            ' gyouBan, which assumes the table's row order matches the pass; the default rows that
            ' CheckDataSet adds are created in that order.
            Dim HtsC10 As New HtsC10Data
            HtsC10.Merge(ds.Tables("M_HtsC10"))

            Return IsOutGakuLengthOther(limitMaxKin, limitMaxNin, hiSeizoRows, HtsC10, meisaiid, gyouBan)
        End Function
        ''' <summary>
        ''' 金額欄及び人数欄が規定の文字数を超えているかチェック
        ''' </summary>
        ''' <param name="limitMaxKin">検査する金額最大桁数</param>
        ''' <param name="limitMaxNin">検査する人数最大桁数</param>
        ''' <param name="hiSeizoRows">明細行データ</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsOutGakuLengthOther(ByVal limitMaxKin As Decimal, ByVal limitMaxNin As Decimal, ByVal hiSeizoRows As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow(), ByVal HtsC10 As HtsC10Data, ByVal meisaiid As Integer, ByVal gyouBan As Integer) As Boolean

            Dim ToMeisaiRown As Integer 'LINQ文での終了レコード
            ' 明細行の最大中出力ページ（最大12行）
            Dim meisaiRows() As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow = hiSeizoRows
            ' Chooses the last index of this page's window. With 30 rows and meisaiid 12, 24 <= 30
            ' gives 23 (twelve rows); with meisaiid 24, 36 > 30 gives 29. The window matches the
            ' rows that OutPutPageC10HiSeizoMeisaiDetail will place.
            If meisaiid + 12 <= meisaiRows.Length Then
                ToMeisaiRown = meisaiid + 11
            Else
                ToMeisaiRown = meisaiRows.Length - 1

            End If
            'レコードごとに終了点が異なるため1レコードずつチェック
            For rowid As Integer = meisaiid To ToMeisaiRown

                ' Returns on the first field over its limit. Every field is compared with
                ' limitMaxKin except NDofukenBunkatsuKijunNin, which uses limitMaxNin. Values pass
                ' through NullReplace.NDec before the comparison.
                If limitMaxKin < NullReplace.NDec(hiSeizoRows(rowid).NJigyoShotoku800UnderTotal) Then
                    Return True
                ElseIf limitMaxKin < NullReplace.NDec(hiSeizoRows(rowid).NJigyoShotoku800OverTotal) Then
                    Return True
                ElseIf limitMaxKin < NullReplace.NDec(hiSeizoRows(rowid).NJigyoShotokuTotal) Then
                    Return True
                ElseIf limitMaxKin < NullReplace.NDec(hiSeizoRows(rowid).NJigyoFukakachiTotal) Then
                    Return True
                ElseIf limitMaxKin < NullReplace.NDec(hiSeizoRows(rowid).NJigyoShihonkinTotal) Then
                    Return True
                ElseIf limitMaxKin < NullReplace.NDec(hiSeizoRows(rowid).NJigyoShunyuUp) Then
                    Return True
                ElseIf limitMaxKin < NullReplace.NDec(hiSeizoRows(rowid).NJigyoShunyuDown) Then
                    Return True
                ElseIf limitMaxKin < NullReplace.NDec(hiSeizoRows(rowid).NJigyoShunyuTotal) Then
                    Return True
                ElseIf limitMaxNin < NullReplace.NDec(hiSeizoRows(rowid).NDofukenBunkatsuKijunNin) Then
                    Return True
                ElseIf limitMaxKin < NullReplace.NDec(hiSeizoRows(rowid).NDofukenBunkatsuStandard) Then
                    Return True
                End If
            Next
            meisaiRows = Nothing
            '総計行分のチェック
            If limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShotoku800UnderTotalUp) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShotoku800UnderTotalDown) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShotoku800UnderTotal) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShotoku800OverTotalUp) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShotoku800OverTotalDown) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShotoku800OverTotal) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShotokuTotalUp) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShotokuTotalDown) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShotokuTotal) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoFukakachiTotalUp) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoFukakachiTotalDown) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoFukakachiTotal) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShihonkinUp) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShihonkinDown) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShihonkinTotal) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShunyuTotalUp) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShunyuTotalDown) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NJigyoShunyuTotal) Then
                Return True
            ElseIf limitMaxKin < NullReplace.NDec(HtsC10.M_HtsC10(gyouBan).NDofukenBunkatsuStandardTotal) Then
                Return True
            End If


            ' Reached only when every listed row field and every listed total field is within its
            ' limit.
            Return False


        End Function
#End Region
        ''' <summary>
        '''各事業所控用（様式第十号・別表八付表）に印刷するデータをセットする。
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub EditDataSet(ByVal Report As EngineBase, info As OutputInfoItem, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)
            ' Fresh typed copies of the four tables, already padded by CheckDataSet, so the (0)
            ' and (gyouBan) row lookups in EditDataSetC10 find rows.
            Dim common As New CmmKomonsakiInfoData
            Dim htsBasic As New HtsBasicInfoData
            Dim htsChiho As New HtsChihoBasicInfoData
            Dim c10 As New HtsC10Data
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            htsChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))
            c10.Merge(info.Data.Tables("M_HtsC10"))
            EditDataSetC10(Report, common, htsBasic, htsChiho, c10, info, gyouBan, denkiKyokyuGyoKbn)

            ' Stores the prefecture division code from the first local-info row in the instance
            ' field. The assignment happens after EditDataSetC10 returns, so nothing in that call
            ' sees the new value.
            TodofukenBunkatukbn = htsChiho.M_HtsChihoBasicInfo(0).TodofukenBunkatukbn

            ' Only these temporary copies are disposed; info.Data itself is left as it is.
            common.Dispose()
            htsBasic.Dispose()
            htsChiho.Dispose()
            c10.Dispose()
        End Sub
        ''' <summary>
        ''' 受領したデータテーブルをチェックする
        ''' </summary>
        ''' <param name="ds">データテーブル</param>
        ''' <remarks></remarks>
        Private Sub CheckDataSet(ByVal ds As DataSet)
            ' Local typed copies used to detect empty tables. Padding them and then merging them
            ' back into ds is how the default rows reach the shared DataSet.
            Dim common As New CmmKomonsakiInfoData
            Dim htsBasic As New HtsBasicInfoData
            Dim htsChiho As New HtsChihoBasicInfoData
            Dim c10 As New HtsC10Data
            common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(ds.Tables("M_HtsBasicInfo"))
            htsChiho.Merge(ds.Tables("M_HtsChihoBasicInfo"))
            c10.Merge(ds.Tables("M_HtsC10"))
            ' Unlike the four local copies, the detail rows go into the C10HiSeizo field, which
            ' OutputEdit reads directly; they are not merged back into ds.
            C10HiSeizo.Merge(ds.Tables("M_HtsC10xHiSeizo"))
            ' Each default row carries only JimushoID and NaibuID from UserContext; no other
            ' column is assigned here.
            If common.M_CmmKomonsakiInfo.Count = 0 Then
                Dim row = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
            End If
            If htsBasic.M_HtsBasicInfo.Count = 0 Then
                Dim row = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)
            End If
            If htsChiho.M_HtsChihoBasicInfo.Count = 0 Then
                Dim row = htsChiho.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow()
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                htsChiho.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(row)
            End If
            ' The code indexes M_HtsC10 by gyouBan, so a row is added for gyouBan 0 and for 1.
            If c10.M_HtsC10.Count = 0 Then
                ' The count taken before each add becomes the row's JigyoYoshikiKbn, so the loop
                ' creates "0" and then "1". It runs only when the table is completely empty, so a
                ' table that already has one row keeps just that one row.
                Do While c10.M_HtsC10.Count < 2
                    Dim row = c10.M_HtsC10.NewM_HtsC10Row()
                    row.JimushoID = UserContext.JimushoID
                    row.NaibuID = UserContext.Komonsaki.NaibuID
                    row.JigyoYoshikiKbn = c10.M_HtsC10.Count.ToString()
                    c10.M_HtsC10.AddM_HtsC10Row(row)
                Loop
            End If
            ' An empty detail table gets one placeholder row with MeisaiID 0 and the two context
            ' IDs; no other column is assigned.
            If C10HiSeizo.M_HtsC10xHiSeizo.Count = 0 Then
                Dim row = C10HiSeizo.M_HtsC10xHiSeizo.NewM_HtsC10xHiSeizoRow()
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                row.MeisaiID = 0
                C10HiSeizo.M_HtsC10xHiSeizo.AddM_HtsC10xHiSeizoRow(row)
            End If
            ' Merging the padded tables back into ds changes the caller's DataSet, so info.Data
            ' contains the default rows from here on.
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
        ''' 明細行を出力する
        ''' </summary>
        ''' <param name="report">出力するレポート</param>
        ''' <param name="detailid">出力する明細行のID</param>
        ''' <param name="rowMeisai">出力する明細行のデータテーブルの行</param>
        ''' <remarks></remarks>
        Private Sub OutoutDetailRow(ByVal report As Framework.Report.Engine.EngineBase, ByVal detailid As Integer, ByVal rowMeisai As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)
            '事業所名(Shift_JISで半角13バイト(全角6文字以上)
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(NStr(rowMeisai.JigyoshoName)) >= 13 Then
                ' Three cases by Shift_JIS byte length. Under 13 bytes goes to the short "-01"
                ' object; 13 to 40 bytes goes to the long object unchanged; over 40 bytes goes to
                ' the long object cut by MidB to 40 bytes. For example, six full-width characters
                ' are 12 bytes and take the short object, while seven are 14 bytes and take the
                ' long one.
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(NStr(rowMeisai.JigyoshoName)) <= 40 Then
                    ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")", rowMeisai.JigyoshoName)
                Else
                    ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")", MidB(NStr(rowMeisai.JigyoshoName), 1, 40))
                End If
            Else
                ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")-01", rowMeisai.JigyoshoName)
            End If
            '住所
            If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(NStr(rowMeisai.Address)) >= 13 Then
                ' Same byte thresholds as the name, but the short case writes to WT-ADR-1 and the
                ' long cases write to WT-ADR-2.
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(NStr(rowMeisai.Address)) <= 40 Then
                    ReportText(report, "WT-ADR-2(" & detailid.ToString("00") & ")", rowMeisai.Address)
                Else
                    ReportText(report, "WT-ADR-2(" & detailid.ToString("00") & ")", MidB(NStr(rowMeisai.Address), 1, 40))
                End If
            Else
                ReportText(report, "WT-ADR-1(" & detailid.ToString("00") & ")", NStr(rowMeisai.Address))
            End If
            '事業分割基準上段
            ReportText(report, "WA-C000-001-KJ-02(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoBunkatsuKijunUp, "##,###,##0", 10, False))
            '事業分割基準（人数）
            ReportText(report, "WA-C000-001-JI-SUU(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoBunkatsuKijunDown, "##,##0", 6, False))
            ' AndAlso binds tighter than OrElse, so this reads gyouBan = 0 OrElse (gyouBan = 1
            ' AndAlso denkiKyokyuGyoKbn). The prefecture division columns therefore print on every
            ' gyouBan 0 page, and on gyouBan 1 pages only when the flag is set.
            If gyouBan = 0 OrElse gyouBan = 1 AndAlso denkiKyokyuGyoKbn Then
                '都道府県分割基準上段
                ReportText(report, "WA-C000-001-KJ-03(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NDofukenBunkatsuKijunNin, "###,##0", 7, False))
                ReportText(report, "WA-C100-000-25-S(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NDofukenBunkatsuStandard, "##,###,###", 10, False))

            End If
        End Sub
        ''' <summary>
        ''' 小計行を出力する
        ''' </summary>
        ''' <param name="report">出力するレポート</param>
        ''' <param name="detailid">出力する明細行のID</param>
        ''' <param name="rowMeisai">出力する小計行のデータテーブルの行</param>
        ''' <remarks></remarks>
        Private Sub OutoutShokeiRow(ByVal report As Framework.Report.Engine.EngineBase, ByVal detailid As Integer, ByVal rowMeisai As HtsC10xHiSeizoData.M_HtsC10xHiSeizoRow, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)
            '小計部分
            If Not rowMeisai.IsJigyoshoNameNull Then
                '事業所名(Shift_JISで半角13バイト(全角6文字以上)
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(rowMeisai.JigyoshoName) >= 13 Then
                    ' Subtotal rows use the same byte-length split as detail rows but without
                    ' NStr, so they rely on the null check above. A null name prints a single
                    ' space in the long object instead.
                    If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(rowMeisai.JigyoshoName) <= 40 Then
                        ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")", rowMeisai.JigyoshoName)
                    Else
                        ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")", MidB(rowMeisai.JigyoshoName, 1, 40))

                    End If
                Else
                    ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")-01", rowMeisai.JigyoshoName)
                End If
            Else
                ReportText(report, "WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")", " ")
            End If
            '住所
            If Not rowMeisai.IsJigyoshoNameNull Then
                ' This branch is governed by IsJigyoshoNameNull, not by a check on the address. A
                ' row with a name prints its address, and a row without one prints the "（小計）"
                ' label in its place.
                If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(rowMeisai.Address) >= 13 Then
                    If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(rowMeisai.Address) <= 40 Then
                        ReportText(report, "WT-ADR-2(" & detailid.ToString("00") & ")", rowMeisai.Address)
                    Else
                        ReportText(report, "WT-ADR-2(" & detailid.ToString("00") & ")", MidB(rowMeisai.Address, 1, 40))
                    End If
                Else
                    ReportText(report, "WT-ADR-1(" & detailid.ToString("00") & ")", rowMeisai.Address)
                End If
            Else
                ReportText(report, "WC-SYOUKEI-" & detailid.ToString("00"), "（小計）")
            End If
            '事業分割基準上段
            ReportText(report, "WA-C060-000-KJ-02(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.JigyoBunkatsuKijunUp, "##,###,##0", 10, False))
            '事業分割基準（人数）
            ReportText(report, "WA-C060-000-KJ-JI(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.JigyoBunkatsuKijunDown, "##,##0", 6, False))
            '計の位置：基準計の左下
            ReportText(report, "WC-KEI-" & detailid.ToString("00"), "計")
            ' The "計" label is centered on both the normal and the "-S" object. ReportText only
            ' sets text, so alignment needs its own pair of calls.
            report.TextHAlign("WC-KEI-" & detailid.ToString("00"), HAlign.Center)
            report.TextHAlign("WC-KEI-" & detailid.ToString("00") & "-S", HAlign.Center)
            '課税標準　事業所税の額
            If gyouBan = 0 Then
                ' The 400-under and 800-under groups here, and the 37 group below, are filled only
                ' for gyouBan 0; on gyouBan 1 pages those objects receive no value.
                ReportText(report, "WA-C060-000-KAZEI-34-JU(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotoku400UnderUp, "#,###", 5, False))
                ReportText(report, "WA-C060-000-KAZEI-34-JI(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotoku400UnderDown, "#,###", 5, False))
                ReportText(report, "WA-C060-000-KAZEI-34(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotoku400UnderTotal, "#,###", 5, False))
                ReportText(report, "WA-C060-000-KAZEI-35-JU(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotoku800UnderUp, "##,###,###", 10, False))
                ReportText(report, "WA-C060-000-KAZEI-35-JI(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotoku800UnderDown, "##,###,###", 10, False))
                ReportText(report, "WA-C060-000-KAZEI-35(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotoku800UnderTotal, "##,###,###", 10, False))

            End If

            ReportText(report, "WA-C060-000-KAZEI-36-JU(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotoku800OverUp, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-36-JI(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotoku800OverDown, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-36(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotoku800OverTotal, "##,###,###", 10, False))
            If gyouBan = 0 Then
                ReportText(report, "WA-C060-000-KAZEI-37-JU(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotokuUp, "##,###,###", 10, False))
                ReportText(report, "WA-C060-000-KAZEI-37-JI(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotokuDown, "##,###,###", 10, False))
                ReportText(report, "WA-C060-000-KAZEI-37(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotokuTotal, "##,###,###", 10, False))
            End If

            ReportText(report, "WA-C060-000-KAZEI-38-JU(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotoku800OverUp, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-38-JI(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotoku800OverDown, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-38(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShotoku800OverTotal, "##,###,###", 10, False))

            ReportText(report, "WA-C060-000-KAZEI-40-JU(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoFukakachiUp, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-40-JI(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoFukakachiDown, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-40(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoFukakachiTotal, "##,###,###", 10, False))

            ReportText(report, "WA-C060-000-KAZEI-42-JU(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShihonkinUp, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-42-JI(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShihonkinDown, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-42(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShihonkinTotal, "##,###,###", 10, False))

            ReportText(report, "WA-C060-000-KAZEI-44-JU(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShunyuUp, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-44-JI(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShunyuDown, "##,###,###", 10, False))
            ReportText(report, "WA-C060-000-KAZEI-44(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NJigyoShunyuTotal, "##,###,###", 10, False))
            ' Same operator precedence as in OutoutDetailRow, so the subtotal's prefecture columns
            ' follow the same pass rule.
            If gyouBan = 0 OrElse gyouBan = 1 AndAlso denkiKyokyuGyoKbn Then


                '事業分割基準上段
                ReportText(report, "WA-C060-000-KJ-03(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NDofukenBunkatsuKijunNin, "###,##0", 7, False))
                '事業分割基準（人数）
                ReportText(report, "WA-C060-000-07(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.NDofukenBunkatsuStandard, "##,###,###", 10, False))

            End If
        End Sub
        ''' <summary>
        ''' 総計行を出力する
        ''' </summary>
        ''' <param name="report">出力するレポート</param>
        ''' <remarks></remarks>
        Private Sub OutoutGokeiRow(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)
            'C10データテーブルの読込
            Dim dtC10 As New HtsC10Data
            ' Reads the pass's total from M_HtsC10 by position gyouBan, relying on the same row
            ' order as IsShukushoLayer.
            dtC10.Merge(info.Data.Tables("M_HtsC10"))

            Dim BasicInfo As New HtsBasicInfoData
            BasicInfo.Merge(info.Data.Tables("M_HtsBasicInfo"))
            Dim CommonInfo As New CmmKomonsakiInfoData
            CommonInfo.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            Dim B010Common As New HtsB010CommonData
            B010Common.Merge(info.Data.Tables("M_HtsB010Common"))


            ' GaikeiKazeiKbn affects only which number pattern the 800-over totals use below.
            Dim JyoheiFlg As Boolean = BasicInfo.M_HtsBasicInfo(0).GaikeiKazeiKbn


            Dim c10row As HtsC10Data.M_HtsC10Row = dtC10.M_HtsC10(gyouBan)
            ReportText(report, "WC-KEI-G", "計")
            report.TextHAlign("WC-KEI-G", HAlign.Center)
            report.TextHAlign("WC-KEI-G-S", HAlign.Center)

            '事業所分割基準上段
            ReportText(report, "WA-C100-000-ZB-SU", HtsReportCommon.NRSetFormat(c10row.NJigyoBunkatsuKijunTotalUp, "##,###,##0", 10, False))
            '事業所分割基準下段
            ReportText(report, "WA-C100-000-JI-SU", HtsReportCommon.NRSetFormat(c10row.NJigyoBunkatsuKijunTotalDown, "##,##0", 6, False))
            ' As on subtotal rows, the 400-under, 800-under and income totals appear only on
            ' gyouBan 0 pages.
            If gyouBan = 0 Then
                ReportText(report, "WA-C100-000-18-JU", HtsReportCommon.NRSetFormat(c10row.NJigyoShotoku400UnderTotalUp, "#,##0", 5, False))
                ReportText(report, "WA-C100-000-18-JI", HtsReportCommon.NRSetFormat(c10row.NJigyoShotoku400UnderTotalDown, "#,##0", 5, False))
                ReportText(report, "WA-C100-000-18", HtsReportCommon.NRSetFormat(c10row.NJigyoShotoku400UnderTotal, "#,##0", 5, False))
                '事業所得800万上段
                ReportText(report, "WA-C100-000-19-JU", HtsReportCommon.NRSetFormat(c10row.NJigyoShotoku800UnderTotalUp, "##,###,##0", 10, False))
                '事業所得800万下段
                ReportText(report, "WA-C100-000-19-JI", HtsReportCommon.NRSetFormat(c10row.NJigyoShotoku800UnderTotalDown, "##,###,##0", 10, False))
                '事業所得800万計
                ReportText(report, "WA-C100-000-19", HtsReportCommon.NRSetFormat(c10row.NJigyoShotoku800UnderTotal, "##,###,##0", 10, False))
                ReportText(report, "WA-C100-000-21-JU", HtsReportCommon.NRSetFormat(c10row.NJigyoShotokuTotalUp, "##,###,##0", 10, False))
                '事業所得　事業所所得下段
                ReportText(report, "WA-C100-000-21-JI", HtsReportCommon.NRSetFormat(c10row.NJigyoShotokuTotalDown, "##,###,##0", 10, False))
                '事業所所得計
                ReportText(report, "WA-C100-000-21", HtsReportCommon.NRSetFormat(c10row.NJigyoShotokuTotal, "##,###,##0", 10, False))
            End If
            ' With JigyoYoshikiKbn "1" and GaikeiKazeiKbn set, the three 800-over totals use
            ' patterns ending in "#" instead of "0"; fields and widths are otherwise identical.
            ' This tests the basic-info JigyoYoshikiKbn, not the pass's gyouBan.
            If BasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" AndAlso JyoheiFlg = True Then
                '事業所得800万超　事業所得800万超上段  
                ReportText(report, "WA-C100-000-20-JU", HtsReportCommon.NRSetFormat(c10row.NJigyoShotoku800OverTotalUp, "##,###,###", 10, False))
                '事業所得800万超　事業所得800万超下段 
                ReportText(report, "WA-C100-000-20-JI", HtsReportCommon.NRSetFormat(c10row.NJigyoShotoku800OverTotalDown, "##,###,###", 10, False))
                '事業所得800万超計　
                ReportText(report, "WA-C100-000-20", HtsReportCommon.NRSetFormat(c10row.NJigyoShotoku800OverTotal, "##,###,###", 10, False))
            Else
                '事業所得800万超　事業所得800万超上段  
                ReportText(report, "WA-C100-000-20-JU", HtsReportCommon.NRSetFormat(c10row.NJigyoShotoku800OverTotalUp, "##,###,##0", 10, False))
                '事業所得800万超　事業所得800万超下段 
                ReportText(report, "WA-C100-000-20-JI", HtsReportCommon.NRSetFormat(c10row.NJigyoShotoku800OverTotalDown, "##,###,##0", 10, False))
                '事業所得800万超計　
                ReportText(report, "WA-C100-000-20", HtsReportCommon.NRSetFormat(c10row.NJigyoShotoku800OverTotal, "##,###,##0", 10, False))
            End If

            '事業所（消費税）課税所得額の上段
            ReportText(report, "WA-C100-000-22-JU", HtsReportCommon.NRSetFormat(c10row.NJigyoFukakachiTotalUp, "##,###,##0", 10, False))
            '事業所（消費税）課税所得額の下段
            ReportText(report, "WA-C100-000-22-JI", HtsReportCommon.NRSetFormat(c10row.NJigyoFukakachiTotalDown, "##,###,##0", 10, False))
            '事業所（消費税）課税所得額計
            ReportText(report, "WA-C100-000-22", HtsReportCommon.NRSetFormat(c10row.NJigyoFukakachiTotal, "##,###,##0", 10, False))
            '事業所資本金等（消費税）課税所得額の上段
            ReportText(report, "WA-C100-000-23-JU", HtsReportCommon.NRSetFormat(c10row.NJigyoShihonkinUp, "##,###,##0", 10, False))
            '事業所資本金等（消費税）課税所得額の下段
            ReportText(report, "WA-C100-000-23-JI", HtsReportCommon.NRSetFormat(c10row.NJigyoShihonkinDown, "##,###,##0", 10, False))
            '事業所資本金等（消費税）課税所得額の計
            ReportText(report, "WA-C100-000-23", HtsReportCommon.NRSetFormat(c10row.NJigyoShihonkinTotal, "##,###,##0", 10, False))
            '事業所（消費税）課税資産譲渡等の額の上段
            ReportText(report, "WA-C100-000-24-JU", HtsReportCommon.NRSetFormat(c10row.NJigyoShunyuTotalUp, "##,###,##0", 10, False))
            '事業所（消費税）課税資産譲渡等の額の下段
            ReportText(report, "WA-C100-000-24-JI", HtsReportCommon.NRSetFormat(c10row.NJigyoShunyuTotalDown, "##,###,##0", 10, False))
            '事業所（消費税）課税資産譲渡等の額の計
            ReportText(report, "WA-C100-000-24", HtsReportCommon.NRSetFormat(c10row.NJigyoShunyuTotal, "##,###,##0", 10, False))

            ' Same gyouBan and flag rule as the detail and subtotal rows, applied to the
            ' prefecture total columns.
            If gyouBan = 0 OrElse gyouBan = 1 AndAlso denkiKyokyuGyoKbn Then

                ReportText(report, "WA-C100-000-D-SU", HtsReportCommon.NRSetFormat(c10row.NDofukenBunkatsuKijunNinTotal, "###,##0", 7, False))


                '都道府県分割の基準の単位欄
                ReportText(report, "WA-C100-000-25", HtsReportCommon.NRSetFormat(c10row.NDofukenBunkatsuStandardTotal, "##,###,##0", 10, False))
            End If

            c10row = Nothing

            dtC10.Dispose()

        End Sub
        ''' <summary>
        ''' HTSC10ヘッダー出力
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub EditDataSetC10(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, ByVal htsBasic As HtsBasicInfoData, ByVal htsChiho As HtsChihoBasicInfoData, ByVal c10 As HtsC10Data, ByVal info As OutputInfoItem, ByVal gyouBan As Integer, ByVal denkiKyokyuGyoKbn As Boolean)
            ' Exactly one of the two form-style marks (with its "-S" twin) is shown: 1go for
            ' gyouBan 0 and 3go for gyouBan 1.
            report.Visible("JigyoYoshiki-1go", gyouBan = 0)
            report.Visible("JigyoYoshiki-1go-S", gyouBan = 0)
            report.Visible("JigyoYoshiki-3go", gyouBan = 1)
            report.Visible("JigyoYoshiki-3go-S", gyouBan = 1)
            ' Header amounts come from the total row at position gyouBan. They use a 19-character
            ' pattern with True as the last argument, whereas the row and total writers pass
            ' False.
            Dim c10row = c10.M_HtsC10(gyouBan)
            ' The four income figures print only on the gyouBan 0 header; the figures that follow
            ' print for either pass.
            If gyouBan = 0 Then
                '法第七十二条の二十第一項に規定する所得のほかに法第七十二条の二十第一項に規定する所得＿(Shotoku400UnderGaku)
                ReportText(report, "Shotoku400UnderGaku", HtsReportCommon.NRSetFormat(c10row.Shotoku400UnderGaku, "#,###,###,###,###", 19, True))
                '法第七十二条の二十第一項に規定する所得のほかに法第七十二条の二十第一項に規定する所得（災害損失欠損金額又は被災者生活再建支援法人被災者生活再建対策支援金の給付による所得金額を含むものと、含まないものとに区分し記入）(Shotoku800UnderGaku)
                ReportText(report, "Shotoku800UnderGaku", HtsReportCommon.NRSetFormat(c10row.Shotoku800UnderGaku, "#,###,###,###,###", 19, True))
                '法第七十二条の二十第二項に規定する所得（災害損失欠損金額又は被災者生活再建支援法人被災者生活再建対策支援金の給付による所得金額を含むものと、含まないものとに区分し記入）(Shotoku800OverGaku)
                ReportText(report, "Shotoku800OverGaku", HtsReportCommon.NRSetFormat(c10row.Shotoku800OverGaku, "#,###,###,###,###", 19, True))
                '所得金額＿(ShotokuTotal)
                ReportText(report, "ShotokuTotal", HtsReportCommon.NRSetFormat(c10row.ShotokuTotal, "#,###,###,###,###", 19, True))
            End If
            '所得の金額に加算すべき減価償却額等の損金算入を行っていない場合の当該額(ShotokuKeigenFutekiyoGaku)
            ReportText(report, "ShotokuKeigenFutekiyoGaku", HtsReportCommon.NRSetFormat(c10row.ShotokuKeigenFutekiyoGaku, "#,###,###,###,###", 19, True))
            '不均一課税地方団体等に係る分を除く個人税額控除＿(FukakachiGaku)
            ReportText(report, "FukakachiGaku", HtsReportCommon.NRSetFormat(c10row.FukakachiGaku, "#,###,###,###,###", 19, True))
            '前記に掲げた以外の個人税額控除（不均一課税地方団体等に係る分を除く。）(Shihonkin)
            ReportText(report, "Shihonkin", HtsReportCommon.NRSetFormat(c10row.Shihonkin, "#,###,###,###,###", 19, True))

            '所得税額、控除限度額又は控除対象所得税額(Shunyukingaku)
            ReportText(report, "Shunyukingaku", HtsReportCommon.NRSetFormat(c10row.Shunyukingaku, "#,###,###,###,###", 19, True))
            c10row = Nothing

            ' The first local-info row; CheckDataSet ensures the table has at least one row.
            Dim chihoRow = htsChiho.M_HtsChihoBasicInfo(0)
            ' The tax-base figures use the same gyouBan and flag rule as the prefecture columns
            ' elsewhere.
            If gyouBan = 0 OrElse gyouBan = 1 AndAlso denkiKyokyuGyoKbn Then

                '課税標準上段
                ReportText(report, "WA-C000-000-01-O", HtsReportCommon.NRSetFormat(chihoRow.KazeiStandardShitohitokuZeigaku, "#,###,###,###,###", 19, True))
                '課税標準上段
                ReportText(report, "WA-C000-000-01", HtsReportCommon.NRSetFormat(chihoRow.KazeiStandardZeigaku, "#,###,###,###,###", 19, True))
                '法第七十二条の二十一第六項及び第七十二条の二十二第四項に規定する譲渡損失及び特別損失(KazeiStandardSpecialKojoGaku)
                ReportText(report, "KazeiStandardSpecialKojoGaku", HtsReportCommon.NRSetFormat(chihoRow.KazeiStandardSpecialKojoGaku, "#,###,###,###,###", 19, True))
                '特定地方における寄付金等があった場合の課税標準の特例額(WA-C000-000-04)
                ReportText(report, "WA-C000-000-04", HtsReportCommon.NRSetFormat(chihoRow.KazeiStandardKampuKojoGaku, "#,###,###,###,###", 19, True))
                '法第七十二条の二十一第二項第一号ロに規定する退職手当等に係る個人の市町村民税の課税総所得金額等及び法第七十一条の六第一項、第七十二条の二十一第二項第二号及び第七十二条の二十三第一項に規定する総所得金額(WA-C000-000-05)
                ReportText(report, "WA-C000-000-05", HtsReportCommon.NRSetFormat(chihoRow.KazeiStandardTaishokuNenkinHojinZei, "#,###,###,###,###", 19, True))
                '差引課税標準額(合算分離(小規模法人)譲渡所得額（退職手当等に係る個人の市町村民税の課税総所得金額等及び総所得金額を含む。）を含む。）＿(KazeiStandardHojinSashihikiTotal)
                ReportText(report, "KazeiStandardHojinSashihikiTotal", HtsReportCommon.NRSetFormat(chihoRow.KazeiStandardHojinSashihikiTotal, "#,###,###,###,###", 19, True))
            End If


            chihoRow = Nothing


            Dim basicRow = htsBasic.M_HtsBasicInfo(0)
            ' Circle marks follow TekiyoJigyoBunkatsuKijunKbn: "0" shows marks 01 and 03, "1"
            ' shows 02, "3" shows 04, and any other value, "2" for instance, shows none. Every
            ' pair is set to visible or hidden explicitly in each case.
            If NStr(basicRow.TekiyoJigyoBunkatsuKijunKbn) = "0" Then
                report.Visible("CIRCLE-ZB-KBN-01", True)
                report.Visible("CIRCLE-ZB-KBN-01-S", True)
            Else
                report.Visible("CIRCLE-ZB-KBN-01", False)
                report.Visible("CIRCLE-ZB-KBN-01-S", False)
            End If
            If NStr(basicRow.TekiyoJigyoBunkatsuKijunKbn) = "1" Then
                report.Visible("CIRCLE-ZB-KBN-02", True)
                report.Visible("CIRCLE-ZB-KBN-02-S", True)
            Else
                report.Visible("CIRCLE-ZB-KBN-02", False)
                report.Visible("CIRCLE-ZB-KBN-02-S", False)
            End If
            If NStr(basicRow.TekiyoJigyoBunkatsuKijunKbn) = "0" Then
                report.Visible("CIRCLE-ZB-KBN-03", True)
                report.Visible("CIRCLE-ZB-KBN-03-S", True)
            Else
                report.Visible("CIRCLE-ZB-KBN-03", False)
                report.Visible("CIRCLE-ZB-KBN-03-S", False)
            End If
            If NStr(basicRow.TekiyoJigyoBunkatsuKijunKbn) = "3" Then
                report.Visible("CIRCLE-ZB-KBN-04", True)
                report.Visible("CIRCLE-ZB-KBN-04-S", True)
            Else
                report.Visible("CIRCLE-ZB-KBN-04", False)
                report.Visible("CIRCLE-ZB-KBN-04-S", False)
            End If
            '事業所分割基準の単位欄
            ReportText(report, "WA-C000-000-ZB-TANI", NStr(basicRow.BunkatsuKijunTani1))
            '事業所分割基準の単位欄
            ReportText(report, "WA-C000-000-ZB-TANI2", NStr(basicRow.BunkatsuKijunTani2))
            basicRow = Nothing
        End Sub
        ''' <summary>
        ''' Every value is written to the named object and to the same name with "-S", so each text
        ''' field in this class is a pair. Visible and TextHAlign calls elsewhere name the "-S" twin
        ''' themselves because they do not go through this helper.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname, value)
            report.Text(objname & "-S", value)
        End Sub
        ''' <summary>
        ''' Replaces the last character of a number pattern with "0" when zeros should show and with
        ''' "#" otherwise. For example, "##,###,###" with True gives "##,###,##0". An empty pattern
        ''' makes Substring throw ArgumentOutOfRangeException.
        ''' </summary>
        Private Function GetFormatStyle(ByVal isZeroVisible As Boolean, ByVal formatstring As String) As String
            If isZeroVisible Then
                Return formatstring.Substring(0, formatstring.Length - 1) & "0"
            Else
                Return formatstring.Substring(0, formatstring.Length - 1) & "#"
            End If
        End Function

#End Region

    End Class

End Namespace
