Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI2025

''' <summary>
''' Entry screens as a user drives them, for the sample client of the settings: menu 03's offices, menu 24's header,
''' schedule 4's item guide, menu 42's submission date, menu 23's list of tax payable.
''' </summary>
<Collection("Database")>
Public Class EntryScreenTests

    ''' <summary>Every 200 ms each modal window over the screen is noted in messages (its text) and answered: the return
    ''' input's check window with "no, do not re-check", a row's deletion with OK, the others closed.</summary>
    Private Shared Function AnswerDialogs(ByVal screen As Form, ByVal messages As List(Of String)) As Timer
        Dim watcher As New Timer With {.Interval = 200}
        AddHandler watcher.Tick, Sub()
                                      For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot screen AndAlso f.Modal).ToList()
                                          Dim message As String = MessageText(other)
                                          messages.Add(message)
                                          Dim no As Control() = other.Controls.Find("btnTotalChkCancel", True)
                                          If no.Length > 0 Then
                                              CType(no(0), IButtonControl).PerformClick()
                                          ElseIf message = "行を削除します。" Then
                                              other.DialogResult = DialogResult.OK
                                          Else
                                              other.Close()
                                          End If
                                      Next
                                  End Sub
        watcher.Start()
        Return watcher
    End Function

    Private Shared Function Query(ByVal sql As String, ByVal context As Jalnorex.Pap05.Framework.Data.UserContextData, ByVal ParamArray more As Object()) As DataTable
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString),
              command As New SqlCommand(sql, connection)
            command.Parameters.AddWithValue("@JimushoID", context.JimushoID)
            command.Parameters.AddWithValue("@NaibuID", context.Komonsaki.NaibuID)
            For i As Integer = 0 To more.Length - 1 Step 2
                command.Parameters.AddWithValue(CStr(more(i)), more(i + 1))
            Next
            connection.Open()
            Dim table As New DataTable()
            Using reader = command.ExecuteReader()
                table.Load(reader)
            End Using
            Return table
        End Using
    End Function

    ''' <summary>Menu 03's office sheet moved to the row (the screen shows the row entered in its editors).</summary>
    Private Shared Sub PickOfficeRow(ByVal screen As frmHtsJigyoshoInfoEntry, ByVal row As Integer)
        Member(screen, "shtJigyoshoInfo").ActivePosition = New MPosition(row, 0, 0)
        Pump(5)
    End Sub

    ''' <summary>
    ''' Menu 03 (frmHtsJigyoshoInfoEntry) opens without a message (its designer's list settings raise no change events
    ''' before the screen has loaded); its free row shows no prefecture (the office before it is in 東京都) and its sheet
    ''' hides the office's key (cells 6 to 8); a second office typed into the free row, its prefecture picked and its
    ''' municipality picked from the list the prefecture fills (千代田区), is taken by the confirm button (the editors move
    ''' on to the next, empty record), and closing saves it, once, with that municipality's code.
    ''' The office is then deleted again through the screen (F8) and the screen closed, as the sample client had it.
    ''' </summary>
    <Fact>
    Public Sub OfficeScreen_OpensTakesASecondOfficeAndSavesItOnClose()
        Dim messages As New List(Of String)
        ' Answered from before the screen is made: its designer's settings run in the constructor.
        Dim watcher As Timer = AnswerDialogs(Nothing, messages)
        Dim screen As frmHtsJigyoshoInfoEntry = Nothing
        Dim opened As New List(Of String)
        Dim freePrefecture As String = Nothing, keyWidth As Integer = -1
        ' The return as it was: each close recalculates it for the changed offices and saves it (form 6's split bases and
        ' figures, which the tests after this one read), so it is put back through the program's own save once the office is gone.
        Dim returnGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsTyukankakuteiikoBusinessLogicGW()
        Dim returnData = returnGW.GetData(HtsStart.CreateUserContext(ConfigurationManager.AppSettings))
        Try
            screen = New frmHtsJigyoshoInfoEntry()
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            opened.AddRange(messages)
            PickOfficeRow(screen, 1)
            Dim prefecture As Control = CType(Member(screen, "cboTodoufuken"), Control)
            freePrefecture = prefecture.Text
            keyWidth = Enumerable.Range(6, 3).Sum(Function(c) CInt(Member(screen, "shtJigyoshoInfo").GetColumnWidth(c)))
            CType(Member(screen, "txtJigyoshoName"), Control).Text = "第二営業所"
            prefecture.Text = "東京都"
            Dim municipality As JalnorexComboEditor = CType(Member(screen, "cboShichoson"), JalnorexComboEditor)
            municipality.SelectedIndex = municipality.FindStringExact("千代田区", -1, GrapeCity.Win.Input.TargetMember.ValueMember)
            CType(Member(screen, "txtAddress"), Control).Text = "見本町三丁目3番3号"
            Member(screen, "txtTsukisu").Value = 12D
            Member(screen, "txtJugyoshasu").Value = 3D
            CType(Member(screen, "btnAffirmation"), IButtonControl).PerformClick()
            Pump(5)
            screen.Close()
            Pump(20)
        Finally
            ' A screen the test left open (it failed on the way) is closed as a user closes it, its questions still answered, so
            ' that it gives the client's lock back (disposed unclosed, it kept the lock and the next screens were refused).
            If screen IsNot Nothing AndAlso Not screen.IsDisposed Then screen.Close() : Pump(20)
            watcher.Stop()
            If screen IsNot Nothing AndAlso Not screen.IsDisposed Then screen.Dispose()
        End Try

        Assert.Empty(opened)
        Assert.Equal("", freePrefecture)
        Assert.Equal(0, keyWidth)
        Assert.True(screen.IsDisposed)
        Assert.DoesNotContain(messages, Function(m) m.Contains("エラー") OrElse m.Contains("Exception"))
        Dim saved As DataTable = Query("SELECT Shichoson, ShichosonCode, Shurui FROM M_HtsJigyoshoInfo2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND JigyoshoName = @Name",
                                       screen.UserContext, "@Name", "第二営業所")
        Assert.Single(saved.Rows)
        Assert.Equal("千代田区", CStr(saved.Rows(0)("Shichoson")))
        Assert.Equal("131016", CStr(saved.Rows(0)("ShichosonCode")))
        Assert.Equal("1", CStr(saved.Rows(0)("Shurui")))

        ' The sample client's one office again: the added rows deleted through the screen.
        Dim again As New frmHtsJigyoshoInfoEntry()
        messages.Clear()
        watcher = AnswerDialogs(again, messages)
        Try
            again.UserContext = screen.UserContext
            again.Show()
            Pump(20)
            For i As Integer = 1 To saved.Rows.Count
                PickOfficeRow(again, 1)
                CType(Member(again, "uclBaseFunction"), JalnorexFunctionControl).PerformKey(8, False)
                Pump(5)
            Next
            again.Close()
            Pump(20)
        Finally
            If Not again.IsDisposed Then again.Close() : Pump(20)
            watcher.Stop()
            If Not again.IsDisposed Then again.Dispose()
            returnGW.SetData(again.UserContext, returnData)
        End Try
        Assert.Equal(1, Query("SELECT JigyoshoNumber FROM M_HtsJigyoshoInfo2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID", screen.UserContext).Rows.Count)
    End Sub

    ''' <summary>
    ''' Menu 03 takes a second office in 大阪府 大阪市 (6 of the 12 months, 8 staff: 4 for each tax), and its close recalculates
    ''' the return: form 6's rows of 東京都 and 大阪府 get their split bases from the offices' staff (10 and 4; Tokyo's corporate
    ''' levy under its special wards) and their rates from the rate masters, and the business tax's income is split between
    ''' them by those bases; Osaka city's form 20 gets the standard per capita (50,000, the smallest class), and menu 33
    ''' prints that form. The office is deleted again and the return put back.
    ''' </summary>
    <Fact>
    Public Sub OfficeScreen_SecondPrefectureSplitsForm6ByStaffAtTheMastersRates()
        Dim messages As New List(Of String)
        Dim watcher As Timer = AnswerDialogs(Nothing, messages)
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim returnGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsTyukankakuteiikoBusinessLogicGW()
        Dim returnData = returnGW.GetData(context)
        Dim form6 As DataTable, form20 As DataTable, printed As String()
        Try
            Dim screen As New frmHtsJigyoshoInfoEntry() With {.UserContext = context}
            screen.Show()
            Pump(20)
            PickOfficeRow(screen, 1)
            CType(Member(screen, "txtJigyoshoName"), Control).Text = "大阪支店"
            Dim prefecture As JalnorexComboEditor = CType(Member(screen, "cboTodoufuken"), JalnorexComboEditor)
            prefecture.SelectedIndex = prefecture.FindStringExact("大阪府", -1, GrapeCity.Win.Input.TargetMember.ValueMember)
            Dim municipality As JalnorexComboEditor = CType(Member(screen, "cboShichoson"), JalnorexComboEditor)
            municipality.SelectedIndex = municipality.FindStringExact("大阪市", -1, GrapeCity.Win.Input.TargetMember.ValueMember)
            CType(Member(screen, "txtAddress"), Control).Text = "見本町一丁目1番"
            Member(screen, "txtTsukisu").Value = 6D
            ' Typed as a user types it: leaving the box works out the staff of each tax.
            Dim staff As Object = Member(screen, "txtJugyoshasu")
            staff.Focus()
            Pump(2)
            staff.Value = 8D
            staff.Modified = True
            CType(Member(screen, "txtAddress"), Control).Focus()
            Pump(5)
            CType(Member(screen, "btnAffirmation"), IButtonControl).PerformClick()
            Pump(5)
            screen.Close()
            Pump(20)
            form6 = Query("SELECT * FROM M_HtsC06x2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID ORDER BY TodofukenCode", context)
            form20 = Query("SELECT ShikuchosonCode, KintoGaku FROM M_HtsC20Meisai2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID", context)
            ' Menu 33 prints every form it lists, form 20 of the Osaka office's city among them.
            printed = OutputScreenTests.PrintThroughScreen(New frmHtsShinkokushoChihoOutput(), Nothing).Select(Function(page) page(1)).Distinct().ToArray()
            Dim again As New frmHtsJigyoshoInfoEntry() With {.UserContext = context}
            again.Show()
            Pump(20)
            PickOfficeRow(again, 1)
            CType(Member(again, "uclBaseFunction"), JalnorexFunctionControl).PerformKey(8, False)
            Pump(5)
            again.Close()
            Pump(20)
        Finally
            watcher.Stop()
            returnGW.SetData(context, returnData)
        End Try

        Assert.DoesNotContain(messages, Function(m) m.Contains("エラー") OrElse m.Contains("Exception"))
        Assert.Equal({"13", "27"}, form6.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("TodofukenCode"))))
        Dim tokyo As DataRow = form6.Rows(0), osaka As DataRow = form6.Rows(1)
        Assert.Equal({10D, 0D, 10D, 4D, 4D, 0D}, {tokyo("BunkatsuKijunJigyoZei"), tokyo("BunkatsuKijunHojinzeiwari"), tokyo("BunkatsuKijunTokubetsuku"),
                                               osaka("BunkatsuKijunJigyoZei"), osaka("BunkatsuKijunHojinzeiwari"), osaka("BunkatsuKijunTokubetsuku")}.Select(Function(v) CDec(v)))
        Assert.Equal(7D, CDec(tokyo("TokyoSpecialKazeiRitsu")))
        Assert.Equal(1D, CDec(osaka("HojinZeiwariRitsu")))
        For Each prefectureRow As DataRow In form6.Rows
            Assert.Equal({3.5D, 5.3D, 7D}, {"Shotokuwari400UnderZeiRitsu", "Shotokuwari800UnderZeiRitsu", "Shotokuwari800OverZeiRitsu"}.Select(Function(c) CDec(prefectureRow(c))))
        Next
        Assert.Equal({"271004", "50000"}, {CStr(form20.Rows(0)(0)), CDec(form20.Rows(0)(1)).ToString("0")})
        Assert.Contains("HtsC20Edit", printed)
    End Sub

    ''' <summary>
    ''' Menu 24 (frmHtsWordProcessorInput): schedule 9(1)'s page shows its stored output choice in the header (しない for
    ''' "0", the page's input shut), takes する, keeps it when the page is left and picked again, and closing saves "1".
    ''' The master rows the screen reads (the output row of each page's form, the page's first page) are added where the
    ''' database lacks them, and taken away again; the stored choice is put back.
    ''' </summary>
    <Fact>
    Public Sub WordProcessorHeader_KeepsItsChoiceAndIsSavedOnClose()
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim forms As String() = {"HtsWB06x05x02Edit", "HtsWB06x22Edit", "HtsWB08x02Edit", "HtsWB09x01Edit", "HtsWB09x02Edit", "HtsWB10x06Edit", "HtsWB12x13Edit", "HtsWB13x01Edit",
                                 "HtsWB13x02Edit", "HtsWB13x03Edit", "HtsWB13x04Edit", "HtsWB13x05Edit", "HtsWB16x09Edit", "HtsWB17x04Edit", "HtsWC07x03Edit", "HtsWC20x05Edit"}
        Dim added As New List(Of String)
        For Each name As String In forms
            If Query("SELECT OutputKbn FROM M_HtsWordProcessorOutputInfo2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ReportClassName = @Name", context, "@Name", name).Rows.Count = 0 Then
                Query("INSERT INTO M_HtsWordProcessorOutputInfo2025 (JimushoID, NaibuID, ReportClassName, OutputKbn) VALUES (@JimushoID, @NaibuID, @Name, '0')", context, "@Name", name)
                added.Add(name)
            End If
        Next
        Dim pageAdded As Boolean = Query("SELECT PageNumber FROM M_HtsWB09x01x2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID", context).Rows.Count = 0
        If pageAdded Then Query("INSERT INTO M_HtsWB09x01x2025 (JimushoID, NaibuID, PageNumber) VALUES (@JimushoID, @NaibuID, 1)", context)
        Dim original As Object = Query("SELECT OutputKbn FROM M_HtsWordProcessorOutputInfo2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ReportClassName = 'HtsWB09x01Edit'", context).Rows(0)("OutputKbn")
        Query("UPDATE M_HtsWordProcessorOutputInfo2025 SET OutputKbn = '0' WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ReportClassName = 'HtsWB09x01Edit'", context)

        Dim messages As New List(Of String)
        Dim screen As New frmHtsWordProcessorInput()
        Dim watcher As Timer = AnswerDialogs(screen, messages)
        Dim shownFirst As String = Nothing, panelFirst As Boolean, shownAgain As String = Nothing
        Try
            screen.UserContext = context
            screen.Show()
            Pump(20)
            Dim tree As Object = screen.Controls.Find("treBase", True).Single()
            tree.ActiveNode = tree.GetNodeByKey("frmHtsWB09x01")
            Pump(10)
            Dim page As Object = screen.CurrentPage
            Dim header As JalnorexComboEditor = CType(Member(page, "cboChohyoOutput"), JalnorexComboEditor)
            shownFirst = header.Text
            panelFirst = CType(Member(page, "pnlMain"), Control).Enabled
            header.SelectedIndex = header.FindStringExact("1")
            Pump(2)
            Dim other As Object = Nothing
            For Each level As Object In tree.Nodes
                For Each node As Object In level.Nodes
                    If other Is Nothing AndAlso CStr(node.Key) <> "frmHtsWB09x01" Then other = node
                Next
            Next
            tree.ActiveNode = other
            Pump(10)
            tree.ActiveNode = tree.GetNodeByKey("frmHtsWB09x01")
            Pump(10)
            shownAgain = CType(Member(screen.CurrentPage, "cboChohyoOutput"), JalnorexComboEditor).Text
            screen.Close()
            Pump(20)
        Finally
            If Not screen.IsDisposed Then screen.Close() : Pump(20)
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
            Dim saved As DataTable = Query("SELECT OutputKbn FROM M_HtsWordProcessorOutputInfo2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ReportClassName = 'HtsWB09x01Edit'", context)
            If saved.Rows.Count > 0 Then shownAgain &= "/" & CStr(saved.Rows(0)("OutputKbn"))
            For Each name As String In added
                Query("DELETE FROM M_HtsWordProcessorOutputInfo2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ReportClassName = @Name", context, "@Name", name)
            Next
            Query("UPDATE M_HtsWordProcessorOutputInfo2025 SET OutputKbn = @Kind WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ReportClassName = 'HtsWB09x01Edit'", context, "@Kind", original)
            If pageAdded Then Query("DELETE FROM M_HtsWB09x01x2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID", context)
        End Try

        Assert.Empty(messages)
        Assert.Equal("しない", shownFirst)
        Assert.False(panelFirst)
        Assert.Equal("する/1", shownAgain)
    End Sub

    ''' <summary>
    ''' Menu 24's list of forms (frmHtsWordProcessorReportList), for a client whose output rows lack one form of the tree
    ''' (HtsWB06x22Edit): schedule 6(5の2)'s form ticked in the list is saved as "1" when the screen closes, with no error
    ''' window. The output rows are put back.
    ''' </summary>
    <Fact>
    Public Sub WordProcessorReportList_SavesItsTicksWhenAFormHasNoOutputRow()
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Const Where As String = " WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ReportClassName = @Name"
        Dim missing As DataTable = Query("SELECT OutputKbn FROM M_HtsWordProcessorOutputInfo2025" & Where, context, "@Name", "HtsWB06x22Edit")
        Query("DELETE FROM M_HtsWordProcessorOutputInfo2025" & Where, context, "@Name", "HtsWB06x22Edit")
        Dim original As Object = Query("SELECT OutputKbn FROM M_HtsWordProcessorOutputInfo2025" & Where, context, "@Name", "HtsWB06x05x02Edit").Rows(0)("OutputKbn")
        Query("UPDATE M_HtsWordProcessorOutputInfo2025 SET OutputKbn = '0'" & Where, context, "@Name", "HtsWB06x05x02Edit")

        Dim messages As New List(Of String)
        Dim screen As New frmHtsWordProcessorInput()
        Dim watcher As Timer = AnswerDialogs(screen, messages)
        Dim saved As Object
        Try
            screen.UserContext = context
            screen.Show()
            Pump(20)
            Dim tree As Object = screen.Controls.Find("treBase", True).Single()
            tree.ActiveNode = tree.GetNodeByKey("frmHtsWordProcessorReportList")
            Pump(10)
            Dim sheet As Object = Member(screen.CurrentPage, "shtList")
            For row As Integer = 0 To CInt(sheet.MaxRows) - 1
                If CStr(sheet(2, row).Value) = "HtsWB06x05x02Edit" Then sheet(0, row).Value = True
            Next
            screen.Close()
            Pump(20)
        Finally
            If Not screen.IsDisposed Then screen.Close() : Pump(20)
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
            saved = Query("SELECT OutputKbn FROM M_HtsWordProcessorOutputInfo2025" & Where, context, "@Name", "HtsWB06x05x02Edit").Rows(0)("OutputKbn")
            Query("UPDATE M_HtsWordProcessorOutputInfo2025 SET OutputKbn = @Kind" & Where, context, "@Name", "HtsWB06x05x02Edit", "@Kind", original)
            For Each row As DataRow In missing.Rows
                Query("INSERT INTO M_HtsWordProcessorOutputInfo2025 (JimushoID, NaibuID, ReportClassName, OutputKbn) VALUES (@JimushoID, @NaibuID, @Name, @Kind)", context, "@Name", "HtsWB06x22Edit", "@Kind", row("OutputKbn"))
            Next
        End Try

        Assert.Empty(messages)
        Assert.Equal("1", CStr(saved))
    End Sub

    ''' <summary>
    ''' Schedule 4 (frmHtsB04) in the return input: the item guide, which opens as the addition sheet (shtKasan) is entered
    ''' on its item column, closes on Escape in its list without an error window from the page's close handler.
    ''' </summary>
    <Fact>
    Public Sub Schedule4ItemGuide_ClosesOnEscapeWithoutAnError()
        Dim messages As New List(Of String)
        Dim screen As New frmHtsShinkokushoInput()
        Dim watcher As Timer = AnswerDialogs(screen, messages)
        Dim guideShown As Boolean, guideLeft As Boolean
        Dim onPage As New List(Of String)
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Dim tree As Object = screen.Controls.Find("treBase", True).Single()
            tree.ActiveNode = tree.GetNodeByKey("frmHtsB04")
            Pump(20)
            messages.Clear()
            Dim page As Object = screen.CurrentPage
            Dim sheet As Object = Member(page, "shtKasan")
            Member(page, "txtKeiyakuHaito2").Focus()
            Pump(2)
            sheet.Focus()
            Pump(5)
            Dim guide As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not f.Modal AndAlso TypeOf f.Controls.Cast(Of Control)().FirstOrDefault() Is ListView)
            guideShown = guide IsNot Nothing
            If guideShown Then
                Dim keyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                keyDown.Invoke(guide, New Object() {New KeyEventArgs(Keys.Escape)})
                Pump(5)
                guideLeft = guide.IsDisposed
            End If
            onPage.AddRange(messages)
            screen.Close()
            Pump(20)
        Finally
            If Not screen.IsDisposed Then screen.Close() : Pump(20)
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
        End Try

        Assert.True(guideShown)
        Assert.True(guideLeft)
        Assert.Empty(onPage)
    End Sub

    ''' <summary>
    ''' The return input enlarged to 1270x1000: on schedules 1, 5(1) and 7(1), picked in the tree, the page's confirm button
    ''' (btnAffirmation) lies over none of the page's other controls (it floated over their panels' right-hand column).
    ''' </summary>
    <Fact>
    Public Sub ReturnInputEnlarged_ConfirmButtonCoversNoPageControl()
        Dim messages As New List(Of String)
        Dim screen As New frmHtsShinkokushoInput()
        Dim watcher As Timer = AnswerDialogs(screen, messages)
        Dim covered As New List(Of String)
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            screen.Size = New Drawing.Size(1270, 1000)
            Pump(20)
            Dim tree As Object = screen.Controls.Find("treBase", True).Single()
            For Each key As String In {"frmHtsB01", "frmHtsB05x01", "frmHtsB07x01"}
                tree.ActiveNode = tree.GetNodeByKey(key)
                Pump(10)
                Dim page As Control = screen.CurrentPage
                Dim button As Control = CType(Member(page, "btnAffirmation"), Control)
                covered.AddRange(page.Controls.Cast(Of Control)().Where(Function(c) c IsNot button AndAlso c.Visible AndAlso c.Bounds.IntersectsWith(button.Bounds)).Select(Function(c) key & "." & c.Name))
            Next
            screen.Close()
            Pump(20)
        Finally
            If Not screen.IsDisposed Then screen.Close() : Pump(20)
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
        End Try

        Assert.Empty(covered)
    End Sub

    ''' <summary>
    ''' Menu 42 (frmHtsShinkokushoYoteiOutput): F9 with a submission date that does not exist (令和8/4/31) shows the
    ''' date message (Hts_Err_Date's text) and prints nothing; the screen's general F9 error does not come.
    ''' </summary>
    <Fact>
    Public Sub EstimatedReturnOutput_ImpossibleSubmissionDateShowsTheDateMessage()
        Dim messages As New List(Of String)
        Dim screen As New frmHtsShinkokushoYoteiOutput()
        Dim watcher As Timer = AnswerDialogs(screen, messages)
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            messages.Clear()
            Member(screen, "txtTeishutsuYear").Value = 8D
            Member(screen, "txtTeishutsuMonth").Value = 4D
            Member(screen, "txtTeishutsuDay").Value = 31D
            CType(screen.Controls.Find("uclFunction", True).Single(), JalnorexFunctionControl).PerformKey(9, False)
            Pump(20)
        Finally
            screen.Close()
            Pump(10)
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
        End Try

        Assert.Equal({"提出年月日が正しくありません。"}, messages)
    End Sub

    ''' <summary>
    ''' Menu 41 (frmHtsShinkokushoYoteiInput): the prefectural estimated return's page (frmHtsYoteiDofuken), for the sample
    ''' client's row without last year's month count (ZenTsukisu), empties that number box with DBNull.Value as the page does:
    ''' the page shows without an error window and the box is empty.
    ''' </summary>
    <Fact>
    Public Sub EstimatedReturnPage_EmptiesANumberBoxWithDBNull()
        Dim messages As New List(Of String)
        Dim screen As New frmHtsShinkokushoYoteiInput()
        Dim watcher As Timer = AnswerDialogs(screen, messages)
        Dim shown As String = Nothing, value As Object = 0D
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Dim tree As Object = screen.Controls.Find("treBase", True).Single()
            tree.ActiveNode = tree.GetNodeByKey("frmHtsYoteiDofuken")
            Pump(10)
            Dim box As Object = Member(screen.CurrentPage, "txtZenJigyoZeiMonth")
            shown = box.Text
            value = box.Value
            screen.Close()
            Pump(20)
        Finally
            If Not screen.IsDisposed Then screen.Close() : Pump(20)
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
        End Try

        Assert.DoesNotContain(messages, Function(m) m.Contains("エラー") OrElse m.Contains("Exception"))
        Assert.Equal("", shown)
        Assert.Null(value)
    End Sub

    ''' <summary>
    ''' Menu 41: a close taken back (Yes to the closing question on the rates form 6-3 lacks for the sample client) leaves the
    ''' screen open and the client's lock held, as a later close (No) gives it back.
    ''' </summary>
    <Fact>
    Public Sub EstimatedReturn_CloseTakenBackKeepsTheLock()
        Dim messages As New List(Of String)
        Dim screen As New frmHtsShinkokushoYoteiInput()
        Dim answer As DialogResult = DialogResult.Yes
        Dim watcher As New Timer With {.Interval = 200}
        AddHandler watcher.Tick, Sub()
                                      For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot screen AndAlso f.Modal).ToList()
                                          messages.Add(MessageText(other))
                                          other.DialogResult = answer
                                      Next
                                  End Sub
        Dim stillOpen As Boolean, heldOpen As Boolean, heldClosed As Boolean = True
        watcher.Start()
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Dim lock As Jalnorex.Pap05.Framework.Data.ExclusionResultData.ExclusionParameters = CType(Member(screen, "exParam"), Jalnorex.Pap05.Framework.Data.ExclusionResultData.ExclusionParameters)
            screen.Close()
            Pump(20)
            stillOpen = Not screen.IsDisposed AndAlso screen.Visible
            heldOpen = Not New ExclusionController().ExclusionCheck(screen.UserContext, lock, Jalnorex.Pap05.Framework.Data.ExclusionResultData.ExclusionLevel.None, False).CheckResult
            answer = DialogResult.No
            screen.Close()
            Pump(20)
            heldClosed = Not New ExclusionController().ExclusionCheck(screen.UserContext, lock, Jalnorex.Pap05.Framework.Data.ExclusionResultData.ExclusionLevel.None, False).CheckResult
        Finally
            If Not screen.IsDisposed Then answer = DialogResult.No : screen.Close() : Pump(20)
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
        End Try

        Assert.Contains(messages, Function(m) m.Contains("税率が入力されていない行があります"))
        Assert.True(stillOpen)
        Assert.True(heldOpen)
        Assert.False(heldClosed)
    End Sub

    ''' <summary>
    ''' Menu 23 (frmHtsNoufuListInput): the page area scrolled to its right shows the scroll bar of the list's panel
    ''' (pnlNofuZeigakuItiran2, opened scrolled down to the consumption tax); that bar moved to its top brings the
    ''' corporation-tax row into view, and the expected payment typed there (txtHojinzei4) is saved on close.
    ''' </summary>
    <Fact>
    Public Sub TaxPayableList_CorporationTaxRowReachedByThePanelsBarIsSaved()
        Dim messages As New List(Of String)
        Dim screen As New frmHtsNoufuListInput()
        Dim watcher As Timer = AnswerDialogs(screen, messages)
        Dim barShown As Boolean, rowShown As Boolean
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Dim area As ScrollableControl = CType(Member(screen, "pnlBaseApp"), ScrollableControl)
            Dim page As Control = screen.CurrentPage
            Dim panel As ScrollableControl = CType(Member(page, "pnlNofuZeigakuItiran2"), ScrollableControl)
            area.AutoScrollPosition = New Drawing.Point(area.DisplayRectangle.Width, 0)
            Pump(2)
            barShown = panel.VerticalScroll.Visible AndAlso page.Left + panel.Right <= area.ClientSize.Width
            panel.VerticalScroll.Value = panel.VerticalScroll.Minimum
            Pump(2)
            Dim box As Control = CType(Member(page, "txtHojinzei4"), Control)
            rowShown = box.Top >= 0 AndAlso box.Bottom <= panel.ClientSize.Height
            box.Focus()
            Member(page, "txtHojinzei4").Value = 50000D
            screen.Close()
            Pump(20)
        Finally
            If Not screen.IsDisposed Then screen.Close() : Pump(20)
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
        End Try

        Assert.True(barShown)
        Assert.True(rowShown)
        Assert.Empty(messages)
        Assert.Equal(50000D, CDec(Query("SELECT MikomiNofu FROM M_HtsNoufuListMeisai2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND MeisaiID = '01'", screen.UserContext).Rows(0)(0)))
    End Sub

    ''' <summary>DateUtil.ToChristianEra: an era date that exists is its Western date; one that does not (day 31 of a
    ''' 30-day month, 29 February of a common year, month 13, an era number no era has) is a FormatException, as the
    ''' output screens catch it.</summary>
    <Theory>
    <InlineData(5, 8, 4, 30, "2026-04-30")>
    <InlineData(4, 31, 4, 30, "2019-04-30")>
    <InlineData(5, 8, 4, 31, Nothing)>
    <InlineData(5, 7, 2, 29, Nothing)>
    <InlineData(5, 8, 13, 1, Nothing)>
    <InlineData(9, 1, 1, 1, Nothing)>
    Public Sub ToChristianEra_ImpossibleDateIsAFormatException(ByVal era As Integer, ByVal year As Integer, ByVal month As Integer, ByVal day As Integer, ByVal expected As String)
        If expected Is Nothing Then
            Assert.Throws(Of FormatException)(Function() New DateUtil().ToChristianEra(era, year, month, day))
        Else
            Assert.Equal(Date.Parse(expected), New DateUtil().ToChristianEra(era, year, month, day))
        End If
    End Sub

End Class
