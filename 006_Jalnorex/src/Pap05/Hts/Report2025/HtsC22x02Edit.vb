' Prints a paged form of detail rows with a fixed header block and a grand total. OutputEdit first
' runs CheckDataSet to load the detail rows into C22Meisai and fill empty tables. It then opens
' one form per page until every detail row is printed. Every page gets the client name,
' business-year dates and a copy label. Only the first page gets the fixed amounts from
' EditDataSet, and only the last page gets the totals from OutoutGokeiRow. OutputPage and
' OutPutPageC22x02MeisaiDetail move a shared row index forward by up to twelve rows per page, and
' GetMeisaiShurui picks a detail or subtotal layout for each row.
Imports System.Text
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Namespace Pap05.Hts.Report2025
<ClassVersionAttribute("11.4.0")> Public Class HtsC22x02Edit
    Inherits EditBase

    Private Const ClassName As String = "HtsC22x02Edit"

    ''' <summary>
    ''' Layout chosen for each detail row; GetMeisaiShurui maps the row's MeisaiKbn value to one of
    ''' these two members.
    ''' </summary>
    Private Enum MeisaiShurui

        ''' <summary>明細行</summary>
        Detail = 1
        ''' <summary>小計行</summary>
        Shokei = 2

    End Enum

    ''' <summary>
    ''' Maximum rows printed per page; DetailID runs from 1 to this value and becomes the two-digit
    ''' suffix of each row's field names.
    ''' </summary>
    Private PAGE_DETAIL_COUNTN As Integer = 12

    ''' <summary>
    ''' Filled by CheckDataSet and read by the page loop. OutputEdit disposes and replaces it at the
    ''' end, so the next call merges into an empty set instead of adding to the previous call's
    ''' rows.
    ''' </summary>
    Private m_C22Meisai As New HtsC22x02MeisaiData

    Friend Property C22Meisai() As HtsC22x02MeisaiData
        Get
            Return m_C22Meisai
        End Get
        Set(value As HtsC22x02MeisaiData)
            m_C22Meisai = value
        End Set
    End Property

    ''' <summary>
    ''' 目的：法人税別表一（二の付表）に関する帳票を出力する。<br/>
    ''' 機能説明：<br/>
    ''' </summary>
    ''' <param name="Report"></param>
    ''' <param name="info"></param>
    Public Overrides Sub OutputEdit(Report As EngineBase, info As OutputInfoItem)
        ' Index into the C22Meisai detail table of the next row to print; it carries across pages
        ' and equals the row count once every row is printed.
        Dim meisaiid As Integer = 0
        ' For the Filing print type nothing is printed and info.Data is left untouched.
        If ReportCommonInfo.Instance.PrintSyurui = PrintSyurui.Filing Then
            Return
        End If

        ' Must run before the loop: it loads C22Meisai and puts at least one row in each table, so
        ' the loop always prints at least one page and later reads of row 0 find a row.
        CheckDataSet(info.Data)

        '[2017.3.15]法令改正対応_依存税額出力順序変更 start 

        '最終行までループ
        While (C22Meisai.M_HtsC22x02Meisai.Count - 1) >= meisaiid

            ' Each pass prints one page on a newly opened form; the Finally block closes it even
            ' when the pass ends early through Continue While.
            Report.FormOpen("HTCM2000", False)

            Try

                Report.LayerSet("A,B,C")

                Call PositionSetting(Report, info)

                ' The fixed amounts go only on the first page, recognised by the row index still
                ' being 0.
                If meisaiid = 0 Then
                    Call EditDataSet(Report, info)
                End If

                Report.Text("WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

                ' The start and end of the client's business year are each split into era, year,
                ' month and day fields, formatted separately by CreateDateStringYmd.
                Call Report.Text("WA-B000-000-ZGYO-ZGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "g"))
                Call Report.Text("WA-B000-000-ZGYO-ZYY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "y"))
                Call Report.Text("WA-B000-000-ZGYO-ZMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "m"))
                Call Report.Text("WA-B000-000-ZGYO-ZDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.FromJigyoNendo, "d"))
                Call Report.Text("WA-B000-000-ZGYO-IGG", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "g"))
                Call Report.Text("WA-B000-000-ZGYO-IYY", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "y"))
                Call Report.Text("WA-B000-000-ZGYO-IMM", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "m"))
                Call Report.Text("WA-B000-000-ZGYO-IDD", HtsReportCommon.CreateDateStringYmd(UserContext.Komonsaki.ToJigyoNendo, "d"))

                '提出用 ---------------------------
                Select Case info.ReportSyurui
                    ' The copy label depends on the report type; any type not listed here writes
                    ' no label.
                    Case ReportSyurui.Teishutu
                        Call Report.Text("WR-YOUTO", "提出用")
                    Case ReportSyurui.TeishutuYoshiki2020
                        Call Report.Text("WR-YOUTO", "提出用写")
                    Case ReportSyurui.Hikae
                        Call Report.Text("WR-YOUTO", "控用")
                    Case ReportSyurui.Jimusho
                        Call Report.Text("WR-YOUTO", "事務所控用")
                End Select

                ' Returns the index after the last row printed; with 25 rows the three pages print
                ' rows 0 to 11, 12 to 23 and 24, returning 12, 24 and 25.
                meisaiid = OutputPage(Report, info, meisaiid)

                '最終ページなら合計行を出力
                If ((C22Meisai.M_HtsC22x02Meisai.Count - 1) < meisaiid) Then

                    ' Totals follow the last row. With 24 rows the second page returns 24; since
                    ' 23 < 24 the totals land on that page and no third page opens. Continue While
                    ' skips the continuation note, the form closes, and the loop condition is now
                    ' false.
                    Call OutoutGokeiRow(Report, info)
                    Continue While
                End If

                '最終ページでないなら次頁へ
                Call Report.Text("WR-MOJI", "次頁へつづく")

            Finally
                Report.FormClose()
            End Try
        End While

        ' Drops the merged detail rows so a later call does not print them again.
        C22Meisai.Dispose()
        C22Meisai = New HtsC22x02MeisaiData

        '[2017.3.15]法令改正対応_依存税額出力順序変更 end
    End Sub

    ''' ----------------------------------------------------------------------
    ''' <summary>
    '''     1ページ出力</summary>
    ''' <param name="report">
    '''     帳票エンジン</param>
    ''' <param name="info">
    '''     出力情報</param>
    ''' <param name="meisaiid">
    '''     出力を開始する明細ID</param>
    ''' <returns>
    '''     次に出力する明細ID</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------
    Private Function OutputPage(ByVal report As EngineBase,
                                ByVal info As OutputInfoItem,
                                ByVal meisaiid As Integer) As Integer

        meisaiid = OutPutPageC22x02MeisaiDetail(report, meisaiid)

        Return meisaiid

    End Function

    ''' <summary>
    ''' C22x02_別表1（二の付表）明細情報を出力する。
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="meisaiId"></param>
    ''' <returns></returns>
    Private Function OutPutPageC22x02MeisaiDetail(ByVal report As EngineBase,
                                                  ByVal meisaiId As Integer) As Integer

        Dim DetailID = 1
        ' Stops at whichever comes first, the end of the detail table or the last row slot on this
        ' page.
        While (C22Meisai.M_HtsC22x02Meisai.Count - 1) >= meisaiId AndAlso PAGE_DETAIL_COUNTN >= DetailID

            Select Case GetMeisaiShurui(meisaiId)
                Case MeisaiShurui.Detail

                    Call Me.OutoutDetailRow(report, DetailID, C22Meisai.M_HtsC22x02Meisai(meisaiId))

                Case MeisaiShurui.Shokei

                    Call Me.OutoutShokeiRow(report, DetailID, C22Meisai.M_HtsC22x02Meisai(meisaiId))

            End Select

            ' Both counters move together, so the slot number equals the row index minus the
            ' page's starting index, plus one.
            meisaiId += 1
            DetailID += 1

        End While

        Return meisaiId

    End Function

    Private Function GetMeisaiShurui(ByVal meisaiid As Integer) As MeisaiShurui

        Dim row As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow = Me.C22Meisai.M_HtsC22x02Meisai(meisaiid)

        ' Only the value "0" prints as a detail row; any other value prints as a subtotal row.
        If row.MeisaiKbn = "0" Then
            Return MeisaiShurui.Detail
        Else
            Return MeisaiShurui.Shokei
        End If

    End Function

    ''' <summary>
    ''' Copies the client and basic-info tables from info.Data into typed sets for OutoutKoteiRow.
    ''' It relies on CheckDataSet having already merged a default basic-info row into info.Data.
    ''' </summary>
    Public Overloads Sub EditDataSet(report As EngineBase, info As OutputInfoItem)

        Dim common As New CmmKomonsakiInfoData
        Dim htsChiho As New HtsChihoBasicInfoData

        common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))

        htsChiho.Merge(info.Data.Tables("M_HtsChihoBasicInfo"))

        Call Me.OutoutKoteiRow(report, common, htsChiho, info)

        common.Dispose()
        htsChiho.Dispose()

    End Sub

    Private Sub CheckDataSet(ds As DataSet)

        Dim common As New CmmKomonsakiInfoData
        Dim htsChiho As New HtsChihoBasicInfoData
        Dim c22 As New HtsC22x02Data
        Dim c20 As New HtsC20MeisaiData

        ' Copies each incoming table into a typed set; the detail table goes straight into the
        ' C22Meisai field that the page loop reads.
        common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
        htsChiho.Merge(ds.Tables("M_HtsChihoBasicInfo"))
        c20.Merge(ds.Tables("M_HtsC20Meisai"))
        c22.Merge(ds.Tables("M_HtsC22x02"))
        C22Meisai.Merge(ds.Tables("M_HtsC22x02Meisai"))

        ' Each empty table gets a row keyed only by the current office ID and the client's
        ' internal ID, so code that reads row 0 still finds a row.
        If common.M_CmmKomonsakiInfo.Count = 0 Then
            Dim row As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow()
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
        End If
        If htsChiho.M_HtsChihoBasicInfo.Count = 0 Then
            Dim row As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = htsChiho.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            htsChiho.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(row)
        End If
        If c20.M_HtsC20Meisai.Count = 0 Then
            Dim row As HtsC20MeisaiData.M_HtsC20MeisaiRow = c20.M_HtsC20Meisai.NewM_HtsC20MeisaiRow
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            row.ShikuchosonCode = ""
            c20.M_HtsC20Meisai.AddM_HtsC20MeisaiRow(row)
        End If
        If c22.M_HtsC22x02.Count = 0 Then
            Dim row As HtsC22x02Data.M_HtsC22x02Row = c22.M_HtsC22x02.NewM_HtsC22x02Row
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            c22.M_HtsC22x02.AddM_HtsC22x02Row(row)
        End If
        If Me.C22Meisai.M_HtsC22x02Meisai.Count = 0 Then
            Dim row As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow = Me.C22Meisai.M_HtsC22x02Meisai.NewM_HtsC22x02MeisaiRow()
            row.JimushoID = UserContext.JimushoID
            row.NaibuID = UserContext.Komonsaki.NaibuID
            ' The placeholder detail row gets MeisaiID 0, so an empty detail table still prints
            ' one page.
            row.MeisaiID = 0
            Me.C22Meisai.M_HtsC22x02Meisai.AddM_HtsC22x02MeisaiRow(row)
        End If

        'データセットに結合
        ds.Merge(common.M_CmmKomonsakiInfo)
        ' Merging these sets back puts the placeholder rows into info.Data, where EditDataSet and
        ' OutoutGokeiRow read them again. The detail table is not merged back because the loop
        ' reads it from C22Meisai.
        ds.Merge(htsChiho.M_HtsChihoBasicInfo)
        ds.Merge(c22.M_HtsC22x02)
        ds.Merge(c20.M_HtsC20Meisai)

        common.Dispose()
        htsChiho.Dispose()
        c22.Dispose()
        c20.Dispose()

    End Sub

    Private Sub OutoutDetailRow(ByVal report As EngineBase,
                                ByVal detailid As Integer,
                ByVal rowMeisai As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow)

        ' Shift_JIS counts full-width characters as two bytes, so up to 18 full-width characters
        ' (36 bytes) go to the MEI field and longer names go to the MEI2 field.
        If Encoding.GetEncoding("Shift_JIS").GetByteCount(NStr(rowMeisai("JigyoshoName"))) <= 36 Then
            report.Text("WA-C000-001-JI-MEI(" & detailid.ToString("00") & ")", NStr(rowMeisai.JigyoshoName))
        Else
            report.Text("WA-C000-001-JI-MEI2(" & detailid.ToString("00") & ")", NStr(rowMeisai.JigyoshoName))
        End If
        ' Field names carry the slot number as two digits; slot 3, for example, writes to fields
        ' ending in "(03)".
        report.Text("WA-C000-001-SYOZAICHI(" & detailid.ToString("00") & ")", rowMeisai.Address)
        report.Text("WA-C000-001-KJ-03(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.BunkatsuKijunNin, "#,###,##0", 9, True))

    End Sub

    Private Sub OutoutShokeiRow(ByVal report As EngineBase,
                                ByVal detailid As Integer,
        ByVal rowMeisai As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow)

        ' The subtotal's label comes from the row's Address column, printed in the
        ' subtotal-specific field.
        report.Text("WR-C200-000-SHI-KEI(" & detailid.ToString("00") & ")", rowMeisai.Address)
        report.Text("WA-C200-000-KJ-03(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.BunkatsuKijunNin, "#,###,##0", 9, False))
        ' The stored standard amount is multiplied by 1000 before formatting, so a stored 25
        ' prints as 25,000.
        report.Text("WA-C200-000-KAZEI-07(" & detailid.ToString("00") & ")", HtsReportCommon.NRSetFormat(rowMeisai.BunkatsuStandard * 1000, "#,###,###,###,###", 19, True))

    End Sub

    Private Sub OutoutGokeiRow(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim htsChiho As New HtsC22x02Data

        ' Totals come from the first M_HtsC22x02 row in info.Data, which CheckDataSet makes sure
        ' exists; the page's own rows are not summed here.
        htsChiho.Merge(info.Data.Tables("M_HtsC22x02"))

        report.Text("WA-C222-000-KJ", HtsReportCommon.NRSetFormat(htsChiho.M_HtsC22x02(0).BunkatsuKijunJugyoshaTotal, "##,###,###", 10, False))
        ' Scaled by 1000 in the same way as the subtotal rows.
        report.Text("WA-C222-000-KAZEI", HtsReportCommon.NRSetFormat(htsChiho.M_HtsC22x02(0).BunkatsuStandardTotal * 1000, "#,###,###,###,###", 19, True))

        htsChiho.Dispose()

    End Sub

    ''' <summary>
    ''' 別表一（二の付表）固定項目を出力する。
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="common"></param>
    ''' <param name="htsChiho"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Private Sub OutoutKoteiRow(ByVal report As EngineBase,
                               ByVal common As CmmKomonsakiInfoData,
                               ByVal htsChiho As HtsChihoBasicInfoData,
                               ByVal info As OutputInfoItem)


        ' Only the first basic-info row is used; CheckDataSet makes sure one exists.
        Dim hts As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = htsChiho.M_HtsChihoBasicInfo(0)

        ' Every amount uses the same 19-character thousands pattern; two of the fields are
        ' addressed by plain names rather than WA- codes.
        report.Text("WA-C000-000-01-O", HtsReportCommon.NRSetFormat(hts.KazeiStandardShitohitokuZeigaku, "#,###,###,###,###", 19, True))
        report.Text("WA-C000-000-01", HtsReportCommon.NRSetFormat(hts.KazeiStandardZeigaku, "#,###,###,###,###", 19, True))
        report.Text("KazeiStandardSpecialKojoGaku", HtsReportCommon.NRSetFormat(hts.KazeiStandardSpecialKojoGaku, "#,###,###,###,###", 19, True))
        report.Text("WA-C000-000-04", HtsReportCommon.NRSetFormat(hts.KazeiStandardKampuKojoGaku, "#,###,###,###,###", 19, True))
        report.Text("WA-C000-000-05", HtsReportCommon.NRSetFormat(hts.KazeiStandardTaishokuNenkinHojinZei, "#,###,###,###,###", 19, True))
        report.Text("KazeiStandardHojinSashihikiTotal", HtsReportCommon.NRSetFormat(hts.KazeiStandardHojinSashihikiTotal, "#,###,###,###,###", 19, True))

        hts = Nothing

    End Sub

End Class
End Namespace
