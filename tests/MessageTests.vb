Imports System.Configuration
Imports System.IO
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.UI2025

''' <summary>The message master's questions answer as their callers ask: a Yes reaches the action it asks about.</summary>
<Collection("Database")>
Public Class MessageTests

    ''' <summary>
    ''' Menu 72 on the sample client: a workbook of its schedule 15 details (exported by menu 71's util), with one item's name
    ''' changed, chosen on the import screen and every sheet ticked on the next; the start asks "Hts_Msg_StartImport" with
    ''' Yes and No, and Yes imports it: schedule 15's saved details, read back, hold the changed name.
    ''' </summary>
    <Fact>
    Public Sub ExcelImport_YesToTheStartQuestion_ImportsTheChangedWorkbook()
        Dim userContext As UserContextData = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim gw As New HtsExcelIOBusinessLogicGW()
        Dim exportData As HtsExcelExportResultData = gw.GetExportSetteingOutputData(userContext)
        Dim original As HtsExcelImportResultData = gw.GetImportSettingCalcData(userContext)
        Dim screen As New frmHtsExcelImportDataSelect()
        Dim questions As New List(Of String)
        Dim filePath As String
        ' A file left in the client's export folder (shared by every run on this machine) by a stopped run is removed first, or
        ' the save dialog would ask to overwrite it.
        File.Delete(Path.Combine(New Jalnorex.Pap05.Framework.UI.ServiceGateway.FwkFolderSettingLogicGW().GetFolderPath(userContext, "ExportFolderPath"), userContext.Komonsaki.KomonsakiID, "法人税別表明細.xlsx"))
        Using owner As New Form()
            owner.Show()
            filePath = Answering(owner, Function() HtsExcelExportImportUtil.CreateExportFile(userContext, New Dictionary(Of Integer, String) From {{1500, "1.0"}}, exportData, owner), New List(Of String))
        End Using
        Try
            Dim excel As Object = CreateObject("Excel.Application")
            Dim book As Object = excel.Workbooks.Open(filePath)
            Dim sheet As Object = book.Sheets(1)
            Dim row As Integer = Enumerable.Range(1, 20).Single(Function(r) CStr(sheet.Cells(r, 2).Value) = "会議費")
            sheet.Cells(row, 2).Value = "会議費（取込）"
            book.Save()
            book.Close()
            excel.Quit()

            screen.UserContext = userContext
            screen.Show()
            Application.DoEvents()
            screen.Controls.Find("txtImportFile", True).Single().Text = filePath
            Answering(screen, Function()
                                  CType(screen.Controls.Find("btnStart", True).Single(), IButtonControl).PerformClick()
                                  Return True
                              End Function, questions)

            Assert.Equal({"選択したシートの取込みを開始します。よろしいですか？"}, questions)
            Dim saved As DataTable = New Jalnorex.Pap05.Hts.DataAccess2025.HtsB15MeisaiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID).Tables(0)
            Assert.Contains("会議費（取込）", saved.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("KamokuName"))))
        Finally
            ' Closed as a user closes it (giving the client's lock back) where the import left it open.
            If Not screen.IsDisposed Then screen.Close()
            If Not screen.IsDisposed Then screen.Dispose()
            File.Delete(filePath)
            gw.SetImportData(userContext, original.ShinkokushoInputData)
        End Try
    End Sub

    ''' <summary>A field of Mono's message box window (its buttons, its text); Nothing for another window.</summary>
    Private Shared Function MessageBoxField(ByVal window As Form, ByVal name As String) As Object
        Return window.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(window)
    End Function

    ''' <summary>
    ''' Runs work while every 200 ms the windows it opens over screen are answered: the import's sheet list gets every sheet
    ''' ticked and is started (once, after the tick: its questions come while it runs), then closed if the start left it open; a window is accepted (its default
    ''' button: Yes, OK, or the file name a save dialog offers), the text of a Yes/No message box added to questions; one
    ''' without a default button (a progress window) is closed.
    ''' </summary>
    Private Shared Function Answering(Of T)(ByVal screen As Form, ByVal work As Func(Of T), ByVal questions As List(Of String)) As T
        Dim started As Boolean = False
        Using timer As New Timer() With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot screen AndAlso f.Visible).ToList()
                                           If TypeOf other Is frmHtsExcelImportUchiwakeSelect Then
                                               If started Then Continue For
                                               started = True
                                               Dim list As Form = other
                                               list.BeginInvoke(Sub()
                                                                    CType(list.Controls.Find("btnAllSelect", True).Single(), IButtonControl).PerformClick()
                                                                    CType(list.Controls.Find("btnStart", True).Single(), IButtonControl).PerformClick()
                                                                    If Not list.IsDisposed AndAlso list.Visible Then list.Close()
                                                                End Sub)
                                           ElseIf other.AcceptButton IsNot Nothing Then
                                               If Equals(MessageBoxField(other, "msgbox_buttons"), MessageBoxButtons.YesNo) Then questions.Add(CStr(MessageBoxField(other, "msgbox_text")))
                                               other.AcceptButton.PerformClick()
                                           Else
                                               other.Close()
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            Return work()
        End Using
    End Function

End Class
