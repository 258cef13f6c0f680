Imports System.Configuration
Imports System.IO
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports UglyToad.PdfPig

''' <summary>
''' An output screen prints as its F9 key does: menus 31 (OCR forms), 32 (the corporate-tax return) and 33 (the local-tax
''' returns) for the sample client of the settings.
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

    ''' <summary>
    ''' Menu 31 with its ダイレクト印刷 (the figures onto pre-printed OCR forms) and menu 33 with every form of 全申告書表示, each
    ''' form's 提出用 copy printed to PDF: the print kind of the choice opens each edit class's form (schedule 1's CORHT10B, the
    ''' Tokyo OCR form 6, form 6 and every listed local-tax form), no message stops the print, and the forms carry the
    ''' client's name; 全申告書表示 lists each form once; form 6-5's income (line 01) is schedule 4's. Menu 33's F6 opens its
    ''' print settings, and their F12 closes them, before the print.
    ''' </summary>
    <Fact>
    Public Sub OcrAndLocalTaxScreens_PrintEveryListedFormWithTheClientsFigures()
        Dim ocr As List(Of String()) = PrintThroughScreen(New frmHtsOCROutput(), Nothing)
        Assert.Equal({"CORHT10B", "HTC6A000_7"}, ocr.Select(Function(page) page(0)).Distinct())
        Assert.Equal("見本商事株式会社", PrintedValue(ocr, "HtsB01Edit", "WA-B000-000-H-MEI"))
        Assert.Equal("見本商事株式会社", PrintedValue(ocr, "HtsC06xOcr13Edit", "WA-B000-000-H-MEI"))
        Assert.Equal("東京都", PrintedValue(ocr, "HtsC06xOcr13Edit", "Teishutsusaki3-1"))

        Dim listed As String() = Nothing
        Dim income As Decimal
        Dim settingsShown As Boolean = False
        Dim local As List(Of String()) = PrintThroughScreen(New frmHtsShinkokushoChihoOutput(),
            Sub(screen)
                CObj(screen.Controls.Find("btnZenShinkokuHyoji", True).Single()).PerformClick()
                ' Schedule 4 as the screen calculated it on opening: its total (TotalSogaku), which the local return takes as its
                ' income (for the sample client the same as schedule 4's income, ShotokuKingakuSogaku).
                Dim calculated As Object = screen.GetType().GetField("reportData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(screen)
                income = CDec(calculated.HtsPrintResultClass.HtsB04ResultData.M_HtsB04(0).TotalSogaku)
                listed = Enumerable.Range(0, screen.ReportListSheet.MaxRows).Select(Function(row) CStr(screen.ReportListSheet(0, row).Value)).ToArray()
                Dim keys As JalnorexFunctionControl = CType(screen.Controls.Find("uclFunction", True).Single(), JalnorexFunctionControl)
                Dim settings As New Timer With {.Interval = 100}
                AddHandler settings.Tick, Sub()
                                               Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmHtsChihoPrintSet")
                                               If dialog Is Nothing Then Return
                                               settings.Stop()
                                               settingsShown = dialog.Controls.Find("optChihoForeignZeiChohyoKbn0", True).Length = 1
                                               CType(dialog.Controls.Find("JalnorexFunctionControl1", True).Single(), JalnorexFunctionControl).PerformKey(12, False)
                                           End Sub
                settings.Start()
                keys.PerformKey(6, False)
                settings.Stop()
            End Sub)
        Assert.True(settingsShown)
        Assert.Equal(listed.Distinct(), listed)
        Assert.Contains("HtsC06Edit", listed)
        Assert.Contains("HtsC06x05Edit", listed)
        Assert.Contains("HtsC06x09Edit", listed)
        Assert.Equal(listed, local.Select(Function(page) page(1)).Distinct())
        Assert.All(listed, Sub(className) Assert.Contains("見本商事株式会社", local.Where(Function(page) page(1) = className).SelectMany(Function(page) page)))
        Assert.NotEqual(0D, income)
        Assert.Equal(income.ToString("0"), PrintedValue(local, "HtsC06x05Edit", "WA-C060-050-01"))
    End Sub

    ''' <summary>
    ''' Shows an output screen for the sample client, lets prepare act on it, asks for the 提出用 copy of every listed form (no
    ''' other copies), PDF, and presses F9. No window may come up from then on but those prepare answers. Returns the pages of
    ''' the written file, each as its words after the form ID and the edit class: {form ID, edit class, words...}.
    ''' </summary>
    Friend Shared Function PrintThroughScreen(ByVal screen As frmFwkPrintShijiBase, ByVal prepare As Action(Of frmFwkPrintShijiBase)) As List(Of String())
        Dim messages As New List(Of String)
        Dim printing As Boolean = False
        Dim watcher As New Timer With {.Interval = 200}
        AddHandler watcher.Tick, Sub()
                                      For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot screen AndAlso f.Name <> "frmHtsChihoPrintSet").ToList()
                                          If printing Then messages.Add(CStr(other.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(other)))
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
            printing = True
            prepare?.Invoke(screen)
            Dim sheet = screen.ReportListSheet
            For row As Integer = 0 To sheet.MaxRows - 1
                For column As Integer = 4 To 9
                    sheet(column, row).Value = If(column = 4, CObj(1D), Nothing)
                Next
            Next
            screen.Controls.Find("pnlOutputShurui", True).Single().Controls.OfType(Of RadioButton)().Single(Function(o) o.Text = "PDF").Checked = True
            CType(screen.Controls.Find("uclFunction", True).Single(), JalnorexFunctionControl).PerformKey(9, False)
        Finally
            watcher.Stop()
            screen.Close()
        End Try

        Assert.Empty(messages)
        Dim pages As New List(Of String())
        Using pdf As PdfDocument = PdfDocument.Open(Directory.GetFiles(folder, "*.pdf").Single(Function(file) Not before.Contains(file)))
            For Each page In pdf.GetPages()
                Dim words As List(Of String) = page.GetWords().Select(Function(word) word.Text).ToList()
                Dim edit As Integer = words.IndexOf("position:") + 1
                pages.Add(New String() {words(0), words(edit)}.Concat(words.Skip(edit + 1)).ToArray())
            Next
        End Using
        Return pages
    End Function

    ''' <summary>The word printed after field on the first page of the edit class className that has that field.</summary>
    Private Shared Function PrintedValue(ByVal pages As List(Of String()), ByVal className As String, ByVal field As String) As String
        Dim page As String() = pages.First(Function(p) p(1) = className AndAlso p.Contains(field))
        Return page(Array.IndexOf(page, field) + 1)
    End Function

End Class
