Imports System.Configuration
Imports System.IO
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI2025
Imports UglyToad.PdfPig

''' <summary>
''' An output screen prints as its F9 key does: menu 32 (the corporate-tax return) for the sample client of the settings.
''' </summary>
<Collection("Database")>
Public Class OutputScreenTests

    ''' <summary>
    ''' The return form (別表一, HtsB01Edit) alone chosen on the screen and printed to PDF: no message stops the print, and
    ''' the file holds that form, printed whole, with the client's name, address and saved capital.
    ''' </summary>
    <Fact>
    Public Sub CorporateReturnScreen_PrintsTheChosenFormWithTheClientsFigures()
        Dim messages As New List(Of String)
        Dim screen As New frmHtsShinkokushoHojinOutput()
        Dim watcher As New Timer With {.Interval = 200}
        AddHandler watcher.Tick, Sub()
                                      For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot screen).ToList()
                                          messages.Add(CStr(other.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(other)))
                                          other.Close()
                                      Next
                                  End Sub
        Dim folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ConfigurationManager.AppSettings("ReportOutputFolder"))
        Dim before As New HashSet(Of String)(If(Directory.Exists(folder), Directory.GetFiles(folder), New String() {}))
        watcher.Start()
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Application.DoEvents()
            Dim sheet = screen.ReportListSheet
            For row As Integer = 0 To sheet.MaxRows - 1
                Dim chosen As Boolean = CStr(sheet(0, row).Value) = "HtsB01Edit"
                For column As Integer = 4 To 9
                    sheet(column, row).Value = If(chosen, CObj(1D), Nothing)
                Next
            Next
            screen.Controls.Find("pnlOutputShurui", True).Single().Controls.OfType(Of RadioButton)().Single(Function(o) o.Text = "PDF").Checked = True
            CType(screen.Controls.Find("uclFunction", True).Single(), JalnorexFunctionControl).PerformKey(9, False)
        Finally
            watcher.Stop()
            screen.Close()
        End Try

        Assert.Empty(messages)
        Dim written As String = Directory.GetFiles(folder, "*_0001_1_HtsB01Edit.pdf").Single(Function(file) Not before.Contains(file))
        Dim words As List(Of String)
        Using pdf As PdfDocument = PdfDocument.Open(written)
            words = pdf.GetPages().SelectMany(Function(page) page.GetWords().Select(Function(word) word.Text)).ToList()
        End Using
        Assert.Equal({"CORHT100", "layers:", "A,E,F"}, words.Take(3))
        Assert.Equal("見本商事株式会社", words(words.IndexOf("WA-B000-000-H-MEI") + 1))
        Assert.Equal("東京都千代田区見本町二丁目2番2号", words(words.IndexOf("WA-B000-000-N-ZYUSYO-O") + 1))
        Assert.Equal("10,000,000", words(words.IndexOf("WA-B000-000-SHIHONKIN") + 1))
    End Sub

End Class
