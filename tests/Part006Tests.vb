Imports System.Data.SqlClient
Imports System.IO
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports UglyToad.PdfPig

''' <summary>
''' Part 006 (Report): an edit class fills its form from a client's schedule saved in the database (the SQL
''' Server stand-in), and ReportController writes the job into the output folder.
''' </summary>
<Collection("Database")>
Public Class Part006Tests

    Private Shared Function Client() As UserContextData
        Dim user As New UserContextData With {.JimushoID = "0001", .SubSystemID = "Hts", .SubSystemVersion = 2025}
        user.Komonsaki.NaibuID = 1
        user.Komonsaki.Name = "Sample Trading"
        user.Komonsaki.FromJigyoNendo = #4/1/2025#
        user.Komonsaki.ToJigyoNendo = #3/31/2026#
        Return user
    End Function

    ''' <summary>The lines of a written file: the words that share a baseline, left to right.</summary>
    Private Shared Function PageLines(ByVal file As String) As List(Of String)
        Using pdf As PdfDocument = PdfDocument.Open(file)
            Return pdf.GetPages().SelectMany(
                Function(page) page.GetWords() _
                    .GroupBy(Function(word) Math.Round(word.BoundingBox.Bottom)) _
                    .OrderByDescending(Function(line) line.Key) _
                    .Select(Function(line) String.Join(" ", line.OrderBy(Function(word) word.BoundingBox.Left).Select(Function(word) word.Text)))).ToList()
        End Using
    End Function

    ''' <summary>The lines of the file that start writes for the edit class, the one file of it that was not in the output folder before.</summary>
    Private Shared Function WrittenLines(ByVal editClass As String, ByVal start As Action) As List(Of String)
        Dim folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "output")
        Dim before As New HashSet(Of String)(If(Directory.Exists(folder), Directory.GetFiles(folder), New String() {}))
        start()
        Return PageLines(Directory.GetFiles(folder, "*_0001_1_" & editClass & ".pdf").Single(Function(file) Not before.Contains(file)))
    End Function

    ''' <summary>
    ''' A page of the word-processor schedule WB13(1), saved for the client and read back, is printed as its
    ''' page previews it (one entry of HtsWB13x01Edit): the form WORHTD10 is written with the client's figures
    ''' in the form's formats, and an amount left empty is not printed at all.
    ''' </summary>
    <Fact>
    Public Sub ScheduleIsWrittenWithTheClientsFigures()
        Dim user As UserContextData = Client()
        Dim dac As New HtsWB13x01Dac()
        Dim kept As DataSet = dac.SelectInfo(user.JimushoID, user.Komonsaki.NaibuID, Nothing, Nothing, 2025)
        dac.DeleteInfo(user.JimushoID, user.Komonsaki.NaibuID, Nothing, Nothing, 2025)
        Dim saved As DataSet = dac.SelectInfo(user.JimushoID, user.Komonsaki.NaibuID, Nothing, Nothing, 2025)
        Dim row As DataRow = saved.Tables("M_HtsWB13x01").NewRow()
        row("JimushoID") = user.JimushoID
        row("NaibuID") = user.Komonsaki.NaibuID
        row("PageNumber") = 1
        row("No01") = "ABC-1"
        row("No04") = 1234567D
        row("No32") = 0.25D
        saved.Tables("M_HtsWB13x01").Rows.Add(row)
        dac.InsertInfo(saved, Nothing, Nothing, 2025, "user01")

        Dim reportData As New DataSet()
        reportData.Tables.Add(dac.SelectInfo(user.JimushoID, user.Komonsaki.NaibuID, Nothing, Nothing, 2025).Tables("M_HtsWB13x01").Copy())
        dac.DeleteInfo(user.JimushoID, user.Komonsaki.NaibuID, Nothing, Nothing, 2025)
        ' The client's own page (the sample's empty page 1) is put back.
        dac.InsertInfo(kept, Nothing, Nothing, 2025, "user01")
        Dim jobs As New OutputInfoCollection()
        jobs.Add(user, "HtsWB13x01Edit", 1, ReportSyurui.PageReport, reportData, Nothing)

        Dim lines As List(Of String) = WrittenLines("HtsWB13x01Edit", Sub() Call New ReportController().ReportStart(user, OutputSyurui.UserOuputStorage, PrintSyurui.PreView, False, jobs, False, False))
        Assert.Equal("WORHTD10 layers: A,B position: HtsWB13x01Edit", lines(0))
        Assert.Contains("KomonsakiName Sample Trading", lines)
        Assert.Contains("No01 ABC-1", lines)
        Assert.Contains("No04 1,234,567", lines)
        Assert.Contains("No32 0.250", lines)
        Assert.DoesNotContain(lines, Function(line) line.StartsWith("No05"))
    End Sub

    ''' <summary>
    ''' Schedule 14(2) as e-filing writes it (HtsB14x02DenEdit), for a client that gave a designated donation and saved no
    ''' schedule 5(1): the form Corhte20 is written with the donation, and the capital lines 10 to 12, which schedule 5(1)'s
    ''' capital amounts decide, stay blank.
    ''' </summary>
    <Fact>
    Public Sub DonationScheduleIsFiledWithoutACapitalSchedule()
        Dim user As UserContextData = Client()
        Dim reportData As New DataSet()
        reportData.Tables.Add(New Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData().M_CmmKomonsakiInfo.Clone())
        reportData.Tables.Add(New Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData().M_HtsBasicInfo.Clone())
        reportData.Tables.Add(New Jalnorex.Pap05.Hts.Data2025.HtsB14x02Data().M_HtsB14x02.Clone())
        reportData.Tables.Add(New Jalnorex.Pap05.Hts.Data2025.HtsB14x02MeisaiData().M_HtsB14x02Meisai.Clone())
        reportData.Tables.Add(New Jalnorex.Pap05.Hts.Data2025.HtsB05x01Data().M_HtsB05x01.Clone())
        Dim donation As DataRow = reportData.Tables("M_HtsB14x02Meisai").NewRow()
        donation("JimushoID") = user.JimushoID
        donation("NaibuID") = user.Komonsaki.NaibuID
        donation("MeisaiID") = 1
        donation("MeisaiKbn") = "0"
        donation("ShiteiKifusakiOrJutakushaName") = "RedCross"
        donation("KifuGaku") = 50000D
        reportData.Tables("M_HtsB14x02Meisai").Rows.Add(donation)
        Dim jobs As New OutputInfoCollection()
        jobs.Add(user, "HtsB14x02DenEdit", 1, ReportSyurui.None, reportData, Nothing)

        Dim lines As List(Of String) = WrittenLines("HtsB14x02DenEdit", Sub() Call New ReportController().ReportStart(user, jobs))
        Assert.StartsWith("Corhte20", lines(0))
        Assert.Contains("WA-B140-020-S-KIFUSAKI(01) RedCross", lines)
        Assert.Contains("WA-B140-020-41(01) 50,000", lines)
        Assert.DoesNotContain(lines, Function(line) line.StartsWith("WA-B140-020-10"))
    End Sub

    ''' <summary>
    ''' Form 6-5-4 (HtsC06x05x04Edit) e-filed for an electricity supplier, whose saved figures hold only its form 3 (第三号様式)
    ''' row: the form 3 page is written, with the interest totals of that row.
    ''' </summary>
    <Fact>
    Public Sub ElectricitySuppliersForm3TotalsAreWritten()
        Dim user As UserContextData = Client()
        Dim basic As New Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData()
        Dim basicRow = basic.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
        basicRow.JimushoID = user.JimushoID
        basicRow.NaibuID = user.Komonsaki.NaibuID
        basicRow.JigyoYoshikiKbn = "1"
        basicRow.DenkiKyokyuGyoKbn = True
        basic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(basicRow)
        Dim totals As New Jalnorex.Pap05.Hts.Data2025.HtsC06x05x04Data()
        Dim totalRow = totals.M_HtsC06x05x04.NewM_HtsC06x05x04Row()
        totalRow.JimushoID = user.JimushoID
        totalRow.NaibuID = user.Komonsaki.NaibuID
        totalRow.JigyoYoshikiKbn = "1"
        totalRow("ShiharaiRishiTotal") = 500000D
        totals.M_HtsC06x05x04.AddM_HtsC06x05x04Row(totalRow)
        Dim reportData As New DataSet()
        reportData.Tables.Add(basic.M_HtsBasicInfo.Copy())
        reportData.Tables.Add(totals.M_HtsC06x05x04.Copy())
        reportData.Tables.Add(New Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData().M_CmmKomonsakiInfo.Clone())
        reportData.Tables.Add(New Jalnorex.Pap05.Hts.Data2025.HtsC06x05x04ShiharaiMeisaiData().M_HtsC06x05x04ShiharaiMeisai.Clone())
        reportData.Tables.Add(New Jalnorex.Pap05.Hts.Data2025.HtsC06x05x04UketoriMeisaiData().M_HtsC06x05x04UketoriMeisai.Clone())
        reportData.Tables.Add(New Jalnorex.Pap05.Hts.Data2025.HtsC06Data().M_HtsC06.Clone())
        reportData.Tables.Add(New Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoData().M_HtsJigyoshoInfo.Clone())
        Dim jobs As New OutputInfoCollection()
        jobs.Add(user, "HtsC06x05x04Edit", 1, ReportSyurui.Teishutsu, reportData, Nothing)

        Dim lines As List(Of String) = WrittenLines("HtsC06x05x04Edit", Sub() Call New ReportController().ReportStart(user, OutputSyurui.UserOuputStorage, PrintSyurui.Etax, False, jobs, True, False))
        Assert.Equal("HTC65400_2_Dai3Go layers: A,B position: HtsC06x05x04Edit", lines(0))
        Assert.Equal(1, lines.Where(Function(line) line.StartsWith("HTC65400_2")).Count())
        Assert.Contains("WA-C060-054-S-RISI-KEI 500000", lines)
    End Sub

    ''' <summary>
    ''' Forms of a client that saved little or nothing of them, printed in the print kind named: each is written with the
    ''' client's name. The tables before the bar are given empty, those after it with a row holding only the client's keys (and 0
    ''' in the columns that take no null).
    ''' </summary>
    <Theory>
    <InlineData("HtsB06x10Edit", PrintSyurui.Normal, "M_HtsB06x10 M_HtsBasicInfo|")>
    <InlineData("HtsB06x24f1Edit", PrintSyurui.Preview, "|M_HtsB06x07 M_HtsB06x24 M_HtsB06x24f1 M_HtsB06x24f1Meisai M_HtsBasicInfo")>
    <InlineData("HtsB11x01x02DenEdit", PrintSyurui.Normal, "M_CmmKomonsakiInfo M_HtsB11x01x02 M_HtsB11x01x02Meisai M_HtsBasicInfo|")>
    <InlineData("HtsC10SeizoDenEdit", PrintSyurui.Normal, "M_CmmKomonsakiInfo M_HtsB010Common M_HtsBasicInfo M_HtsC10 M_HtsChihoBasicInfo|M_HtsC10xSeizo")>
    <InlineData("HtsC10SeizoEdit", PrintSyurui.Normal, "M_CmmKomonsakiInfo M_HtsB010Common M_HtsBasicInfo M_HtsC10 M_HtsChihoBasicInfo|M_HtsC10xSeizo")>
    <InlineData("HtsC10HiSeizoEdit", PrintSyurui.Normal, "M_CmmKomonsakiInfo M_HtsB010Common M_HtsBasicInfo M_HtsC10 M_HtsChihoBasicInfo|M_HtsC10xHiSeizo")>
    Public Sub SparselySavedFormIsWrittenWithTheClientsName(ByVal editClass As String, ByVal print As PrintSyurui, ByVal tables As String)
        Dim user As UserContextData = Client()
        Dim reportData As New DataSet()
        Dim parts As String() = tables.Split("|"c)
        For Each part As Integer In {0, 1}
            For Each name As String In parts(part).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                Dim typeName As String = "Jalnorex.Pap05.Hts.Data2025." & name.Substring(2) & "Data"
                Dim typed As DataSet = CType(Activator.CreateInstance({GetType(Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData), GetType(Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData)} _
                    .Select(Function(known) known.Assembly.GetType(typeName)).First(Function(found) found IsNot Nothing)), DataSet)
                Dim table As DataTable = typed.Tables(name).Clone()
                reportData.Tables.Add(table)
                If part = 1 Then
                    Dim row As DataRow = table.NewRow()
                    row("JimushoID") = user.JimushoID
                    row("NaibuID") = user.Komonsaki.NaibuID
                    For Each column As DataColumn In table.Columns
                        If Not column.AllowDBNull AndAlso row.IsNull(column) Then row(column) = Convert.ChangeType(0, column.DataType)
                    Next
                    table.Rows.Add(row)
                End If
            Next
        Next
        Dim jobs As New OutputInfoCollection()
        jobs.Add(user, editClass, 1, ReportSyurui.None, reportData, Nothing)

        Dim lines As List(Of String) = WrittenLines(editClass, Sub() Call New ReportController().ReportStart(user, OutputSyurui.UserOuputStorage, print, False, jobs, False, False))
        Assert.Contains(lines, Function(line) line.EndsWith(" Sample Trading"))
    End Sub

    ''' <summary>An entry whose edit class no part holds stops the job with the engine's exception.</summary>
    <Fact>
    Public Sub UnknownEditClassIsReported()
        Dim jobs As New OutputInfoCollection()
        jobs.Add(Client(), "HtsNoSuchFormEdit", 1, ReportSyurui.Teishutsu, New DataSet(), Nothing)
        Dim failure = Assert.Throws(Of Jalnorex.Pap05.Framework.Report.Pap05ReportCOReportsException)(
            Sub() Call New ReportController().ReportStart(Client(), OutputSyurui.Pdf, PrintSyurui.Normal, False, jobs, False, False))
        Assert.Contains("HtsNoSuchFormEdit", failure.Message)
    End Sub

    ''' <summary>
    ''' The office and tax-accountant names the return forms print (FwkKomonsakiUtil, as the edit classes call it):
    ''' the client's own tax accountant before the office's, and for e-filing the accountant registered under the
    ''' office's e-filing ID.
    ''' </summary>
    <Fact>
    Public Sub OfficeAndTaxAccountantNamesComeFromTheMasters()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            For Each sql As String In New String() {
                "INSERT INTO M_CmmJimushoInfo (JimushoID, JimushoName, ZeirishiName, ShikibetsuNumber) VALUES ('T006', 'Office Six', 'Head Accountant', '1234')",
                "INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, KomonsakiID) VALUES ('T006', 1, '000001')",
                "INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, KomonsakiID, KanyoZeirishi) VALUES ('T006', 2, '000002', 'Client Accountant')",
                "INSERT INTO M_CmmZeirishiInfo (JimushoID, Renban, ShikibetsuNumber, ZeirishiName) VALUES ('T006', 1, '9999', 'Other Accountant')",
                "INSERT INTO M_CmmZeirishiInfo (JimushoID, Renban, ShikibetsuNumber, ZeirishiName) VALUES ('T006', 2, '1234', 'Filing Accountant')"}
                Using command As New SqlCommand(sql, con)
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
        Dim first As New UserContextData With {.JimushoID = "T006"}
        first.Komonsaki.NaibuID = 1
        Dim second As New UserContextData With {.JimushoID = "T006"}
        second.Komonsaki.NaibuID = 2

        Assert.Equal("Office Six", FwkKomonsakiUtil.GetKomonsakiJimushoName(first))
        Assert.Equal("Head Accountant", FwkKomonsakiUtil.GetKomonsakiZeirishiName(first))
        Assert.Equal("Client Accountant", FwkKomonsakiUtil.GetKomonsakiZeirishiName(second))
        Assert.Equal("Filing Accountant", FwkKomonsakiUtil.GetKomonsakiDssZeirishiName(second))
    End Sub

End Class
