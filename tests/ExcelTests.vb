Imports System.IO
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.UI2025

''' <summary>Menu 71 and 72: the schedule details exported to Excel through the Excel stand-in and imported back.</summary>
<Collection("Database")>
Public Class ExcelTests

    ''' <summary>
    ''' The export screen's start with every schedule that has details ticked writes a workbook (the format workbook's
    ''' sheets) of the sample client's details; the import screens take each of its sheets and read the same details back.
    ''' </summary>
    <Fact>
    Public Sub Export_WritesTheClientsScheduleDetailsThatTheImportReadsBack()
        Dim userContext As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Hts", .SubSystemVersion = 2025}
        userContext.User.UserID = "user01"
        userContext.Komonsaki.NaibuID = 1
        userContext.Komonsaki.KomonsakiID = "000001"
        userContext.Komonsaki.FromJigyoNendo = #4/1/2025#
        userContext.Komonsaki.ToJigyoNendo = #3/31/2026#
        Dim exportData As HtsExcelExportResultData = New HtsExcelIOBusinessLogicGW().GetExportSetteingOutputData(userContext)
        Dim maps = exportData.ExcelHojinBeppyoMapData.M_HtsExcelHojinBeppyoMap.Where(Function(r) exportData.IsExistShinkokushoMeisaiData(r.BeppyoID, r.YoshikiVersion)).ToList()
        Assert.NotEmpty(maps)

        ' The export offers its file in the client's export folder, shared by every run on this machine: a file left there
        ' (by a run that was stopped) is removed first, or the save dialog would wait on its question to overwrite it.
        File.Delete(Path.Combine(New Jalnorex.Pap05.Framework.UI.ServiceGateway.FwkFolderSettingLogicGW().GetFolderPath(userContext, "ExportFolderPath"), userContext.Komonsaki.KomonsakiID, "法人税別表明細.xlsx"))
        Using screen As New Form()
            screen.Show()
            Dim filePath As String = AnsweringDialogs(screen, Function() HtsExcelExportImportUtil.CreateExportFile(userContext, maps.ToDictionary(Function(r) r.BeppyoID, Function(r) r.YoshikiVersion), exportData, screen))
            Try
                Dim importData As HtsExcelImportResultData = New HtsExcelIOBusinessLogicGW().GetImportSettingCalcData(userContext)
                importData.ImportFilePath = filePath
                Assert.True(HtsExcelExportImportUtil.VerifySheetName(importData))
                Assert.Equal(maps.Count, importData.SheetNameVerifyResultData.Rows.Count)
                For Each sheet As DataRow In importData.SheetNameVerifyResultData.Rows
                    sheet("Selected") = True
                Next
                Assert.True(HtsExcelExportImportUtil.ReadImportFile(userContext, importData, screen))

                For Each map In maps
                    Dim settings = exportData.ExcelIOSetteiData.M_HtsExcelIOSettei.Where(Function(s) s.BeppyoID = map.BeppyoID AndAlso s.YoshikiVersion = map.YoshikiVersion AndAlso Not s.IsFieldNameNull).ToList()
                    Dim fields As String() = settings.Select(Function(s) s.FieldName).ToArray()
                    Dim imported As DataTable = importData.ShinkokushoInputData.FindDataset(settings(0).TableName.Substring(2) & "Data").Tables(0)
                    Dim importedRows = imported.Rows.Cast(Of DataRow)().Where(Function(r) map.IsFukusuMeisaiFieldNameNull OrElse map.FukusuMeisaiKeyValue = Convert.ToString(r(map.FukusuMeisaiFieldName)))
                    Assert.Equal(Mapped(exportData.GetShinkokushoMeisaiTableCopyData(map.BeppyoID, map.YoshikiVersion).Rows.Cast(Of DataRow)(), fields), Mapped(importedRows, fields))
                Next
            Finally
                File.Delete(filePath)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The export and import offer the forms of the signed-in office's map only: a map row another office keeps for the
    ''' same form is not among them.
    ''' </summary>
    <Fact>
    Public Sub ExportAndImport_OfferOnlyTheOfficesOwnFormMap()
        Dim userContext As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Hts", .SubSystemVersion = 2025}
        userContext.User.UserID = "user01"
        userContext.Komonsaki.NaibuID = 1
        userContext.Komonsaki.KomonsakiID = "000001"
        userContext.Komonsaki.FromJigyoNendo = #4/1/2025#
        userContext.Komonsaki.ToJigyoNendo = #3/31/2026#
        Execute("INSERT INTO M_HtsExcelHojinBeppyoMap2025 (JimushoID, BeppyoID, YoshikiVersion, FormatKbn, StartYmd, EndYmd, Hani, YoshikiID, BeppyoName, BeppyoRyakuName, RowFrom, ColumnTo, TokubetsuShoriKbn, LastUpdateUserID, LastUpdateTime) " &
                "VALUES ('0002', 1500, '1.0', '法人税', '2024-04-01', NULL, '0', '別表十五', '別表十五 交際費等の明細', '交際費等', 3, 6, 0, 'user02', '2025-04-01')")
        Try
            Dim exportData As HtsExcelExportResultData = New HtsExcelIOBusinessLogicGW().GetExportSetteingOutputData(userContext)
            Dim importData As HtsExcelImportResultData = New HtsExcelIOBusinessLogicGW().GetImportSettingCalcData(userContext)
            For Each maps As HtsExcelHojinBeppyoMapData In {exportData.ExcelHojinBeppyoMapData, importData.ExcelHojinBeppyoMapData}
                Assert.NotEmpty(maps.M_HtsExcelHojinBeppyoMap)
                Assert.All(maps.M_HtsExcelHojinBeppyoMap, Sub(r) Assert.Equal("0001", r.JimushoID))
                Assert.Single(maps.M_HtsExcelHojinBeppyoMap.Where(Function(r) r.BeppyoID = 1500))
            Next
        Finally
            Execute("DELETE FROM M_HtsExcelHojinBeppyoMap2025 WHERE JimushoID = '0002'")
        End Try
    End Sub

    ''' <summary>
    ''' A workbook exported for schedule 15 (交際費等) with a hidden sheet put before its sheet, as a user may keep notes: the
    ''' import lists the visible sheet only, and reads that sheet (not the hidden one) without an error, giving back the
    ''' exported details.
    ''' </summary>
    <Fact>
    Public Sub Import_ReadsTheListedSheetOfAWorkbookWithAHiddenSheetBeforeIt()
        Dim userContext As UserContextData = HtsStart.CreateUserContext(System.Configuration.ConfigurationManager.AppSettings)
        Dim exportData As HtsExcelExportResultData = New HtsExcelIOBusinessLogicGW().GetExportSetteingOutputData(userContext)
        Dim map = exportData.ExcelHojinBeppyoMapData.M_HtsExcelHojinBeppyoMap.First(Function(r) r.BeppyoID = 1500)
        File.Delete(Path.Combine(New Jalnorex.Pap05.Framework.UI.ServiceGateway.FwkFolderSettingLogicGW().GetFolderPath(userContext, "ExportFolderPath"), userContext.Komonsaki.KomonsakiID, "法人税別表明細.xlsx"))
        Using screen As New Form()
            screen.Show()
            Dim filePath As String = AnsweringDialogs(screen, Function() HtsExcelExportImportUtil.CreateExportFile(userContext, New Dictionary(Of Integer, String) From {{map.BeppyoID, map.YoshikiVersion}}, exportData, screen))
            Try
                Using book As New ClosedXML.Excel.XLWorkbook(filePath)
                    book.Worksheets.Add("メモ", 1).Visibility = ClosedXML.Excel.XLWorksheetVisibility.Hidden
                    book.Save()
                End Using
                Dim importData As HtsExcelImportResultData = New HtsExcelIOBusinessLogicGW().GetImportSettingCalcData(userContext)
                importData.ImportFilePath = filePath
                Assert.True(HtsExcelExportImportUtil.VerifySheetName(importData))
                Assert.Equal(1, importData.SheetNameVerifyResultData.Rows.Count)
                importData.SheetNameVerifyResultData.Rows(0)("Selected") = True
                Assert.True(HtsExcelExportImportUtil.ReadImportFile(userContext, importData, screen))
                Dim fields As String() = exportData.ExcelIOSetteiData.M_HtsExcelIOSettei.Where(Function(s) s.BeppyoID = map.BeppyoID AndAlso s.YoshikiVersion = map.YoshikiVersion AndAlso Not s.IsFieldNameNull).Select(Function(s) s.FieldName).ToArray()
                Assert.Equal(Mapped(exportData.GetShinkokushoMeisaiTableCopyData(map.BeppyoID, map.YoshikiVersion).Rows.Cast(Of DataRow)(), fields), Mapped(importData.ShinkokushoInputData.HtsB15MeisaiData.Tables(0).Rows.Cast(Of DataRow)(), fields))
            Finally
                File.Delete(filePath)
            End Try
        End Using
    End Sub

    Private Shared Sub Execute(ByVal sql As String)
        Using connection As SqlClient.SqlConnection = Jalnorex.Pap05.Framework.DataAccess.Connection.Create("Pap05DB"),
              command As New SqlClient.SqlCommand(sql, connection)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>A schedule's detail rows as the mapped fields' values (amounts without trailing zeros).</summary>
    Private Shared Function Mapped(ByVal rows As IEnumerable(Of DataRow), ByVal fields As String()) As String()
        Return rows.Select(Function(r) String.Join("|", fields.Select(Function(f) If(TypeOf r(f) Is Decimal, CDec(r(f)).ToString("0.####"), Convert.ToString(r(f)))))).ToArray()
    End Function

    ''' <summary>Runs a call of the util that asks where to save, answering its dialog with the file name it offers.</summary>
    Private Shared Function AnsweringDialogs(Of T)(ByVal screen As Form, ByVal work As Func(Of T)) As T
        Using timer As New Timer() With {.Interval = 200}
            AddHandler timer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot screen AndAlso f.Visible AndAlso f.AcceptButton IsNot Nothing).ToList().ForEach(Sub(f) f.AcceptButton.PerformClick())
            timer.Start()
            Return work()
        End Using
    End Function

End Class
