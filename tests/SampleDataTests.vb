Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.BusinessLogic2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.UI2025

''' <summary>
''' The jobs of menus 01, 02, 21 (form 6), 22 and 24 on the sample client's master and sample data, through their screens.
''' </summary>
<Collection("Database")>
Public Class SampleDataTests
    Implements IDisposable

    Private Const RateChanged As String = "第六号様式の税率が変更されました。"

    ''' <summary>Before and after each test no screen is open, so the client's exclusive locks that this process still holds
    ''' were left by screens disposed without closing (here or in other tests): they are given back, as closing would.</summary>
    Public Sub New()
        ReleaseLeftLocks()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ReleaseLeftLocks()
    End Sub

    Private Shared Sub ReleaseLeftLocks()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "Jalnorex.Pap05.Exclusion")
        If Not IO.Directory.Exists(folder) Then Return
        Dim pid As String = Process.GetCurrentProcess().Id.ToString()
        For Each file As String In IO.Directory.GetFiles(folder, "*.lock", IO.SearchOption.AllDirectories)
            Dim lines As String() = IO.File.ReadAllLines(file)
            If lines.Length >= 2 AndAlso lines(1) = pid Then IO.File.Delete(file)
        Next
    End Sub

    ''' <summary>Every 200 ms, each modal window over the screen is handed to answer (which returns True when it answered
    ''' it), else its text is kept in messages and it is closed.</summary>
    Private Shared Function AnswerDialogs(ByVal screen As Form, ByVal messages As List(Of String), Optional ByVal answer As Func(Of Form, Boolean) = Nothing) As Timer
        Dim watcher As New Timer With {.Interval = 200}
        AddHandler watcher.Tick, Sub()
                                      For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot screen AndAlso f.Modal).ToList()
                                          If answer IsNot Nothing AndAlso answer(other) Then Continue For
                                          Dim text As Reflection.FieldInfo = other.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                          messages.Add(If(text Is Nothing, other.GetType().Name, CStr(text.GetValue(other))))
                                          other.Close()
                                      Next
                                  End Sub
        watcher.Start()
        Return watcher
    End Function

    Private Shared Function Keys(ByVal screen As Form) As JalnorexFunctionControl
        Return CType(screen.Controls.Find("uclBaseFunction", True).Concat(screen.Controls.Find("uclFunction", True)).First(), JalnorexFunctionControl)
    End Function

    ''' <summary>
    ''' Menu 01, page 地方税: the page shows the client's capital (10,000,000) and the automatic judgement of external-standard
    ''' taxation; a surplus of 5,000,000 typed and left is taken (the sum 15,000,000) with no error.
    ''' </summary>
    <Fact>
    Public Sub BasicInfoLocalTaxPage_ShowsTheCapitalAndTakesATypedSurplus()
        Dim messages As New List(Of String)
        Dim screen As New frmHtsBasicInfo()
        Dim watcher As Timer = AnswerDialogs(screen, messages)
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Dim tree As Object = screen.Controls.Find("treBase", True).Single()
            tree.ActiveNode = tree.GetNodeByKey("Chiho")
            Pump(20)
            Dim page As Object = screen.CurrentPage
            Assert.Equal("frmHtsChiho", page.GetType().Name)
            Assert.Equal(10000000D, CDec(Member(page, "txtShihonkin").Value))
            Assert.Equal("1", CStr(Member(page, "cboGaikeiKazeiAutoKbn").SelectedItem.Value))
            Dim surplus As Object = Member(page, "txtShihonJoyokinGaku")
            surplus.Focus()
            Pump(2)
            surplus.Value = 5000000D
            Member(page, "txtShihonkin").Focus()
            Pump(5)
            Assert.Equal(15000000D, CDec(Member(page, "txtShihonShihonJoyokinGassanGaku").Value))
        Finally
            watcher.Stop()
            screen.Dispose()
        End Try
        Assert.Empty(messages)
    End Sub

    ''' <summary>
    ''' Menu 01, page 別表自動転記 (frmHtsBeppyoRelationTenki) for a client with no transfer settings yet (their table empty, as
    ''' for a new client; the page shows its presets): leaving the page for 別表関連 writes its lines into the table, 21 rows,
    ''' the last one its 23rd line, with no error.
    ''' </summary>
    <Fact>
    Public Sub BasicInfoTransferPage_WritesAllItsLinesForAClientWithoutSettings()
        Dim messages As New List(Of String)
        Dim screen As New frmHtsBasicInfo()
        Dim watcher As Timer = AnswerDialogs(screen, messages)
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.Show()
            Pump(20)
            Dim table As DataTable = Member(screen, "HtsBasicInfoData").HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki
            table.Clear()
            Dim tree As Object = screen.Controls.Find("treBase", True).Single()
            tree.ActiveNode = tree.GetNodeByKey("BeppyoRelationTenki")
            Pump(20)
            Dim page As Object = screen.CurrentPage
            Assert.Equal("frmHtsBeppyoRelationTenki", page.GetType().Name)
            Dim last As Boolean = Member(page, "chkTenkiKbn23").Checked
            tree.ActiveNode = tree.GetNodeByKey("BeppyoRelation")
            Pump(20)
            Assert.Equal("frmHtsBeppyoRelation", screen.CurrentPage.GetType().Name)
            Assert.Equal(21, table.Rows.Count)
            Assert.Equal(last, CBool(table.Rows(20)("TenkiKbn")))
        Finally
            watcher.Stop()
            screen.Dispose()
        End Try
        Assert.Empty(messages)
    End Sub

    ''' <summary>
    ''' Menu 02: the client master's two offices are listed, and F10 cites them: the saved office list holds the head office
    ''' in Chiyoda and the branch in Yokohama. The office list is put back afterwards.
    ''' </summary>
    <Fact>
    Public Sub OfficeCite_CitesTheClientsTwoOfficesAndKeepsThem()
        Dim messages As New List(Of String)
        Dim screen As New frmHtsJigyoshoInfoInyo()
        Dim watcher As Timer = AnswerDialogs(screen, messages)
        screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim original = New HtsJigyoshoInfoInyoBusinessLogic().GetData(screen.UserContext)
        Try
            screen.Show()
            Pump(20)
            Assert.Equal("横浜支店", CStr(Member(screen, "shtKomonsakiInfo").Item(1, 1).Text))
            Keys(screen).PerformKey(10, False)
            Pump(20)
            Dim saved As DataTable = New HtsJigyoshoInfoDac().SelectInfo(screen.UserContext.JimushoID, screen.UserContext.Komonsaki.NaibuID).Tables(0)
            Assert.Equal({"本店|131016|0", "横浜支店|141003|1"}, saved.Rows.Cast(Of DataRow)().OrderBy(Function(r) CInt(r("JigyoshoNumber"))).Select(Function(r) r("JigyoshoName") & "|" & r("ShichosonCode") & "|" & r("Shurui")))
        Finally
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
            Call New HtsJigyoshoInfoInyoBusinessLogic().SetData(screen.UserContext, original)
        End Try
        Assert.Equal({"事業所情報の引用が完了しました。"}, messages)
    End Sub

    ''' <summary>
    ''' Menu 22: two lines, each given its measure with F2 from the office's guide (the first and the second measure) and an
    ''' amount, are saved when the screen closes, each with its measure's number (its five digits: 00277), law, clause and
    ''' schedule. The lines are removed afterwards.
    ''' </summary>
    <Fact>
    Public Sub AppliedMeasures_SavesTwoLinesEachWithItsMeasureChosenFromTheGuide()
        Dim messages As New List(Of String)
        Dim choose As Integer = 0
        Dim screen As New frmHtsTekiyogakumeisaiInput()
        Dim watcher As Timer = AnswerDialogs(screen, messages,
                                             Function(other)
                                                 If other.GetType().Name <> "frmCmmTekiyogakuJokoGuide" Then Return False
                                                 Dim grid As DataGridView = CType(other.Controls.Find("grdGuide", True).Single(), DataGridView)
                                                 If grid.Rows.Count <= choose Then Return False
                                                 grid.CurrentCell = grid.Rows(choose).Cells(0)
                                                 other.GetType().GetMethod("Choose", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(other, Nothing)
                                                 Return True
                                             End Function)
        screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Try
            screen.Show()
            Pump(20)
            Dim sheet As Object = Member(screen, "dgdTekiyogakumeisai")
            For line As Integer = 0 To 1
                choose = line
                sheet.Focus()
                screen.ActiveControl = CType(sheet, Control)
                If line = 0 Then sheet.ActivePosition = New MPosition(0, 1, 0) Else Keys(screen).PerformKey(6, False)
                Pump(5)
                Dim row As Integer = CType(sheet.ActivePosition, MPosition).MRow
                Keys(screen).PerformKey(2, False)
                Pump(5)
                sheet.SetDBValue(New MPosition(row, 2, 0), 100000D * (line + 1), False, False, "")
            Next
            screen.Close()
            Pump(30)
            Assert.True(screen.IsDisposed)
            Dim saved As DataTable = New HtsTekiyogakuMeisaiMeisaiDac().SelectInfo(screen.UserContext.JimushoID, screen.UserContext.Komonsaki.NaibuID).Tables(0)
            Assert.Equal({"00277|第42条の4第1項|別表六(九)|100000", "00168|第42条の12の5第3項|別表六(十七)|200000"},
                         saved.Rows.Cast(Of DataRow)().OrderBy(Function(r) CInt(r("MeisaiID"))).Select(Function(r) r("KubunNumber") & "|第" & r("TekiyojokoJo") & "条" & r("TekiyojokoJoKo") & "第" & r("TekiyoJokoKo") & "項|" & r("BeppyoNumber") & "|" & CDec(r("Tekiyogaku")).ToString("0")))
        Finally
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
            Call New HtsTekiyogakuMeisaiMeisaiDac().DeleteInfo(screen.UserContext.JimushoID, screen.UserContext.Komonsaki.NaibuID)
        End Try
        ' The only question is the one for the industry number left empty.
        Assert.Equal({"適用額明細書の業種番号が入力されていません。入力に戻りますか？"}, messages)
    End Sub

    ''' <summary>
    ''' Menu 24: every page of the tree is shown and finds its form's output setting and its page-1 row (a missing one is
    ''' reported as "...レコードが作成されていません。"), with no error; two pages set to be made (する) and given text (13(1)'s
    ''' first line, and the first line of 7(3), whose page is that of the office prefecture chosen in its combo: Tokyo, page
    ''' 14) are saved so when the screen closes. The text, the page added and the settings are taken back afterwards.
    ''' </summary>
    <Fact>
    Public Sub WordProcessorInput_EveryPageFindsItsOutputSettingAndItsFirstPage()
        Dim messages As New List(Of String)
        Dim screen As New frmHtsWordProcessorInput()
        Dim watcher As Timer = AnswerDialogs(screen, messages)
        Dim shown As New List(Of String)
        Dim typed As New Dictionary(Of String, String) From {{"frmHtsWB13x01", "txtNo01"}, {"frmHtsWC07x03", "txtNo01_M1_Col2"}}
        Dim pages As Integer
        Dim saved As New List(Of String)
        Dim query = Function(sql As String) As Object
                        Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString)
                            con.Open()
                            Using cmd As New SqlCommand(sql, con)
                                cmd.Parameters.AddWithValue("@JimushoID", screen.UserContext.JimushoID)
                                cmd.Parameters.AddWithValue("@NaibuID", screen.UserContext.Komonsaki.NaibuID)
                                Return cmd.ExecuteScalar()
                            End Using
                        End Using
                    End Function
        screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Try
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
            pages = nodes.Where(Function(n) CStr(n.Key).StartsWith("frmHtsW")).Count()
            For Each node As Object In nodes.Where(Function(n) CStr(n.Key).StartsWith("frmHtsW"))
                tree.ActiveNode = node
                Pump(10)
                Dim page As Object = screen.CurrentPage
                shown.Add(page.GetType().Name)
                If typed.ContainsKey(page.GetType().Name) Then
                    ' The page's fields open once its form is set to be made (作成・出力 する).
                    Dim make As Object = Member(page, "cboChohyoOutput")
                    make.Focus()
                    make.Value = "する"
                    Dim box As Control = CType(Member(page, typed(page.GetType().Name)), Control)
                    Assert.True(box.Enabled)
                    box.Focus()
                    Pump(2)
                    box.Text = "入力" & page.GetType().Name
                    Pump(2)
                End If
            Next
            screen.Close()
            Pump(30)
            Assert.True(screen.IsDisposed)
            saved.Add(CStr(query("SELECT No01 FROM M_HtsWB13x01x2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND PageNumber = 1")))
            saved.Add(CStr(query("SELECT No01_M1_Col2 FROM M_HtsWC07x03x2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND PageNumber = 14 AND TodofukenCode = '13'")))
            saved.Add(CStr(query("SELECT COUNT(*) FROM M_HtsWordProcessorOutputInfo2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND OutputKbn = '1' AND ReportClassName IN ('HtsWB13x01Edit', 'HtsWC07x03Edit')")))
        Finally
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Dispose()
            query("UPDATE M_HtsWB13x01x2025 SET No01 = NULL WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND PageNumber = 1")
            query("DELETE FROM M_HtsWC07x03x2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND PageNumber <> 1")
            query("UPDATE M_HtsWordProcessorOutputInfo2025 SET OutputKbn = '0' WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ReportClassName IN ('HtsWB13x01Edit', 'HtsWC07x03Edit')")
        End Try
        ' The list of forms and one page for each of the 16 forms, each shown when picked.
        Assert.Equal(17, pages)
        Assert.Equal(pages, shown.Distinct().Count())
        Assert.Empty(messages)
        Assert.Equal({"入力frmHtsWB13x01", "入力frmHtsWC07x03", "2"}, saved)
    End Sub

    ''' <summary>
    ''' Menu 21, form 6 (Tokyo): the page shows the rates looked up for the sample client and the taxes computed from the
    ''' return (share of corporation tax, business tax, per capita); opening the return input gives no rate notice while
    ''' the rates stand, gives it once a rate of the rate master has changed, and none on the next opening. (The shipped
    ''' sample gives none on its first opening either; other tests change the return before this one may run.)
    ''' </summary>
    <Fact>
    Public Sub Form6_ShowsItsRatesAndTaxesAndTellsOfARateOnlyWhenItChanged()
        Dim context = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim open = Function() As List(Of String)
                       Dim messages As New List(Of String)
                       Dim screen As New frmHtsShinkokushoInput()
                       ' The check-result window, where the return's checks find something, is answered "no, do not re-check".
                       Dim watcher As Timer = AnswerDialogs(screen, messages,
                                                            Function(other)
                                                                Dim no As Control() = other.Controls.Find("btnTotalChkCancel", True)
                                                                If no.Length = 0 Then Return False
                                                                CType(no(0), IButtonControl).PerformClick()
                                                                Return True
                                                            End Function)
                       Try
                           screen.UserContext = context
                           screen.Show()
                           Pump(30)
                           screen.Close()
                           Pump(30)
                       Finally
                           watcher.Stop()
                           If Not screen.IsDisposed Then screen.Dispose()
                       End Try
                       Return messages
                   End Function
        Dim setRate = Sub(rate As String)
                          Using con As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString)
                              con.Open()
                              Using cmd As New SqlCommand("UPDATE M_CmmZeiritsuGaikeiGai SET Futsu400Under = @Rate WHERE JimushoID = @JimushoID AND TodofukenCode = @TodofukenCode", con)
                                  cmd.Parameters.AddWithValue("@Rate", rate)
                                  cmd.Parameters.AddWithValue("@JimushoID", context.JimushoID)
                                  cmd.Parameters.AddWithValue("@TodofukenCode", "13")
                                  Assert.Equal(1, cmd.ExecuteNonQuery())
                              End Using
                          End Using
                      End Sub

        ' The first opening stores what other tests may have left changed; the next one finds the rates standing.
        open()
        Assert.DoesNotContain(RateChanged, open())
        Dim c06 As DataRow = New HtsC06Dac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID).Tables(0).Rows(0)
        Assert.Equal({7D, 7D, 3.5D}, {CDec(c06("HojinZeiwariRitsu")), CDec(c06("TokyoSpecialKazeiRitsu")), CDec(c06("Shotokuwari400UnderZeiRitsu"))})
        Assert.Equal(Math.Floor(CDec(c06("KazeiHojinZei")) * 0.07D), CDec(c06("HojinZeiwariGaku")))
        Assert.True(CDec(c06("HojinZeiwariGaku")) > 0)
        Assert.Equal(Math.Floor(CDec(c06("Shotokuwari400UnderKazeiGaku")) * 0.035D / 100) * 100, CDec(c06("Shotokuwari400UnderZeiGaku")))
        Assert.Equal(70000D, CDec(c06("KintowariNenKintowariGaku")))

        setRate("3.75")
        Try
            Assert.Contains(RateChanged, open())
            Assert.DoesNotContain(RateChanged, open())
        Finally
            setRate("3.5")
            open()
        End Try
    End Sub

End Class
