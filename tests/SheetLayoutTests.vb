Imports System.Configuration
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Hts.UI2025

''' <summary>
''' The sheets' layouts, read from the screens' resource sets: the jobs that rest on a sheet's size, cell types and masks.
''' </summary>
<Collection("Database")>
Public Class SheetLayoutTests

    ''' <summary>Answers every window opened over the screen: the check-result window "no, do not re-check", the others closed
    ''' or, with accept, given their default answer (a screen that asks before it closes then closes).</summary>
    Private Shared Function AnswerDialogs(ByVal screen As Form, Optional ByVal accept As Boolean = False, Optional ByVal seen As List(Of String) = Nothing) As Timer
        Dim watcher As New Timer With {.Interval = 200}
        AddHandler watcher.Tick, Sub()
                                      For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot screen AndAlso f.Modal).ToList()
                                          If seen IsNot Nothing Then seen.Add(MessageText(other))
                                          Dim no As Control() = other.Controls.Find("btnTotalChkCancel", True)
                                          If no.Length > 0 Then
                                              CType(no(0), IButtonControl).PerformClick()
                                          ElseIf accept AndAlso other.AcceptButton IsNot Nothing Then
                                              other.AcceptButton.PerformClick()
                                          Else
                                              other.Close()
                                          End If
                                      Next
                                  End Sub
        watcher.Start()
        Return watcher
    End Function

    ''' <summary>Opens the return input (menu 21) on the page of the tree's node key, runs work on the page, then closes the
    ''' screen (which saves the page). The windows opened over it are answered, their texts added to seen where given.</summary>
    Friend Shared Function OnReturnInputPage(ByVal key As String, ByVal work As Action(Of Object), Optional ByVal seen As List(Of String) = Nothing) As frmHtsShinkokushoInput
        Dim screen As New frmHtsShinkokushoInput()
        Dim watcher As Timer = AnswerDialogs(screen, seen:=seen)
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Dim tree As Object = screen.Controls.Find("treBase", True).Single()
            tree.ActiveNode = tree.GetNodeByKey(key)
            Pump(20)
            Assert.Equal(key, screen.CurrentPage.GetType().Name)
            work(screen.CurrentPage)
            screen.Close()
            Pump(20)
            Assert.True(screen.IsDisposed)
        Finally
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
        End Try
        Return screen
    End Function

    ''' <summary>
    ''' Schedule 7(1): its sheet of losses carried forward has ten years of two rows; two blue-return losses typed (era, year,
    ''' month, day of the year's start and end, the mark and the amount; Tab on the mark moves to the amount, Shift+Tab on a year's
    ''' first cell to the year before's last) are saved when the return input closes, each as a detail of its year, and with
    ''' the sample client's 7(1) as it is (no choice of forms ticked) are deducted from schedule 4's income, up to that income,
    ''' and so from schedule 1's income.
    ''' </summary>
    <Fact>
    Public Sub Schedule7x1_TakesTwoLossesCarriedForwardAndSavesThem()
        Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsB07x01MeisaiDac()
        Dim b04Dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsB04Dac()
        Dim b01Dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsB01Dac()
        KeepingTables({dac, New Jalnorex.Pap05.Hts.DataAccess2025.HtsB07x01Dac(), b04Dac, b01Dac}, Sub()
            Dim screen = OnReturnInputPage("frmHtsB07x01", Sub(page)
                                                               Dim sheet As Object = Member(page, "shtSonkinSannyu")
                                                               Assert.Equal(20, CInt(sheet.MaxRows))
                                                               Dim typeYear = Sub(row As Integer, year As Integer, month As Integer, day As Integer)
                                                                                  sheet(0, row).Value = "R"
                                                                                  sheet(1, row).Text = year.ToString()
                                                                                  sheet(3, row).Text = month.ToString()
                                                                                  sheet(5, row).Text = day.ToString()
                                                                              End Sub
                                                               typeYear(0, 5, 4, 1) : typeYear(1, 6, 3, 31)
                                                               sheet(7, 0).Value = True
                                                               sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(7, 0)
                                                               PressKey(CType(sheet, Control), Keys.Tab)
                                                               Assert.Equal(New GrapeCity.Win.ElTabelle.Position(8, 0), sheet.ActivePosition)
                                                               ' Shift+Tab on a later year's first cell goes back to the last cell of the year before.
                                                               sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 2)
                                                               PressKey(CType(sheet, Control), Keys.Tab Or Keys.Shift)
                                                               Assert.Equal(New GrapeCity.Win.ElTabelle.Position(10, 1), sheet.ActivePosition)
                                                               sheet(8, 0).Text = "1,200,000"
                                                               typeYear(2, 6, 4, 1) : typeYear(3, 7, 3, 31)
                                                               sheet(7, 2).Value = True
                                                               sheet(8, 2).Text = "350000"
                                                               sheet.Modified = True
                                                           End Sub)
            Dim saved As DataTable = dac.SelectInfo(screen.UserContext.JimushoID, screen.UserContext.Komonsaki.NaibuID).Tables(0)
            Dim losses = saved.Rows.Cast(Of DataRow)().Where(Function(r) Not IsDBNull(r("AoiroSaigaiKessonAoiro")) AndAlso CBool(r("AoiroSaigaiKessonAoiro"))).OrderBy(Function(r) CInt(r("MeisaiID"))).ToList()
            Assert.Equal({1200000D, 350000D}, losses.Select(Function(r) CDec(r("AoiroSaigaiKojoMisaiAoiro"))))
            Assert.Equal({#4/1/2023#, #4/1/2024#}, losses.Select(Function(r) CDate(r("JigyoNendoDateFrom"))))
            Assert.Equal({#3/31/2024#, #3/31/2025#}, losses.Select(Function(r) CDate(r("JigyoNendoDateTo"))))
            Dim b04 As DataRow = b04Dac.SelectInfo(screen.UserContext.JimushoID, screen.UserContext.Komonsaki.NaibuID).Tables(0).Rows(0)
            Dim b01 As DataRow = b01Dac.SelectInfo(screen.UserContext.JimushoID, screen.UserContext.Komonsaki.NaibuID).Tables(0).Rows(0)
            ' The income before the deduction: the sample's 1,000,000, or what the tests before this one left.
            Dim income As Decimal = CDec(b04("KessonKinSashihikiTotalSogaku"))
            Dim deducted As Decimal = Math.Min(income, 1550000D)
            Assert.NotEqual(0D, deducted)
            Assert.Equal({deducted, income - deducted, income - deducted}, {CDec(b04("KessonKinTokiKojogakuSogaku")), CDec(b04("ShotokuKingakuSogaku")), CDec(b01("ShotokuGaku"))})
        End Sub)
    End Sub

    ''' <summary>
    ''' Schedule 6(15): the first asset's cost typed shows in the form's format, and with its 75% mark ticked is kept when the
    ''' page is left, its revised cost worked out (75%, rounded down) and shown so when the page is back; the asset is then
    ''' taken off again, so that the return closes as it was.
    ''' </summary>
    <Fact>
    Public Sub Schedule6x15_TakesAnAssetsCostAndKeepsItWhenLeft()
        OnReturnInputPage("frmHtsB06x15", Sub(page)
                                              Dim sheet As Object = Member(page, "shtMeisai")
                                              sheet(8, 7).Text = "1234567"
                                              Assert.Equal("1,234,567", CStr(sheet(8, 7).Text))
                                              sheet(8, 9).Value = True
                                              Dim tree As Object = CType(page, Control).FindForm().Controls.Find("treBase", True).Single()
                                              tree.ActiveNode = tree.GetNodeByKey("frmHtsB15")
                                              Pump(20)
                                              Dim asset As Object = Member(page, "ShinkokushoInputData").HtsB06x15MeisaiData.M_HtsB06x15Meisai(0)
                                              Assert.Equal({1234567D, 925925D}, {CDec(asset.ShutokuGaku), CDec(asset.KaiteiShutokuGaku)})
                                              Assert.True(CBool(asset.KaiteiShutokuGakuKbn))
                                              tree.ActiveNode = tree.GetNodeByKey("frmHtsB06x15")
                                              Pump(20)
                                              Assert.Equal("925,925", CStr(sheet(8, 10).Text))
                                              sheet(8, 7).Value = Nothing
                                              sheet(8, 9).Value = Nothing
                                          End Sub)
    End Sub

    ''' <summary>
    ''' Schedule 16(4): a lease asset typed in the first block (its kind's name, an old lease's kind, the contract date, the
    ''' fiscal year and an amount) shows its dates and amount in their format, keeps the name when Escape closes the kind's guide
    ''' on the cell beside it, is saved when the return input closes and shows again when the page is reopened.
    ''' </summary>
    <Fact>
    Public Sub Schedule16x4_TakesALeaseAssetWithItsDatesAndSavesIt()
        Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsB16x04MeisaiDac()
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        KeepingTables({dac, New Jalnorex.Pap05.Hts.DataAccess2025.HtsB16x04Dac()}, Sub()
            OnReturnInputPage("frmHtsB16x04", Sub(page)
                                                  Dim sheet As Object = Member(page, "shtGenkaShokyaku")
                                                  sheet(1, 4).Text = "複合機"
                                                  ClickCellAt(sheet, 0, 4)
                                                  PressKey(CType(sheet, Control), Keys.Escape)
                                                  Assert.Equal("複合機", CStr(sheet(1, 4).Text))
                                                  sheet(0, 3).Text = "1"
                                                  sheet(0, 7).Text = "20240401"
                                                  sheet(0, 15).Text = "2024/04/01"
                                                  sheet(0, 16).Text = "2025/03/31"
                                                  sheet(0, 17).Text = "1200000"
                                                  Assert.Equal("2024/04/01", CStr(sheet(0, 7).Text))
                                                  Assert.Equal("1,200,000", CStr(sheet(0, 17).Text))
                                              End Sub)
            Dim saved As DataRow = dac.SelectInfo(context.JimushoID, context.Komonsaki.NaibuID).Tables(0).Rows.Cast(Of DataRow)().Single()
            Assert.Equal("複合機", CStr(saved("ShisanShurui")))
            Assert.Equal(#4/1/2024#, CDate(saved("KeiyakuDate")))
            Assert.Equal(#4/1/2024#, CDate(saved("KyuLeaseJigyoNendoFrom")))
            Assert.Equal(#3/31/2025#, CDate(saved("KyuLeaseJigyoNendoTo")))
            Assert.Equal(1200000D, CDec(saved("KyuLeaseShutokuGakuSoto")))
            OnReturnInputPage("frmHtsB16x04", Sub(page)
                                                  Dim sheet As Object = Member(page, "shtGenkaShokyaku")
                                                  Assert.Equal("2025/03/31", CStr(sheet(0, 16).Text))
                                                  Assert.Equal("1,200,000", CStr(sheet(0, 17).Text))
                                              End Sub)
        End Sub)
    End Sub

    ''' <summary>
    ''' Schedule 16(4): Enter follows the page's own moves, down the asset's block: after the lease's kind (0, a lease of before
    ''' 2008) it opens the old lease's amounts, and after the first of them it works out the totals beside the sheet.
    ''' </summary>
    <Fact>
    Public Sub Schedule16x4_EnterMovesDownTheBlockAndWorksOutTheTotals()
        KeepingTables({New Jalnorex.Pap05.Hts.DataAccess2025.HtsB16x04MeisaiDac(), New Jalnorex.Pap05.Hts.DataAccess2025.HtsB16x04Dac()}, Sub()
            OnReturnInputPage("frmHtsB16x04", Sub(page)
                                                  Dim sheet As Object = Member(page, "shtGenkaShokyaku")
                                                  For Each item In {Tuple.Create(3, "0", 4), Tuple.Create(9, "1500000", 10)}
                                                      TypeIntoCell(sheet, 0, item.Item1, item.Item2, Keys.Enter)
                                                      Assert.Equal(New GrapeCity.Win.ElTabelle.Position(0, item.Item3), sheet.ActivePosition)
                                                  Next
                                                  Assert.Equal("1,500,000", CStr(Member(page, "shtGenkaShokyakuGokei")(0, 9).Text))
                                              End Sub)
        End Sub)
    End Sub

    ''' <summary>Runs work, then puts the sample client's tables of the given Dacs back as they were.</summary>
    Friend Shared Sub KeepingTables(ByVal dacs As Jalnorex.Pap05.Hts.DataAccess2025.IHtsDac(), ByVal work As Action)
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim before As List(Of DataSet) = dacs.Select(Function(dac) dac.SelectInfo(context.JimushoID, context.Komonsaki.NaibuID)).ToList()
        Try
            work()
        Finally
            For i = 0 To dacs.Length - 1
                dacs(i).DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
                dacs(i).InsertInfo(before(i), UserID:="user01")
            Next
        End Try
    End Sub

    ''' <summary>Clicks a sheet's cell and types text into it as a user types (the first key opens the cell's edit box, the others
    ''' go into it), then presses key.</summary>
    Private Shared Sub TypeIntoCell(ByVal sheet As Object, ByVal column As Integer, ByVal row As Integer, ByVal text As String, ByVal key As Keys)
        ClickCellAt(sheet, column, row)
        TypeIntoActiveCell(sheet, text, key)
    End Sub

    ''' <summary>Types text into a sheet's active cell as a user types, then presses key.</summary>
    Friend Shared Sub TypeIntoActiveCell(ByVal sheet As Object, ByVal text As String, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sheet, {New KeyPressEventArgs(text(0))})
        CType(sheet, Control).Controls.OfType(Of TextBox)().Single(Function(box) box.Visible).Text = text
        PressKey(CType(sheet, Control), key)
    End Sub

    ''' <summary>
    ''' Schedule 16(2): an asset typed in the first block, its detail and its cost each left with Tab (on which the page works out
    ''' the schedule, reading its sheet), is saved when the return input closes and shown when the page is reopened.
    ''' </summary>
    <Fact>
    Public Sub Schedule16x2_KeepsATypedAssetWhenLeft()
        Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsB16x02MeisaiDac()
        KeepingTables({dac, New Jalnorex.Pap05.Hts.DataAccess2025.HtsB16x02Dac()}, Sub()
            Dim screen = OnReturnInputPage("frmHtsB16x02", Sub(page)
                                                               TypeIntoCell(Member(page, "shtGenkaShokyaku"), 0, 5, "Lathe", Keys.Tab)
                                                               TypeIntoCell(Member(page, "shtGenkaShokyaku"), 0, 11, "1000000", Keys.Tab)
                                                           End Sub)
            Dim saved As DataRow = dac.SelectInfo(screen.UserContext.JimushoID, screen.UserContext.Komonsaki.NaibuID).Tables(0).Select("MeisaiID = 0").Single()
            Assert.Equal({"Lathe", "1000000"}, {CStr(saved("ShisanSaimoku")), CDec(saved("ShutokuGaku")).ToString("0")})
            OnReturnInputPage("frmHtsB16x02", Sub(page)
                                                  Dim sheet As Object = Member(page, "shtGenkaShokyaku")
                                                  Assert.Equal({"Lathe", "1,000,000"}, {CStr(sheet(0, 5).Text), CStr(sheet(0, 11).Text)})
                                              End Sub)
        End Sub)
    End Sub

    ''' <summary>
    ''' Schedule 16(2): assets typed in the first and the third block, the second left blank: closing the return input saves the
    ''' two assets numbered 0 and 1, with no gap where the blank one was.
    ''' </summary>
    <Fact>
    Public Sub Schedule16x2_NumbersTheAssetsWithoutTheBlankBetweenThem()
        Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsB16x02MeisaiDac()
        KeepingTables({dac, New Jalnorex.Pap05.Hts.DataAccess2025.HtsB16x02Dac()}, Sub()
            Dim screen = OnReturnInputPage("frmHtsB16x02", Sub(page)
                                                               TypeIntoCell(Member(page, "shtGenkaShokyaku"), 0, 5, "Lathe", Keys.Tab)
                                                               TypeIntoCell(Member(page, "shtGenkaShokyaku"), 14, 5, "Press", Keys.Tab)
                                                           End Sub)
            Dim saved As DataRow() = dac.SelectInfo(screen.UserContext.JimushoID, screen.UserContext.Komonsaki.NaibuID).Tables(0).Select("", "MeisaiID")
            Assert.Equal({"0 Lathe", "1 Press"}, saved.Select(Function(r) CInt(r("MeisaiID")) & " " & CStr(r("ShisanSaimoku"))))
        End Sub)
    End Sub

    ''' <summary>
    ''' Schedule 2 (frmHtsB02): the thirteenth (last) shareholder's other votes typed into its pair's second row, the only figure
    ''' of the pair, then a shareholder inserted at the top with F7 (行挿入): the sheet grows by a pair and the votes move down
    ''' with their shareholder to the fourteenth pair's second row.
    ''' </summary>
    <Fact>
    Public Sub Schedule2_InsertKeepsTheLastShareholdersSecondRow()
        KeepingTables({New Jalnorex.Pap05.Hts.DataAccess2025.HtsB02Dac(), New Jalnorex.Pap05.Hts.DataAccess2025.HtsB02MeisaiDac()}, Sub()
            OnReturnInputPage("frmHtsB02", Sub(page)
                                               Dim sheet As Object = Member(page, "shtKabushikimMeisai")
                                               Assert.Equal(26, CInt(sheet.MaxRows))
                                               sheet(10, 25).Value = 500D
                                               CType(sheet, Control).Focus()
                                               Pump(2)
                                               sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 0)
                                               Member(page, "UclBaseFunction").PerformKey(7, False)
                                               Pump(5)
                                               Assert.Equal(28, CInt(sheet.MaxRows))
                                               Assert.Equal(500D, CDec(sheet(10, 27).Value))
                                           End Sub)
        End Sub)
    End Sub

    ''' <summary>
    ''' Schedule 16(4): an old lease's fiscal year that ends before it starts keeps the user on the page, on the year's end,
    ''' with the date message, when another page is chosen in the tree.
    ''' </summary>
    <Fact>
    Public Sub Schedule16x4_KeepsTheUserOnAFiscalYearEndingBeforeItStarts()
        Dim screen As New frmHtsShinkokushoInput()
        Dim messages As New List(Of String)
        Dim watcher As Timer = AnswerDialogs(screen, False, messages)
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Dim tree As Object = screen.Controls.Find("treBase", True).Single()
            tree.ActiveNode = tree.GetNodeByKey("frmHtsB16x04")
            Pump(20)
            Dim sheet As Object = Member(screen.CurrentPage, "shtGenkaShokyaku")
            sheet(0, 3).Text = "1"
            sheet(0, 15).Text = "2025/04/01"
            sheet(0, 16).Text = "2024/03/31"
            tree.ActiveNode = tree.GetNodeByKey("frmHtsB16x02")
            Pump(20)
            Assert.Equal("frmHtsB16x04", screen.CurrentPage.GetType().Name)
            Assert.Equal(New GrapeCity.Win.ElTabelle.Position(0, 16), sheet.ActivePosition)
            Assert.NotEmpty(messages)
            sheet(0, 3).Value = Nothing
            sheet(0, 15).Value = Nothing
            sheet(0, 16).Value = Nothing
            screen.Close()
            Pump(20)
        Finally
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
        End Try
    End Sub

    ''' <summary>Clicks a sheet's cell with the left button, as a user does.</summary>
    Private Shared Sub ClickCell(ByVal sheet As Control, ByVal x As Integer, ByVal y As Integer)
        Dim onMouseDown = GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        onMouseDown.Invoke(sheet, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
        Pump(2)
    End Sub

    ''' <summary>Clicks the middle of a sheet's cell where the sheet draws it (beside its row headings, under its column headings).</summary>
    Private Shared Sub ClickCellAt(ByVal sheet As Object, ByVal column As Integer, ByVal row As Integer)
        Dim bounds = CType(sheet.GetType().GetMethod("CellBounds", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sheet, {column, row}), Drawing.Rectangle)
        ClickCell(CType(sheet, Control), bounds.X + bounds.Width \ 2, bounds.Y + bounds.Height \ 2)
    End Sub

    ''' <summary>
    ''' Menu 71 (frmHtsExcelExport): its list of the sample client's two schedules shows a tick column and no schedule IDs or form
    ''' versions; after "clear all", a click on the second row's tick cell and two on the first's (ticked, then not) leave the
    ''' second schedule the only one the export takes.
    ''' </summary>
    <Fact>
    Public Sub ExcelExport_ExportsTheRowsTickedByClicks()
        Using screen As New frmHtsExcelExport()
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Dim sheet As Object = Member(screen, "shtList")
            Assert.Equal(2, CInt(sheet.MaxRows))
            Assert.True(CBool(sheet.Columns(2).Hidden) AndAlso CBool(sheet.Columns(3).Hidden))
            Member(screen, "btnAllClear").PerformClick()
            Pump(5)
            Dim tickX As Integer = CInt(sheet.Columns(0).Width) + CInt(sheet.Columns(1).Width) \ 2
            Dim rowY = Function(row As Integer) 20 + row * CInt(sheet.Rows(0).Height) + CInt(sheet.Rows(0).Height) \ 2
            ClickCell(CType(sheet, Control), tickX, rowY(0))
            ClickCell(CType(sheet, Control), tickX, rowY(0))
            ClickCell(CType(sheet, Control), tickX, rowY(1))
            Dim selected As Dictionary(Of Integer, String) = CType(screen.GetType().GetMethod("GetSheetSelectedBeppyoKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(screen, Nothing), Dictionary(Of Integer, String))
            Assert.Equal({CInt(sheet(2, 1).Value)}, selected.Keys)
            Assert.Equal({CStr(sheet(3, 1).Value)}, selected.Values)
            ' Closed as a user closes it, so that the screen gives the client's lock back.
            screen.Close()
            Pump(5)
        End Using
    End Sub

    ''' <summary>
    ''' Menu 11 (frmHtsZaiInyo): the account-code cells of the tax-payment-reserve sheet show the sample client's saved code
    ''' (set by the page as the text of a decimal) as 920, refuse letters (the cell keeps its code or stays empty) and take a code.
    ''' </summary>
    <Fact>
    Public Sub FinancialAccountingCite_CodeCellsTakeNumbersOnly()
        Dim screen As New frmHtsZaiInyo()
        Dim watcher As Timer = AnswerDialogs(screen)
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.DataHolder = New HtsShinkokushoInputDataHolder With {.InyoMotoKbn = False}
            screen.Show()
            Pump(5)
            Dim sheet As Object = Member(screen, "shtZaiNozeiJutoKin")
            ' The sample client's saved code, set by the page as the text of a decimal.
            Assert.Equal(920D, CDec(sheet(0, 0).Value))
            Assert.Equal("920", CStr(sheet(0, 0).Text))
            sheet(0, 0).Text = "abc"
            Assert.Equal(920D, CDec(sheet(0, 0).Value))
            sheet(1, 0).Text = "a1"
            Assert.Null(sheet(1, 0).Value)
            sheet(1, 0).Text = "921"
            Assert.Equal(921D, CDec(sheet(1, 0).Value))
        Finally
            If Not screen.IsDisposed Then screen.Close()
            Pump(20)
            watcher.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' Amounts show in their forms' format: schedule 15's sample accounts with thousands separators and no decimals (a typed
    ''' amount of 0 blank), and schedule 5(1)'s, 16(1)'s and 16(2)'s (the first asset's cost, beside its heading: the form's
    ''' line 7) and menu 22's typed amounts likewise; 5(1)'s rows' sort flag hidden.
    ''' </summary>
    <Fact>
    Public Sub Amounts_ShowInTheirFormsFormat()
        OnReturnInputPage("frmHtsB15", Sub(page)
                                           Dim sheet As Object = Member(page, "shtKosaihiMeisai")
                                           Assert.Equal({"交際費", "1,200,000", "", "1,200,000", "600,000"}, Enumerable.Range(1, 5).Select(Function(c) CStr(sheet(c, 1).Text)))
                                           Assert.Equal({"会議費", "300,000", "100,000", "200,000", "200,000"}, Enumerable.Range(1, 5).Select(Function(c) CStr(sheet(c, 2).Text)))
                                       End Sub)
        OnReturnInputPage("frmHtsB05x01", Sub(page)
                                              Dim sheet As Object = Member(page, "shtRiekiTsumitateKeisanMeisaisho")
                                              Assert.True(CBool(sheet.Columns(7).Hidden))
                                              sheet(3, 0).Text = "1234567"
                                              Assert.Equal("1,234,567", CStr(sheet(3, 0).Text))
                                              sheet(3, 0).Text = ""
                                          End Sub)
        For Each cost In {Tuple.Create("frmHtsB16x01", 12), Tuple.Create("frmHtsB16x02", 11)}
            OnReturnInputPage(cost.Item1, Sub(page)
                                              Dim sheet As Object = Member(page, "shtGenkaShokyaku")
                                              Assert.Equal({"7", "取得価額又は製作価額"}, {CStr(sheet.RowHeaders(cost.Item2, 0).Caption), CStr(sheet.RowHeaders(cost.Item2, 1).Caption)})
                                              sheet(0, cost.Item2).Text = "1234567"
                                              Assert.Equal("1,234,567", CStr(sheet(0, cost.Item2).Text))
                                              sheet(0, cost.Item2).Text = ""
                                          End Sub)
        Next
        Dim menu22 As New frmHtsTekiyogakumeisaiInput()
        Dim watcher As Timer = AnswerDialogs(menu22, True)
        Try
            menu22.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            menu22.Show()
            Pump(20)
            Dim sheet As Object = Member(menu22, "dgdTekiyogakumeisai")
            Dim amount As Object = sheet(New GrapeCity.Win.ElTabelle.MPosition(0, 2, 0))
            amount.Text = "500000"
            Assert.Equal("500,000", CStr(amount.Text))
            amount.Text = ""
            menu22.Close()
            Pump(20)
        Finally
            watcher.Stop()
            If Not menu22.IsDisposed Then menu22.Dispose()
        End Try
    End Sub

    ''' <summary>Presses a key on a sheet, as the keyboard does when the sheet has the focus (Enter and Tab, with Shift or not, come as dialog keys).</summary>
    Private Shared Sub PressKey(ByVal sheet As Control, ByVal key As Keys)
        If (key And Keys.KeyCode) = Keys.Enter OrElse (key And Keys.KeyCode) = Keys.Tab Then
            GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sheet, {key})
        Else
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sheet, {New KeyEventArgs(key)})
        End If
        Pump(2)
    End Sub

    ''' <summary>
    ''' The cells whose editor the pages' key handling reads: Escape on the guide cell of schedules 2, 4, 5(1), 6(4), 6(15), 6(23), 14(6), 15, 16(4), disaster losses and the disaster-loss deduction (the guide
    ''' open on it) closes the guide, and Left and Right on the zip-code cell of menu 51's prefecture payment slip (its common page given
    ''' a return kind and "no due date") show no error.
    ''' </summary>
    <Fact>
    Public Sub GuideAndZipCells_TakeTheirKeys()
        For Each guideCell In {Tuple.Create("frmHtsB04", "shtKasan", "KasanItemGuide", 0, 1), Tuple.Create("frmHtsB05x01", "shtRiekiTsumitateKeisanMeisaisho", "guiKubun", 0, 1), Tuple.Create("frmHtsB15", "shtKosaihiMeisai", "guiKamoku", 0, 1),
                               Tuple.Create("frmHtsB02", "shtKabushikimMeisai", "guiTsudukigara", 5, 2),
                               Tuple.Create("frmHtsB14x06", "shtSonEkiChosei", "guiShurui", 0, 2),
                               Tuple.Create("frmHtsB16x04", "shtGenkaShokyaku", "guiShurui", 0, 4),
                               Tuple.Create("frmHtsB06x04", "shtMeisai", "guiShotokuShurui", 8, 2),
                               Tuple.Create("frmHtsB06x15", "shtMeisai", "guiShurui", 8, 2),
                               Tuple.Create("frmHtsB06x23", "shtMeisai", "guiShurui", 8, 4),
                               Tuple.Create("frmHtsSaigaiSonshitsu", "shtSaigaiSonshitsuMeisai", "guiShurui", 1, 1),
                               Tuple.Create("frmHtsSaigaiSonkin", "shtSaigaiSonkinMeisai", "guiShurui", 8, 0)}
            OnReturnInputPage(guideCell.Item1, Sub(page)
                                                   Dim sheet As Object = Member(page, guideCell.Item2)
                                                   ' A click on the guide cell opens the guide on it.
                                                   ClickCellAt(sheet, guideCell.Item4, guideCell.Item5)
                                                   ' The disaster-loss deduction page opens it when editing starts (F2).
                                                   If guideCell.Item1 = "frmHtsSaigaiSonkin" Then PressKey(CType(sheet, Control), Keys.F2)
                                                   Pump(5)
                                                   Assert.Equal(guideCell.Item5, CInt(sheet.ActivePosition.Row))
                                                   Assert.Same(sheet, Member(page, guideCell.Item3).TargetWorkSheet)
                                                   PressKey(CType(sheet, Control), Keys.Escape)
                                               End Sub)
        Next
        Dim screen As New frmHtsNofushoOutput()
        Dim messages As New List(Of String)
        Dim watcher As Timer = AnswerDialogs(screen, True, messages)
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Member(screen.CurrentPage, "optNofuShinkokuKbn2").Checked = True
            Member(screen.CurrentPage, "chkNokigenNyuryokushinai").Checked = True
            Dim tree As Object = screen.Controls.Find("treBase", True).Single()
            tree.ActiveNode = tree.GetNodeByKey("frmHtsNofushoDofukenKakuteiInput")
            Pump(20)
            Dim sheet As Object = Member(screen.CurrentPage, "shtNofusho")
            sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, 25)
            PressKey(CType(sheet, Control), Keys.Left)
            PressKey(CType(sheet, Control), Keys.Right)
            Pump(20)
            Assert.Empty(messages)
            screen.Close()
            Pump(20)
        Finally
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Schedule 4's added rows (shtKasan, below line 9), worked as a user works them: the second row's code cell clicked opens the
    ''' item guide; 1 typed and Enter give the row the guide's first item and put the cursor in its amount (column 4), where 5000
    ''' typed and Enter reach the row and line 11 (小計); code 2 and Tab on the next row give it the second item. The worked-out
    ''' total (column 3) takes no figure. The page shown again holds the two items in its first rows, once each.
    ''' </summary>
    <Fact>
    Public Sub Schedule4AddedItems_TakeTheirNamesByCodeAndTheirAmountsAfter()
        KeepingTables({New Jalnorex.Pap05.Hts.DataAccess2025.HtsB04Dac(), New Jalnorex.Pap05.Hts.DataAccess2025.HtsB04KasanMeisaiDac()}, Sub()
            OnReturnInputPage("frmHtsB04", Sub(page)
                                               Dim sheet As Object = Member(page, "shtKasan")
                                               Dim before As Decimal = CDec(Member(page, "txtKasanShokei1").Value)
                                               ClickCellAt(sheet, 0, 1)
                                               TypeIntoActiveCell(sheet, "1", Keys.Enter)
                                               Assert.Equal("貸倒引当金繰入限度超過額", CStr(sheet(1, 1).Text))
                                               Assert.Equal(New GrapeCity.Win.ElTabelle.Position(4, 1), sheet.ActivePosition)
                                               Assert.Null(Member(Member(page, "KasanItemGuide"), "m_Window"))
                                               TypeIntoActiveCell(sheet, "5000", Keys.Enter)
                                               Pump(5)
                                               Assert.Equal(5000D, CDec(sheet(4, 1).Value))
                                               Assert.Equal(before + 5000D, CDec(Member(page, "txtKasanShokei1").Value))
                                               TypeIntoCell(sheet, 0, 2, "2", Keys.Tab)
                                               Assert.Equal("賞与引当金繰入額", CStr(sheet(1, 2).Text))
                                               Assert.Equal(New GrapeCity.Win.ElTabelle.Position(4, 2), sheet.ActivePosition)
                                               Assert.False(CBool(sheet.GetType().GetMethod("CanEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sheet, {3, 1})))
                                               Dim screen As frmHtsShinkokushoInput = CType(CType(page, Control).FindForm(), frmHtsShinkokushoInput)
                                               Dim tree As Object = screen.Controls.Find("treBase", True).Single()
                                               tree.ActiveNode = tree.GetNodeByKey("frmHtsB01")
                                               Pump(20)
                                               tree.ActiveNode = tree.GetNodeByKey("frmHtsB04")
                                               Pump(20)
                                               sheet = Member(screen.CurrentPage, "shtKasan")
                                               Assert.Equal({"貸倒引当金繰入限度超過額", "賞与引当金繰入額", ""}, Enumerable.Range(0, 3).Select(Function(row) CStr(If(sheet(1, row).Text, ""))).ToArray())
                                           End Sub)
        End Sub)
    End Sub

    ''' <summary>
    ''' Schedule 6(4): a kind of income typed in the first detail's name cell and added with Insert on its code cell's guide is
    ''' offered by the guide of the second detail, and saved with the return.
    ''' </summary>
    <Fact>
    Public Sub Schedule6x4_GuideItemAddedWithInsertIsOfferedAndSaved()
        Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.CmmKomokuGuideDac()
        KeepingTables({dac}, Sub()
            Dim screen = OnReturnInputPage("frmHtsB06x04", Sub(page)
                                                               Dim sheet As Object = Member(page, "shtMeisai")
                                                               TypeIntoCell(sheet, 9, 2, "Royalty", Keys.Tab)
                                                               ClickCellAt(sheet, 8, 2)
                                                               PressKey(CType(sheet, Control), Keys.Insert)
                                                               ClickCellAt(sheet, 16, 2)
                                                               Dim list As ListView = Member(Member(page, "guiShotokuShurui"), "m_List")
                                                               Assert.Contains("Royalty", list.Items.Cast(Of ListViewItem)().Select(Function(item) item.SubItems(1).Text))
                                                               PressKey(CType(sheet, Control), Keys.Escape)
                                                           End Sub)
            Dim saved As DataTable = dac.SelectInfo(screen.UserContext.JimushoID, screen.UserContext.Komonsaki.NaibuID).Tables(0)
            Assert.Contains(saved.Rows.Cast(Of DataRow)(), Function(row) CInt(row("KomokuGuideNumber")) = 16 AndAlso CStr(row("GuideItem")) = "Royalty")
        End Sub)
    End Sub

    ''' <summary>
    ''' Schedule 16(1): Tab on the first asset's 種類 code cell, its guide open (and empty), closes the guide and puts the cursor
    ''' in the name cell; a click on another cell while the second asset's guide shows closes it and leaves the cursor there.
    ''' </summary>
    <Fact>
    Public Sub Schedule16x1_KindGuideClosesByTabToTheNameAndByAClickWhereClicked()
        OnReturnInputPage("frmHtsB16x01", Sub(page)
                                              Dim sheet As Object = Member(page, "shtGenkaShokyaku")
                                              Dim guide As Object = Member(page, "guiShurui")
                                              ClickCellAt(sheet, 0, 4)
                                              Assert.NotNull(Member(guide, "m_Window"))
                                              PressKey(CType(sheet, Control), Keys.Tab)
                                              Assert.Equal(New GrapeCity.Win.ElTabelle.Position(1, 4), sheet.ActivePosition)
                                              Assert.Null(Member(guide, "m_Window"))
                                              ClickCellAt(sheet, 7, 4)
                                              Assert.NotNull(Member(guide, "m_Window"))
                                              ClickCellAt(sheet, 8, 4)
                                              Assert.Equal(New GrapeCity.Win.ElTabelle.Position(8, 4), sheet.ActivePosition)
                                              Assert.Null(Member(guide, "m_Window"))
                                          End Sub)
    End Sub

    ''' <summary>Menu 51's prefecture payment slip pages, final and estimated: the common page's return kind option and the
    ''' tree's node key of each.</summary>
    Private Shared ReadOnly PrefectureSlipPages As Tuple(Of String, String)() = {Tuple.Create("optNofuShinkokuKbn2", "frmHtsNofushoDofukenKakuteiInput"), Tuple.Create("optNofuShinkokuKbn1", "frmHtsYoteiNofushoDofukenKakuteiInput")}

    ''' <summary>Opens menu 51 (frmHtsNofushoOutput) with its common page given the return kind of option (optNofuShinkokuKbn1 予定,
    ''' 2 確定) and "no due date", runs work on the slip page of the tree's node key, then closes the screen. The sample
    ''' client's basic info, local basic info and estimated prefecture slips are put back afterwards.</summary>
    Private Shared Sub OnPaymentSlipPage(ByVal kind As String, ByVal key As String, ByVal work As Action(Of Object))
        KeepingTables({New Jalnorex.Pap05.Hts.DataAccess2025.HtsBasicInfoDac(), New Jalnorex.Pap05.Hts.DataAccess2025.HtsChihoBasicInfoDac(), New Jalnorex.Pap05.Hts.DataAccess2025.HtsYoteiDofukenDac()}, Sub()
            Dim screen As New frmHtsNofushoOutput()
            Dim watcher As Timer = AnswerDialogs(screen, True)
            Try
                screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
                screen.Show()
                Pump(20)
                Member(screen.CurrentPage, kind).Checked = True
                Member(screen.CurrentPage, "chkNokigenNyuryokushinai").Checked = True
                Dim tree As Object = screen.Controls.Find("treBase", True).Single()
                tree.ActiveNode = tree.GetNodeByKey(key)
                Pump(20)
                Assert.Equal(key, screen.CurrentPage.GetType().Name)
                work(screen.CurrentPage)
            Finally
                If Not screen.IsDisposed Then screen.Close() : Pump(20)
                watcher.Stop()
                If Not screen.IsDisposed Then screen.Dispose()
            End Try
        End Sub)
    End Sub

    ''' <summary>
    ''' Menu 51's prefecture payment slips, final and estimated: the slip sheet scrolled to the right, then the sheet of totals
    ''' beside it scrolled down (as by its bar), keeps its column and takes the totals' row.
    ''' </summary>
    <Fact>
    Public Sub PrefectureSlips_KeepTheirColumnWhenTheTotalsScrollDown()
        For Each slip In PrefectureSlipPages
            OnPaymentSlipPage(slip.Item1, slip.Item2, Sub(page)
                                                          Dim sheet As Object = Member(page, "shtNofusho")
                                                          sheet.TopLeft = New GrapeCity.Win.ElTabelle.Position(3, 0)
                                                          Member(page, "shtNofushoGokei").TopLeft = New GrapeCity.Win.ElTabelle.Position(0, 5)
                                                          Pump(2)
                                                          Assert.Equal(New GrapeCity.Win.ElTabelle.Position(3, 5), sheet.TopLeft)
                                                      End Sub)
        Next
    End Sub

    ''' <summary>
    ''' Menu 51's prefecture payment slips, final and estimated: printed with F9 (the print dialog closed), then an arrears
    ''' amount (延滞金) typed and its cell left by a click on another (on which the page works the slips out again): the sheet
    ''' of totals beside shows the amount.
    ''' </summary>
    <Fact>
    Public Sub PrefectureSlips_TotalsFollowAnAmountTypedAfterPrinting()
        For Each slip In PrefectureSlipPages
            OnPaymentSlipPage(slip.Item1, slip.Item2, Sub(page)
                                                          Dim sheet As Object = Member(page, "shtNofusho")
                                                          Member(page, "UclBaseFunction").PerformKey(9, False)
                                                          Pump(20)
                                                          TypeIntoCell(sheet, 3, 8, "12345", Keys.Enter)
                                                          ClickCellAt(sheet, 3, 11)
                                                          Assert.Equal("12,345", CStr(Member(page, "shtNofushoGokei")(0, 8).Text))
                                                      End Sub)
        Next
    End Sub
End Class
