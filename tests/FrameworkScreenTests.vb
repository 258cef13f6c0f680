Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.UI2025

''' <summary>
''' Framework.UI under the program's screens: the choices of a message (UIUtil.ShowMessage2) in menu 01 and menu 72, the base
''' header and key bar on a designer-laid dialog, the pages of the return input (menu 21) and the back key of menu 72.
''' </summary>
<Collection("Database")>
Public Class FrameworkScreenTests

    ''' <summary>Every 100 ms, hands each window open over screen (newest last) to answer, which closes what it leaves alone.</summary>
    Private Shared Function Watch(ByVal screen As Form, ByVal answer As Action(Of Form)) As Timer
        Dim watcher As New Timer With {.Interval = 100}
        AddHandler watcher.Tick, Sub()
                                      For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot screen AndAlso f.Visible).ToList()
                                          If Not other.IsDisposed Then answer(other)
                                      Next
                                  End Sub
        watcher.Start()
        Return watcher
    End Function

    ''' <summary>The text of a message window (the choices' window or a message box).</summary>
    Private Shared Function MessageText(ByVal window As Form) As String
        Dim box As Reflection.FieldInfo = window.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If box IsNot Nothing Then Return CStr(box.GetValue(window))
        Return String.Join("", window.Controls.OfType(Of TextBox)().Select(Function(t) t.Text))
    End Function

    ''' <summary>The buttons of the message window that offers choices (UIUtil.ShowMessage2), by their labels; empty for other windows.</summary>
    Private Shared Function Choices(ByVal window As Form) As List(Of Button)
        If window.GetType().Name <> "BigMessageForm" Then Return New List(Of Button)
        ' The window lays its buttons right to left: the message's first choice is the last button.
        Return window.Controls.OfType(Of FlowLayoutPanel)().SelectMany(Function(p) p.Controls.OfType(Of Button)()).Reverse().ToList()
    End Function

    Private Shared Sub Choose(ByVal window As Form, ByVal label As String)
        Choices(window).Single(Function(b) b.Text = label).PerformClick()
    End Sub

    ''' <summary>Sets the client's filing kind (and interim period) of basic info, as saved.</summary>
    Private Shared Sub SetFilingKind(ByVal context As UserContextData, ByVal kind As String, ByVal from As Object, ByVal [to] As Object)
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString),
              command As New SqlCommand("UPDATE M_HtsBasicInfo2025 SET ShinkokuKbn = @Kind, ChukanCalcDateFrom = @From, ChukanCalcDateTo = @To WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID", connection)
            command.Parameters.AddWithValue("@Kind", kind)
            command.Parameters.AddWithValue("@From", from)
            command.Parameters.AddWithValue("@To", [to])
            command.Parameters.AddWithValue("@JimushoID", context.JimushoID)
            command.Parameters.AddWithValue("@NaibuID", context.Komonsaki.NaibuID)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Menu 01 opened from the menu: final changed to amended, answered with the question's first choice, closes basic info
    ''' and the menu opens menu 61's screen (frmHtsShuseiShinkoku); for a client whose saved return is interim, interim
    ''' changed to final and answered the same way, menu 62's screen (frmHtsTyukankakuteiiko).
    ''' </summary>
    <Fact>
    Public Sub BasicInfo_FilingKindChangedAndAnsweredToGoOn_OpensMenu61Or62sScreen()
        Dim menu As New frmHtsMenu()
        Dim pick As String = Nothing, goOn As String = Nothing
        Dim questions As New List(Of String), opened As New List(Of String)
        Dim picked As New System.Diagnostics.Stopwatch()
        Dim watcher As Timer = Watch(menu, Sub(other)
                                               If TypeOf other Is frmHtsBasicInfo AndAlso pick IsNot Nothing Then
                                                   Dim [option] As RadioButton = CType(other.Controls.Find(pick, True).Single(), RadioButton)
                                                   pick = Nothing
                                                   picked.Restart()
                                                   ' Posted: a window opened inside a tick would get no tick to answer it.
                                                   other.BeginInvoke(Sub() [option].Checked = True)
                                               ElseIf Choices(other).Any() Then
                                                   questions.Add(MessageText(other))
                                                   Choose(other, goOn)
                                               ElseIf TypeOf other Is frmHtsShuseiShinkoku OrElse TypeOf other Is frmHtsTyukankakuteiiko Then
                                                   opened.Add(other.GetType().Name)
                                                   other.Close()
                                               ElseIf Not TypeOf other Is frmHtsBasicInfo Then
                                                   other.Close()
                                               ElseIf picked.ElapsedMilliseconds > 3000 Then
                                                   ' Basic info still open well after the pick (no question, or one not answered to go on) is closed.
                                                   picked.Reset()
                                                   other.BeginInvoke(Sub() other.Close())
                                               End If
                                           End Sub)
        Dim context As UserContextData = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Try
            menu.UserContext = context
            menu.Show()
            Pump(20)
            Dim basicInfo As JalnorexMenuButton = CType(menu.Controls.Find("btnHtsBasicInfo", True).Single(), JalnorexMenuButton)

            pick = "optShinkokuKbn1"
            goOn = "修正申告処理へ進む"
            basicInfo.PerformClick()
            Assert.Equal({"frmHtsShuseiShinkoku"}, opened)

            SetFilingKind(context, "2", #4/1/2025#, #9/30/2025#)
            pick = "optShinkokuKbn0"
            goOn = "データ移行処理へ進む"
            basicInfo.PerformClick()
            Assert.Equal({"frmHtsShuseiShinkoku", "frmHtsTyukankakuteiiko"}, opened)
            Assert.Equal(2, questions.Count)
            Assert.StartsWith("確定申告から修正申告に変更します。", questions(0))
            Assert.StartsWith("中間申告から確定申告に変更します。", questions(1))
        Finally
            watcher.Stop()
            menu.Close()
            SetFilingKind(context, "0", DBNull.Value, DBNull.Value)
        End Try
    End Sub

    ''' <summary>
    ''' The final-to-amended question of menu 01 offers three choices and answers 11, 12 and 13 (0 when closed without one), as
    ''' the page tests them: "change the kind only" keeps amended picked, "back to final" and closing the question put final
    ''' back; none of them closes basic info.
    ''' </summary>
    <Fact>
    Public Sub BasicInfo_AmendedQuestion_StaysOrGoesBackAsAnswered()
        For Each [case] In {New With {.Answer = "申告区分のみ変更する", .Amended = True},
                            New With {.Answer = "確定申告に戻す", .Amended = False},
                            New With {.Answer = CStr(Nothing), .Amended = False}}
            Dim screen As New frmHtsBasicInfo()
            Dim answer As String = [case].Answer
            Dim labels As New List(Of String)
            Dim watcher As Timer = Watch(screen, Sub(other)
                                                     If Choices(other).Any() Then
                                                         labels = Choices(other).Select(Function(b) b.Text).ToList()
                                                         If answer Is Nothing Then other.Close() Else Choose(other, answer)
                                                     Else
                                                         other.Close()
                                                     End If
                                                 End Sub)
            Try
                screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
                screen.Show()
                Pump(20)
                Dim final As RadioButton = CType(screen.Controls.Find("optShinkokuKbn0", True).Single(), RadioButton)
                Dim amended As RadioButton = CType(screen.Controls.Find("optShinkokuKbn1", True).Single(), RadioButton)
                Assert.True(final.Checked)
                amended.Checked = True
                Pump(5)
                Assert.Equal({"修正申告処理へ進む", "申告区分のみ変更する", "確定申告に戻す"}, labels)
                Assert.Equal([case].Amended, amended.Checked)
                Assert.Equal(Not [case].Amended, final.Checked)
                Assert.False(screen.IsDisposed)
            Finally
                screen.Close()
                Pump(10)
                watcher.Stop()
                If Not screen.IsDisposed Then screen.Dispose()
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Menu 01 for a client whose saved return is interim without its interim period: closing basic info is refused by its page
    ''' (the period's date message, closed), so the screen stays open and still holds the client's lock of basic info. The lock
    ''' and the sample client's filing kind are put back afterwards.
    ''' </summary>
    <Fact>
    Public Sub BasicInfo_CloseRefusedByThePage_KeepsTheLock()
        Dim context As UserContextData = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim screen As New frmHtsBasicInfo()
        Dim messages As New List(Of String)
        Dim watcher As Timer = Watch(screen, Sub(other)
                                                 messages.Add(MessageText(other))
                                                 other.Close()
                                             End Sub)
        Dim controller As New ExclusionController()
        Dim lock As ExclusionResultData.ExclusionParameters = Nothing
        Try
            SetFilingKind(context, "2", DBNull.Value, DBNull.Value)
            screen.UserContext = context
            screen.Show()
            Pump(20)
            lock = CType(Member(screen, "exParam"), ExclusionResultData.ExclusionParameters)
            screen.Close()
            Pump(10)
            Assert.False(screen.IsDisposed)
            Assert.NotEmpty(messages)
            Assert.False(controller.ExclusionCheck(context, lock, ExclusionResultData.ExclusionLevel.None, False).CheckResult)
        Finally
            watcher.Stop()
            If lock.ExclusionGuid IsNot Nothing Then controller.ExclusionRelease(context, lock, True)
            If Not screen.IsDisposed Then screen.Dispose()
            SetFilingKind(context, "0", DBNull.Value, DBNull.Value)
        End Try
    End Sub

    ''' <summary>
    ''' The return input's check window (frmHtsKenzan, opened by IsSagaku as the return input does when its check finds a
    ''' difference) shows its two buttons inside the window with nothing over them, and "no" answers No; the menu keeps the
    ''' base header and key bar its designer lays out around.
    ''' </summary>
    <Fact>
    Public Sub CheckWindow_ShowsItsButtonsUncovered_AndTheMenuKeepsItsBars()
        Dim context As UserContextData = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim holder As New HtsShinkokushoInputDataHolder With {.ShinkokushoInputData = New HtsShinkokushoInputBusinessLogicGW().GetData(context)}
        holder.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).KenzanSagaku = 1D
        Dim owner As New frmHtsMenu()
        Dim covered As New List(Of String)
        Dim seen As Boolean = False
        Dim watcher As Timer = Watch(owner, Sub(other)
                                                If TypeOf other Is frmHtsKenzan Then
                                                    For Each name As String In {"btnTotalChkOK", "btnTotalChkCancel"}
                                                        Dim button As Control = other.Controls.Find(name, True).Single()
                                                        Dim bounds As Drawing.Rectangle = other.RectangleToClient(button.RectangleToScreen(button.ClientRectangle))
                                                        If Not other.ClientRectangle.Contains(bounds) Then covered.Add(name & " outside")
                                                        Dim above = other.Controls.Cast(Of Control)().TakeWhile(Function(c) c IsNot button).Where(Function(c) c.Visible AndAlso c.Bounds.IntersectsWith(bounds))
                                                        covered.AddRange(above.Select(Function(c) name & " under " & c.Name))
                                                    Next
                                                    seen = True
                                                    CType(other.Controls.Find("btnTotalChkCancel", True).Single(), IButtonControl).PerformClick()
                                                Else
                                                    other.Close()
                                                End If
                                            End Sub)
        Try
            owner.UserContext = context
            owner.Show()
            Pump(20)
            Assert.Contains(owner.Controls.OfType(Of JalnorexFunctionControl)(), Function(c) c.Visible AndAlso c.Name = "uclBaseFunction")
            Assert.Contains(owner.Controls.OfType(Of JalnorexHeaderControl)(), Function(c) c.Visible AndAlso c.Name = "uclBaseHeader")
            Using check As New frmHtsKenzan()
                Assert.False(check.IsSagaku(owner, holder, context))
            End Using
        Finally
            watcher.Stop()
            owner.Close()
        End Try
        Assert.True(seen)
        Assert.Empty(covered)
        Assert.Equal(HtsShinkokushoInputDataHolder.enumFormreturn.No, holder.formreturn)
    End Sub

    ''' <summary>
    ''' The return input (menu 21) at its size of 1016x696 shows schedule 1's page at the size its designer gave it (wider where a
    ''' child reaches past it), and the page area scrolls both ways to the page's right and bottom edges.
    ''' </summary>
    <Fact>
    Public Sub ReturnInput_APageLargerThanThePageArea_ScrollsInsideIt()
        Dim screen As New frmHtsShinkokushoInput()
        ' Closing, the check window is answered "no, do not re-check" and other questions are closed.
        Dim watcher As Timer = Watch(screen, Sub(other)
                                                 Dim no As Control() = other.Controls.Find("btnTotalChkCancel", True)
                                                 If no.Length > 0 Then CType(no(0), IButtonControl).PerformClick() Else other.Close()
                                             End Sub)
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Dim page As Control = screen.CurrentPage
            Dim area As Panel = CType(screen.Controls.Find("pnlBaseApp", True).Single(), Panel)
            Dim designed As Drawing.Size = CType(Activator.CreateInstance(page.GetType()), Control).Size
            Assert.True(designed.Width > area.ClientSize.Width AndAlso designed.Height > area.ClientSize.Height, "schedule 1 is larger than the page area")
            Assert.Equal(designed.Height, page.Height)
            Assert.True(page.Width >= designed.Width)
            Assert.True(area.HorizontalScroll.Visible AndAlso area.VerticalScroll.Visible)
            area.AutoScrollPosition = New Drawing.Point(designed.Width, designed.Height)
            Pump(2)
            Dim shown As Drawing.Rectangle = area.RectangleToScreen(area.ClientRectangle)
            Dim pageCorner As Drawing.Point = page.PointToScreen(New Drawing.Point(page.Width - 1, page.Height - 1))
            Assert.True(shown.Contains(pageCorner), "the page's bottom right corner is shown")
        Finally
            ' Closed, not only disposed: closing gives the client's lock back.
            screen.Close()
            Pump(10)
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Menu 72: after the import on the second screen found errors (the message lists the sheets and offers to print them, which
    ''' previews the error list), F2 goes back to the first screen, which stays open; F12 on the second screen closes both.
    ''' </summary>
    <Fact>
    Public Sub ExcelImport_BackFromTheSecondScreenAfterErrors_KeepsTheFirst()
        Dim context As UserContextData = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim exportData As HtsExcelExportResultData = New HtsExcelIOBusinessLogicGW().GetExportSetteingOutputData(context)
        Dim maps = exportData.ExcelHojinBeppyoMapData.M_HtsExcelHojinBeppyoMap.Where(Function(r) exportData.IsExistShinkokushoMeisaiData(r.BeppyoID, r.YoshikiVersion)).ToList()
        Dim filePath As String
        Using exporting As New Form(), accept As New Timer() With {.Interval = 200}
            ' The export asks where to save: its dialog is answered with the file name it offers.
            AddHandler accept.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot exporting AndAlso f.Visible AndAlso f.AcceptButton IsNot Nothing).ToList().ForEach(Sub(f) f.AcceptButton.PerformClick())
            exporting.Show()
            accept.Start()
            filePath = HtsExcelExportImportUtil.CreateExportFile(context, maps.ToDictionary(Function(r) r.BeppyoID, Function(r) r.YoshikiVersion), exportData, exporting)
        End Using
        Dim screen As New frmHtsExcelImportDataSelect()
        Dim key As Integer = 0
        Dim messages As New List(Of String), offered As New List(Of String), previews As Integer = 0
        Dim watcher As Timer = Watch(screen, Sub(other)
                                                 If TypeOf other Is frmHtsExcelImportUchiwakeSelect AndAlso key <> 0 Then
                                                     Dim pressed As Integer = key
                                                     key = 0
                                                     Dim second As frmHtsExcelImportUchiwakeSelect = CType(other, frmHtsExcelImportUchiwakeSelect)
                                                     ' Posted: a window opened inside a tick would get no tick to answer it.
                                                     other.BeginInvoke(Sub()
                                                                           If pressed = 2 Then
                                                                               ' The errors the import finds in two sheets, shown as the import shows them.
                                                                               Dim errors As DataTable = second.ExcelImportResultData.ImportErrorData
                                                                               errors.Rows.Add(2, "別表十五", 6, 3, "交際費等の額", "abc", "数値以外が入力されています")
                                                                               errors.Rows.Add(1, "別表十四（二）", 6, 4, "支出した金額", "x", "数値以外が入力されています")
                                                                               GetType(frmHtsExcelImportUchiwakeSelect).GetMethod("ShowImportErrorMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(second, {errors})
                                                                           End If
                                                                           CType(second.Controls.Find("uclBaseFunction", True).Single(), JalnorexFunctionControl).PerformKey(pressed, False)
                                                                       End Sub)
                                                 ElseIf Choices(other).Any() Then
                                                     messages.Add(MessageText(other))
                                                     offered.AddRange(Choices(other).Select(Function(b) b.Text))
                                                     Choose(other, "印刷")
                                                 ElseIf other.GetType().Name = "frmReportPreview" Then
                                                     previews += 1
                                                     other.Close()
                                                 ElseIf Not TypeOf other Is frmHtsExcelImportUchiwakeSelect Then
                                                     other.Close()
                                                 End If
                                             End Sub)
        Try
            screen.UserContext = context
            screen.Show()
            Pump(10)
            screen.Controls.Find("txtImportFile", True).Single().Text = filePath
            Dim bar As JalnorexFunctionControl = CType(screen.Controls.Find("uclBaseFunction", True).Single(), JalnorexFunctionControl)
            key = 2
            bar.PerformKey(3, False)
            Pump(5)
            Assert.False(screen.IsDisposed)
            Assert.True(screen.Visible)
            Assert.Equal({"次のシートは取込めませんでした。" & vbCrLf & "・別表十四（二）" & vbCrLf & "・別表十五" & vbCrLf & "エラーの内容は印刷して確認できます。"}, messages)
            Assert.Equal({"印刷", "閉じる"}, offered)
            Assert.Equal(1, previews)
            key = 12
            bar.PerformKey(3, False)
            Pump(5)
            Assert.True(screen.IsDisposed)
        Finally
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Close()
            If filePath IsNot Nothing Then File.Delete(filePath)
        End Try
    End Sub

End Class
