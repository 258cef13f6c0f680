Imports System.Configuration
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Hts.UI2025

''' <summary>
''' The return input (menu 21): a page's typed amount is recalculated and saved through the page's own path when the screen closes.
''' </summary>
<Collection("Database")>
Public Class ReturnInputTests

    ''' <summary>Every 200 ms, each window opened over the screen is shown to seen, then answered: the check-result window with
    ''' "no, do not re-check", the other questions closed.</summary>
    Private Shared Function AnswerDialogs(ByVal screen As Form, ByVal seen As Action(Of Form)) As Timer
        Dim watcher As New Timer With {.Interval = 200}
        AddHandler watcher.Tick, Sub()
                                      For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot screen AndAlso f.Modal).ToList()
                                          seen(other)
                                          Dim no As Control() = other.Controls.Find("btnTotalChkCancel", True)
                                          If no.Length > 0 Then CType(no(0), IButtonControl).PerformClick() Else other.Close()
                                      Next
                                  End Sub
        watcher.Start()
        Return watcher
    End Function

    ''' <summary>
    ''' Schedule 4 (frmHtsB04) picked in the tree, 123,456 typed as its dividend addition (txtKeiyakuHaito2): the page recalculates
    ''' it into the schedule's income total; closing the return input (the check-result window answered "no, do not re-check",
    ''' the other questions closed) is not refused, and the saved schedule 4, read back through HtsB04Dac, holds the amount and the
    ''' total.
    ''' </summary>
    <Fact>
    Public Sub Schedule4Amount_IsRecalculatedAndSavedWhenTheReturnInputCloses()
        Dim screen As New frmHtsShinkokushoInput()
        Dim watcher As Timer = AnswerDialogs(screen, Sub(other)
                                                        End Sub)
        Dim before As Decimal, after As Decimal
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Dim tree As Object = screen.Controls.Find("treBase", True).Single()
            tree.ActiveNode = tree.GetNodeByKey("frmHtsB04")
            Pump(20)
            Dim page As Object = screen.CurrentPage
            Assert.Equal("frmHtsB04", page.GetType().Name)
            Dim row As Object = Member(page, "ShinkokushoInputData").HtsB04Data.M_HtsB04(0)
            before = If(IsDBNull(row("ShotokuKingakuSogaku")), 0D, CDec(row("ShotokuKingakuSogaku")))
            Dim box As Object = Member(page, "txtKeiyakuHaito2")
            box.Focus()
            Pump(2)
            box.Value = 123456D
            box.Modified = True
            Member(page, "txtShiharaiHaito2").Focus()
            Pump(5)
            ' The recalculation refills the page's data, so its row is taken again.
            row = Member(page, "ShinkokushoInputData").HtsB04Data.M_HtsB04(0)
            Assert.Equal(123456D, CDec(row("EkikinsannyuKeiyakuHaitoSogaku")))
            after = CDec(row("ShotokuKingakuSogaku"))
            Assert.Equal(before + 123456D, after)
            screen.Close()
            Pump(20)
        Finally
            ' Left open by a failure on the way: closed as a user closes it (its questions answered), giving the client's lock back.
            If Not screen.IsDisposed Then screen.Close() : Pump(20)
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
        End Try

        Assert.True(screen.IsDisposed)
        Dim saved As DataSet = New Jalnorex.Pap05.Hts.DataAccess2025.HtsB04Dac().SelectInfo(screen.UserContext.JimushoID, screen.UserContext.Komonsaki.NaibuID)
        Dim savedRow As DataRow = saved.Tables(0).Rows(0)
        Assert.Equal(123456D, CDec(savedRow("EkikinsannyuKeiyakuHaitoSogaku")))
        Assert.Equal(after, CDec(savedRow("ShotokuKingakuSogaku")))
    End Sub

    ''' <summary>
    ''' Every node of the return input's tree that names a page, picked in the tree's order, shows that page, and no page
    ''' reports an error while it is shown or left (the error window carries the exception's text and stack).
    ''' </summary>
    <Fact>
    Public Sub EveryPageOfTheTree_OpensAndIsLeftWithoutAnError()
        Dim screen As New frmHtsShinkokushoInput()
        Dim current As String = ""
        Dim errors As New List(Of String)
        Dim watcher As Timer = AnswerDialogs(screen, Sub(other)
                                                        Dim message As String = MessageText(other)
                                                        If message.Contains("InnerException") Then errors.Add(current & ": " & message)
                                                    End Sub)
        Dim shown As New List(Of String)
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Dim tree As Object = screen.Controls.Find("treBase", True).Single()
            Dim nodes As New List(Of Object)
            Dim walk As Action(Of Object) = Sub(level)
                                                For Each node As Object In level
                                                    nodes.Add(node)
                                                    walk(node.Nodes)
                                                Next
                                            End Sub
            walk(tree.Nodes)
            Dim pages As List(Of Object) = nodes.Where(Function(n) CStr(n.Key).StartsWith("frmHts")).ToList()
            For Each node As Object In pages
                current = CStr(node.Key)
                tree.ActiveNode = node
                Pump(10)
                shown.Add(screen.CurrentPage.GetType().Name)
            Next
            Assert.Equal(pages.Select(Function(n) CStr(n.Key)), shown)
            Assert.True(shown.Count > 60)
            ' Closed as a user closes it, so that the screen gives the client's lock back for the tests after this one.
            screen.Close()
            Pump(20)
        Finally
            If Not screen.IsDisposed Then screen.Close() : Pump(20)
            screen.Dispose()
            watcher.Stop()
        End Try
        Assert.Empty(errors)
    End Sub

    ''' <summary>
    ''' Schedule 6(3) appendix 1 (frmHtsB06x03fx01): line 1's limit (1,000,000) and line 2's staff (10) overwritten, two offices
    ''' typed into its sheet as a user types (each cell's text, then Tab, which passes over the line number and the worked-out
    ''' limits): each office's limits are its share of line 1 at its rates, line 28 sums them (7,000 + 4,500, 42,000 + 18,750),
    ''' and closing the return input saves the offices and the totals. The sample client's tables are put back afterwards.
    ''' </summary>
    <Fact>
    Public Sub Schedule6x3Appendix1_SumsTwoOfficesIntoLine28AndSavesThem()
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim dacs As Jalnorex.Pap05.Hts.DataAccess2025.IHtsDac() = {New Jalnorex.Pap05.Hts.DataAccess2025.HtsB06x03fx01Dac(), New Jalnorex.Pap05.Hts.DataAccess2025.HtsB06x03fx01MeisaiDac()}
        SheetLayoutTests.KeepingTables(dacs, Sub()
            Dim screen As New frmHtsShinkokushoInput()
            Dim watcher As Timer = AnswerDialogs(screen, Sub(other)
                                                            End Sub)
            Try
                screen.UserContext = context
                screen.Show()
                Pump(20)
                Dim tree As Object = screen.Controls.Find("treBase", True).Single()
                tree.ActiveNode = tree.GetNodeByKey("frmHtsB06x03fx01")
                Pump(20)
                Dim page As Object = screen.CurrentPage
                For Each line In {Tuple.Create("txtHojinzeiKojoGendogaku", 1000000D), Tuple.Create("txtTotalKimatsuJugyoshaSu", 10D)}
                    Member(page, line.Item1).IsOverWrite = True
                    Member(page, line.Item1).Value = line.Item2
                Next
                Dim sheet As Object = Member(page, "shtKojoGendogakuMeisaisho")
                CType(sheet, Control).Focus()
                For Each office In {Tuple.Create(0, {"Head office", "Tokyo", "7", "1", "6"}), Tuple.Create(1, {"Osaka office", "Osaka", "3", "1.5", "6.25"})}
                    sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, office.Item1)
                    For Each typed In office.Item2
                        SheetLayoutTests.TypeIntoActiveCell(sheet, typed, Keys.Tab)
                    Next
                Next
                Assert.Equal({"1.50", "6.250", "7,000", "4,500", "42,000", "18,750"}, {sheet(4, 1).Text, sheet(5, 1).Text, sheet(6, 0).Text, sheet(6, 1).Text, sheet(7, 0).Text, sheet(7, 1).Text})
                Assert.Equal({11500D, 60750D}, {CDec(Member(page, "txtTotalDofukenZei").Value), CDec(Member(page, "txtTotalShichosonZei").Value)})
                screen.Close()
                Pump(20)
                Assert.True(screen.IsDisposed)
                Dim saved As DataRow = dacs(0).SelectInfo(context.JimushoID, context.Komonsaki.NaibuID).Tables(0).Rows(0)
                Assert.Equal({11500D, 60750D}, {CDec(saved("TotalDofukenZei")), CDec(saved("TotalShichosonZei"))})
                Dim offices As DataRow() = dacs(1).SelectInfo(context.JimushoID, context.Komonsaki.NaibuID).Tables(0).Select("", "MeisaiID")
                Assert.Equal({"Head office", "Osaka office"}, offices.Select(Function(r) CStr(r("JigyoshoName"))))
            Finally
                If Not screen.IsDisposed Then screen.Close() : Pump(20)
                watcher.Stop()
                If Not screen.IsDisposed Then screen.Dispose()
            End Try
        End Sub)
    End Sub

    ''' <summary>
    ''' Form 6 (frmHtsC06): a filing office name of 31 Shift_JIS bytes ("A" and fifteen full-width characters) typed into its box:
    ''' closing the return input saves it cut to the 30 bytes the form holds, as whole characters ("A" and fourteen), with no
    ''' half character at its end. The sample client's form 6 is put back afterwards.
    ''' </summary>
    <Fact>
    Public Sub Form6FilingOfficeName_IsCutToWholeCharactersWhenSaved()
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsC06Dac()
        SheetLayoutTests.KeepingTables({dac}, Sub()
            SheetLayoutTests.OnReturnInputPage("frmHtsC06", Sub(page)
                                                                Member(page, "txtHeadZeiJimusho").Text = "A" & New String("東"c, 15)
                                                            End Sub)
            Dim names = dac.SelectInfo(context.JimushoID, context.Komonsaki.NaibuID).Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) If(IsDBNull(r("TeishutsuKenzeiName")), "", CStr(r("TeishutsuKenzeiName"))))
            Assert.Contains("A" & New String("東"c, 14), names)
        End Sub)
    End Sub

    ''' <summary>
    ''' Schedule 1 (frmHtsB01): line 3 (法人税額の特別控除額), a worked-out figure, entered, F5 (上書切替) and 12345 typed into it as a
    ''' user types, then left: the page's data holds 12345. F5 again gives the line its worked-out figure back before the return
    ''' input closes, so the sample client's return is saved as it was.
    ''' </summary>
    <Fact>
    Public Sub Schedule1Line3_TakesAFigureTypedRightAfterF5()
        SheetLayoutTests.OnReturnInputPage("frmHtsB01", Sub(page)
            Dim box As TextBox = Member(page, "txtHojinZeiSpecialKojo")
            Dim functionKeys As Object = Member(page, "UclBaseFunction")
            box.Focus()
            Pump(2)
            functionKeys.PerformKey(5, False)
            box.SelectedText = "12345"
            Member(page, "txtKazeiTochiRiekiGaku").Focus()
            Pump(5)
            Assert.Equal(12345D, CDec(Member(page, "ShinkokushoInputData").HtsB01Data.M_HtsB01(0)("HojinZeiSpecialKojo")))
            box.Focus()
            Pump(2)
            functionKeys.PerformKey(5, False)
        End Sub)
    End Sub

    ''' <summary>
    ''' Schedule 1's page previewed with F9 (プレビュー): the first window that opens (not an error) is the preview of the job
    ''' it wrote, schedule 1's form (CORHT100).
    ''' </summary>
    <Fact>
    Public Sub Schedule1Page_F9PreviewsItsForm()
        Dim seen As New List(Of String)
        SheetLayoutTests.OnReturnInputPage("frmHtsB01", Sub(page) Member(page, "UclBaseFunction").PerformKey(9, False), seen)
        Dim preview As String = seen.First()
        Assert.Matches("^印刷プレビュー - .*_HtsB01Edit\.pdf$", preview)
        Using pdf As UglyToad.PdfPig.PdfDocument = UglyToad.PdfPig.PdfDocument.Open(preview.Substring("印刷プレビュー - ".Length))
            Assert.Equal("CORHT100", pdf.GetPage(1).GetWords().First().Text)
        End Using
    End Sub

    ''' <summary>
    ''' Schedule 4 (frmHtsB04): two additions typed into its sheet of details (each item's name and retained amount): closing the
    ''' return input shows no error and saves them numbered 0 and 1, as the page's other paths number details, and every saved
    ''' detail's number follows on from 0. The sample client's tables are put back afterwards.
    ''' </summary>
    <Fact>
    Public Sub Schedule4Additions_AreSavedNumberedFrom0()
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsB04KasanMeisaiDac()
        SheetLayoutTests.KeepingTables({dac, New Jalnorex.Pap05.Hts.DataAccess2025.HtsB04Dac(), New Jalnorex.Pap05.Hts.DataAccess2025.HtsB01Dac()}, Sub()
            Dim seen As New List(Of String)
            SheetLayoutTests.OnReturnInputPage("frmHtsB04", Sub(page)
                                                                Dim sheet As Object = Member(page, "shtKasan")
                                                                sheet(1, 0).Value = "Fines"
                                                                sheet(4, 0).Value = 1000D
                                                                sheet(1, 1).Value = "Donations"
                                                                sheet(4, 1).Value = 2000D
                                                            End Sub, seen)
            Assert.DoesNotContain(seen, Function(message) message.Contains("InnerException"))
            Dim saved As DataRow() = dac.SelectInfo(context.JimushoID, context.Komonsaki.NaibuID).Tables(0).Select("", "KasanMeisaiID")
            Dim typed As DataRow() = saved.Where(Function(r) {"Fines", "Donations"}.Contains(CStr(r("KasanMeisaiKbn")))).ToArray()
            Assert.Equal({0, 1}, typed.Select(Function(r) CInt(r("KasanMeisaiID"))))
            Assert.Equal(Enumerable.Range(0, saved.Length), saved.Select(Function(r) CInt(r("KasanMeisaiID"))))
        End Sub)
    End Sub

    ''' <summary>
    ''' Schedule 4 (frmHtsB04): an addition typed on the first line, the cursor put on the second and Shift+F8 (行複写) pressed:
    ''' closing the return input saves the item on both lines.
    ''' </summary>
    <Fact>
    Public Sub Schedule4RowCopy_KeepsTheLineAndSavesItsCopy()
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsB04KasanMeisaiDac()
        SheetLayoutTests.KeepingTables({dac, New Jalnorex.Pap05.Hts.DataAccess2025.HtsB04Dac(), New Jalnorex.Pap05.Hts.DataAccess2025.HtsB01Dac()}, Sub()
            Dim seen As New List(Of String)
            SheetLayoutTests.OnReturnInputPage("frmHtsB04", Sub(page)
                                                                Dim sheet As Object = Member(page, "shtKasan")
                                                                sheet(1, 0).Value = "Fines"
                                                                sheet(4, 0).Value = 1000D
                                                                CType(sheet, Control).Focus()
                                                                sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 1)
                                                                Pump(2)
                                                                GetType(Form).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(CType(page, Control).FindForm(), {New Message(), Keys.F8 Or Keys.Shift})
                                                                Pump(5)
                                                            End Sub, seen)
            Assert.DoesNotContain(seen, Function(message) message.Contains("InnerException"))
            Assert.Equal(2, dac.SelectInfo(context.JimushoID, context.Komonsaki.NaibuID).Tables(0).Select("KasanMeisaiKbn = 'Fines'").Length)
        End Sub)
    End Sub

    ''' <summary>Sets the client's GaikeiKazeiAutoKbn in its basic info and returns the one it had.</summary>
    Private Shared Function SetGaikeiKazeiAutoKbn(ByVal context As Jalnorex.Pap05.Framework.Data.UserContextData, ByVal kind As Object) As Object
        Using connection As New System.Data.SqlClient.SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString),
              command As New System.Data.SqlClient.SqlCommand("SELECT GaikeiKazeiAutoKbn FROM M_HtsBasicInfo2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID; UPDATE M_HtsBasicInfo2025 SET GaikeiKazeiAutoKbn = @Kind WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID", connection)
            connection.Open()
            command.Parameters.AddWithValue("@JimushoID", context.JimushoID)
            command.Parameters.AddWithValue("@NaibuID", context.Komonsaki.NaibuID)
            command.Parameters.AddWithValue("@Kind", kind)
            Return command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Form 6's 5-4 (frmHtsC06x05x04, shown with the basic info's external-standard taxation set on, GaikeiKazeiAutoKbn '3'): a
    ''' lender typed on line 1 of the first business kind (所得等課税事業), then the second kind (電気供給業), which has no lines,
    ''' chosen: line 1 shows empty, and closing the return input saves no lender under the second kind. The sample client's
    ''' tables and basic info are put back afterwards.
    ''' </summary>
    <Fact>
    Public Sub Form6x5x4_ShowsAKindWithoutLinesEmptyAndSavesNothingUnderIt()
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsC06x05x04ShiharaiMeisaiDac()
        Dim original As Object = SetGaikeiKazeiAutoKbn(context, "3")
        Try
            SheetLayoutTests.KeepingTables({dac, New Jalnorex.Pap05.Hts.DataAccess2025.HtsC06x05x04Dac(), New Jalnorex.Pap05.Hts.DataAccess2025.HtsC06x05x04UketoriMeisaiDac()}, Sub()
                SheetLayoutTests.OnReturnInputPage("frmHtsC06x05x04", Sub(page)
                                                                          Member(page, "txtKariName01").Text = "First bank"
                                                                          Member(page, "cboJigyoYoshikiKbn").SelectedIndex = 1
                                                                          Pump(5)
                                                                          Assert.Equal("", CStr(Member(page, "txtKariName01").Text))
                                                                      End Sub)
                Dim names = dac.SelectInfo(context.JimushoID, context.Komonsaki.NaibuID).Tables(0).Select("JigyoYoshikiKbn = '1'").Select(Function(r) If(IsDBNull(r("KariireName")), "", CStr(r("KariireName"))))
                Assert.DoesNotContain("First bank", names)
            End Sub)
        Finally
            SetGaikeiKazeiAutoKbn(context, original)
        End Try
    End Sub

    ''' <summary>
    ''' Form 6's 5-3-2 (frmHtsC06x05x03x02), shown as 5-4 above: a dispatching party typed on line 1 of the first business kind,
    ''' then the second kind, which has no lines, chosen: line 1 shows empty, and closing the return input saves no party under
    ''' the second kind.
    ''' </summary>
    <Fact>
    Public Sub Form6x5x3x2_ShowsAKindWithoutLinesEmptyAndSavesNothingUnderIt()
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsC06x05x03x02HihakenMeisaiDac()
        Dim original As Object = SetGaikeiKazeiAutoKbn(context, "3")
        Try
            SheetLayoutTests.KeepingTables({dac, New Jalnorex.Pap05.Hts.DataAccess2025.HtsC06x05x03x02Dac(), New Jalnorex.Pap05.Hts.DataAccess2025.HtsC06x05x03x02HakenMeisaiDac()}, Sub()
                SheetLayoutTests.OnReturnInputPage("frmHtsC06x05x03x02", Sub(page)
                                                                             Member(page, "txtHakenmotoName1").Text = "First agency"
                                                                             Member(page, "BusinessTypeCombo").SelectedIndex = 1
                                                                             Pump(5)
                                                                             Assert.Equal("", CStr(Member(page, "txtHakenmotoName1").Text))
                                                                         End Sub)
                Dim names = dac.SelectInfo(context.JimushoID, context.Komonsaki.NaibuID).Tables(0).Select("JigyoYoshikiKbn = '1'").Select(Function(r) If(IsDBNull(r("HakenmotoName")), "", CStr(r("HakenmotoName"))))
                Assert.DoesNotContain("First agency", names)
            End Sub)
        Finally
            SetGaikeiKazeiAutoKbn(context, original)
        End Try
    End Sub

    ''' <summary>
    ''' Schedule 4's simple form (frmHtsB04Kani, in the tree of a client whose ShotokuCalcStyleKbn is "1"): two added items typed
    ''' with the mark of their outside amount (column 5), the first "A" and three full-width characters (7 Shift_JIS bytes):
    ''' closing the return input shows no error and saves both items in their order, the first mark cut to the 6 bytes the
    ''' mark holds as whole characters ("A" and two), with no half character at its end. The sample client's tables are put
    ''' back afterwards.
    ''' </summary>
    <Fact>
    Public Sub Schedule4SimpleFormMark_IsCutToWholeCharactersAndBothItemsAreSaved()
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim relation As New Jalnorex.Pap05.Hts.DataAccess2025.HtsBeppyoRelationDac()
        Dim dac As New Jalnorex.Pap05.Hts.DataAccess2025.HtsB04KasanMeisaiDac()
        SheetLayoutTests.KeepingTables({relation, dac, New Jalnorex.Pap05.Hts.DataAccess2025.HtsB04Dac()}, Sub()
            Dim stored As DataSet = relation.SelectInfo(context.JimushoID, context.Komonsaki.NaibuID)
            stored.Tables(0).Rows(0)("ShotokuCalcStyleKbn") = "1"
            relation.DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
            relation.InsertInfo(stored, UserID:="user01")
            Dim seen As New List(Of String)
            SheetLayoutTests.OnReturnInputPage("frmHtsB04Kani", Sub(page)
                Dim sheet As Object = Member(page, "shtKasan")
                sheet(1, 0).Text = "交際費等の損金不算入額"
                sheet(3, 0).Value = 1000D
                sheet(5, 0).Text = "A" & New String("東"c, 3)
                sheet(1, 1).Text = "役員給与の損金不算入額"
                sheet(3, 1).Value = 2000D
                sheet(5, 1).Text = "B"
            End Sub, seen)
            Assert.DoesNotContain(seen, Function(message) message.Contains("InnerException"))
            Dim saved = dac.SelectInfo(context.JimushoID, context.Komonsaki.NaibuID).Tables(0).Rows.Cast(Of DataRow)().ToList()
            Assert.Equal({"交際費等の損金不算入額", "役員給与の損金不算入額"}, saved.Select(Function(r) CStr(r("KasanMeisaiKbn"))).ToArray())
            Assert.Equal({"A" & New String("東"c, 2), "B"}, saved.Select(Function(r) CStr(r("KasanMeisaiShagaiKbn"))).ToArray())
        End Sub)
    End Sub

    ''' <summary>
    ''' Schedule 2's shareholder citation (frmHtsKabunushiInyo, its SF9), with five shareholders of the client whose ranks in
    ''' the client's list run 4, 5, 1, 2, 3: cited first as the top three, overwriting (their rows take the list's positions,
    ''' 2 to 4, as IDs), then all of them, adding: each F10 closes the dialog without an error, and schedule 2 holds every
    ''' shareholder once, under five different IDs.
    ''' </summary>
    <Fact>
    Public Sub Schedule2ShareholderCitation_TopThreeThenAllAddsEachShareholderOnce()
        Dim messages As New List(Of String)
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim holder As New HtsShinkokushoInputDataHolder With {.ShinkokushoInputData = New Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData()}
        Dim shareholders = holder.ShinkokushoInputData.CmmKomonsakiKabunushiDozokuData.M_CmmKomonsakiKabunushiDozoku
        Dim ranks As Integer() = {4, 5, 1, 2, 3}
        For i As Integer = 0 To ranks.Length - 1
            Dim row = shareholders.NewM_CmmKomonsakiKabunushiDozokuRow()
            row("JimushoID") = context.JimushoID
            row("NaibuID") = context.Komonsaki.NaibuID
            row("KabunushiCode") = "00" & (i + 1).ToString()
            row("KabunushiOrder") = ranks(i)
            row("KabunushiName") = "株主" & (i + 1).ToString()
            row("Kabusu") = 100D * (5 - i)
            shareholders.Rows.Add(row)
        Next
        Dim cite = Sub(choices As String())
                       Dim dialog As New frmHtsKabunushiInyo()
                       Dim watcher As Timer = AnswerDialogs(dialog, Sub(other) messages.Add(MessageText(other)))
                       Try
                           dialog.UserContext = context
                           dialog.DataHolder = holder
                           dialog.Show()
                           Pump(20)
                           For Each choice In choices
                               CType(Member(dialog, choice), RadioButton).Checked = True
                           Next
                           Member(dialog, "uclBaseFunction").PerformKey(10, False)
                           Pump(20)
                           Assert.True(dialog.IsDisposed)
                       Finally
                           watcher.Stop()
                           If Not dialog.IsDisposed Then dialog.Dispose()
                       End Try
                   End Sub
        cite({"optUwagakiInyo", "optJoi3imade"})
        cite({"optTsuikaInyo", "optAll"})

        Assert.Empty(messages)
        Dim cited = holder.ShinkokushoInputData.HtsB02MeisaiData.M_HtsB02Meisai.Rows.Cast(Of DataRow)()
        Assert.Equal({"001", "002", "003", "004", "005"}, cited.Select(Function(r) CStr(r("KabunushiCode"))).OrderBy(Function(c) c))
        Assert.Equal(5, cited.Select(Function(r) CInt(r("MeisaiID"))).Distinct().Count())
    End Sub

End Class
