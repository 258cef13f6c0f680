Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.UI2025

''' <summary>
''' Menus 61 (amended return, frmHtsShuseiShinkoku) and 62 (interim to final, frmHtsTyukankakuteiiko), opened from the
''' system menu's buttons for the sample client of the settings and run by their F10.
''' </summary>
<Collection("Database")>
Public Class AmendedAndInterimTests

    ''' <summary>
    ''' Every 200 ms: the job's screen, once open, gets its F10; a message window over it is noted and answered Yes
    ''' (a question) or closed; one over the menu before the job's screen opens (the menu's notices) is closed. A job screen
    ''' still open 10 s after its F10 (the job failed and stayed) is closed.
    ''' </summary>
    Private Shared Function DriveJob(Of TScreen As FormBase)(ByVal messages As List(Of String)) As Timer
        Dim pressed As Boolean = False
        Dim ticks As Integer = 0
        Dim watcher As New Timer With {.Interval = 200}
        AddHandler watcher.Tick, Sub()
                                      For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                          If TypeOf window Is TScreen Then
                                              If Not pressed AndAlso window.Visible Then
                                                  pressed = True
                                                  Dim keys As JalnorexFunctionControl = CType(window.Controls.Find("uclBaseFunction", True).Concat(window.Controls.Find("JalnorexFunctionControl1", True)).First(), JalnorexFunctionControl)
                                                  ' Pressed after this tick returns, so the timer goes on answering the job's questions.
                                                  window.BeginInvoke(Sub() keys.PerformKey(10, False))
                                              ElseIf pressed Then
                                                  ticks += 1
                                                  If ticks > 50 Then window.Close()
                                              End If
                                          ElseIf window.Modal AndAlso Not TypeOf window Is FormBase Then
                                              If Not pressed Then
                                                  window.Close()
                                                  Continue For
                                              End If
                                              messages.Add(MessageText(window))
                                              Dim yes As Button = window.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text.Replace("&", "") = "Yes")
                                              If yes IsNot Nothing Then yes.PerformClick() Else window.Close()
                                          End If
                                      Next
                                  End Sub
        watcher.Start()
        Return watcher
    End Function

    ''' <summary>Opens the system menu for the client of the context and clicks the named job button.</summary>
    Private Shared Sub ClickMenuButton(ByVal context As UserContextData, ByVal button As String)
        Dim menu As New frmHtsMenu()
        Try
            menu.UserContext = context
            menu.Show()
            Pump(20)
            Dim target As Object = menu.Controls.Find(button, True).Single()
            Assert.True(target.Enabled, button & " is not enabled")
            target.PerformClick()
            Pump(10)
        Finally
            menu.Close()
            menu.Dispose()
        End Try
    End Sub

    Private Shared Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString)
            connection.Open()
            Using command As New SqlCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>The number of rows of each table of the data, by table name.</summary>
    Private Shared Function RowCounts(ByVal data As HtsTyukankakuteiikoData) As Dictionary(Of String, Integer)
        Dim counts As New Dictionary(Of String, Integer)
        For Each part As DataSet In data.GetType().GetProperties().Where(Function(p) GetType(DataSet).IsAssignableFrom(p.PropertyType)).Select(Function(p) CType(p.GetValue(data), DataSet))
            For Each table As DataTable In part.Tables
                counts(table.TableName) = table.Rows.Count
            Next
        Next
        Return counts
    End Function

    ''' <summary>
    ''' The sample client's return set to interim (basic info ShinkokuKbn '2', as menu 01 saves it): menu 62's button opens
    ''' the move, its F10 moves the return to final (ShinkokuKbn '0') with no error, and every table of the move holds as many
    ''' rows for the client as before (the calculated tables merged back by key, not appended and saved twice). The client's
    ''' data is put back afterwards through the move's own save.
    ''' </summary>
    <Fact>
    Public Sub InterimToFinal_MovesTheReturnToFinalWithOneRowPerKey()
        Dim context As UserContextData = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim gw As New HtsTyukankakuteiikoBusinessLogicGW()
        Dim before As HtsTyukankakuteiikoData = gw.GetData(context)
        Dim messages As New List(Of String)
        Dim after As HtsTyukankakuteiikoData
        Execute("UPDATE M_HtsBasicInfo2025 SET ShinkokuKbn = '2', ChukanCalcDateFrom = @p2, ChukanCalcDateTo = @p3 WHERE JimushoID = @p0 AND NaibuID = @p1",
                context.JimushoID, context.Komonsaki.NaibuID, New Date(2025, 4, 1), New Date(2025, 9, 30))
        Dim watcher As Timer = DriveJob(Of frmHtsTyukankakuteiiko)(messages)
        Try
            ClickMenuButton(context, "btnHtsTyukankakuteiiko")
            after = gw.GetData(context)
        Finally
            watcher.Stop()
            gw.SetData(context, before)
        End Try

        Assert.Empty(messages)
        Assert.Equal("0", after.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn)
        Dim rowsBefore As Dictionary(Of String, Integer) = RowCounts(before)
        Dim rowsAfter As Dictionary(Of String, Integer) = RowCounts(after)
        Assert.True(rowsBefore.Count > 100)
        Assert.Equal(rowsBefore.Where(Function(t) t.Value > 0).OrderBy(Function(t) t.Key), rowsAfter.Where(Function(t) t.Value > 0).OrderBy(Function(t) t.Key))
    End Sub

    ''' <summary>
    ''' Menu 61's button for the sample client (a final return), its F10 and the questions answered Yes: the client is copied
    ''' to a backup client under the client code the question names, and the return becomes amended (ShinkokuKbn '1'). The
    ''' start opened on the backup client (the settings' NaibuID set to it) shows the copied client and figures, and its menu
    ''' offers the jobs the original's did (menus 11 and 12 by the copied subsystem use). The original's data is put back
    ''' afterwards through the program's own save; the backup client stays (no other test reads it).
    ''' </summary>
    <Fact>
    Public Sub AmendedReturn_BacksTheClientUpAndSetsTheReturnToAmended()
        Dim context As UserContextData = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
        Dim gw As New HtsTyukankakuteiikoBusinessLogicGW()
        Dim before As HtsTyukankakuteiikoData = gw.GetData(context)
        Dim messages As New List(Of String)
        Dim after As HtsTyukankakuteiikoData
        Dim watcher As Timer = DriveJob(Of frmHtsShuseiShinkoku)(messages)
        Try
            ClickMenuButton(context, "btnHtsShuseiShinkoku")
            after = gw.GetData(context)
        Finally
            watcher.Stop()
            gw.SetData(context, before)
        End Try

        Dim backupCode As String = "9" & context.Komonsaki.KomonsakiID.Substring(1, 4)
        Assert.True(messages.Count = 2, String.Join(" | ", messages)) ' the question naming the backup code, then the My Number lock question
        Assert.Contains(backupCode, messages(0))
        Assert.Equal("1", after.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn)
        Dim backupNaibuID As Integer = CInt(Execute("SELECT NaibuID FROM M_CmmKomonsakiInfo WHERE JimushoID = @p0 AND KomonsakiID = @p1", context.JimushoID, backupCode))
        Assert.NotEqual(context.Komonsaki.NaibuID, backupNaibuID)

        Dim settings As New Specialized.NameValueCollection(ConfigurationManager.AppSettings)
        settings("NaibuID") = backupNaibuID.ToString()
        Dim backup As UserContextData = HtsStart.CreateUserContext(settings)
        Assert.Equal(backupCode, backup.Komonsaki.KomonsakiID)
        Assert.Equal(context.Komonsaki.Name, backup.Komonsaki.Name)
        Dim copied As HtsTyukankakuteiikoData = gw.GetData(backup)
        Assert.Equal(RowCounts(before).Where(Function(t) t.Value > 0).OrderBy(Function(t) t.Key), RowCounts(copied).Where(Function(t) t.Value > 0).OrderBy(Function(t) t.Key))
        Assert.Equal(before.HtsB04Data.M_HtsB04(0)("ShotokuKingakuSogaku"), copied.HtsB04Data.M_HtsB04(0)("ShotokuKingakuSogaku"))
        Assert.Equal(before.HtsB01Data.M_HtsB01(0)("KakuteiHojinZei"), copied.HtsB01Data.M_HtsB01(0)("KakuteiHojinZei"))
        Assert.Equal("0", copied.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn)
        Dim offered = Function(c As UserContextData) As Boolean()
                          Dim menu As New frmHtsMenu()
                          Try
                              menu.UserContext = c
                              menu.Show()
                              Pump(20)
                              Return {"btnHtsZaiInyoEpap", "btnHtsGskInyo"}.Select(Function(b) CBool(CObj(menu.Controls.Find(b, True).Single()).Enabled)).ToArray()
                          Finally
                              menu.Close()
                              menu.Dispose()
                          End Try
                      End Function
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                     For Each window As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                         window.Close()
                                     Next
                                 End Sub
        closer.Start()
        Try
            Assert.Equal({True, True}, offered(context))
            Assert.Equal({True, True}, offered(backup))
        Finally
            closer.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' Menu 62's merge of the calculated tables (frmHtsTyukankakuteiiko.SetCalcData) updates the client's rows of every table
    ''' the move saves, also those the sample client has no rows in: each table given one row of the client, the move's own
    ''' copy of the data (ToDataSetTyukankakuteiikoData) merged back leaves one row in every Hts table, not two. (The client
    ''' master and rate tables, M_Cmm*, are only read by the move and not saved.)
    ''' </summary>
    <Fact>
    Public Sub InterimToFinalMerge_UpdatesTheClientsRowInEveryTable()
        Dim data As New HtsTyukankakuteiikoData()
        Dim parts As List(Of DataSet) = data.GetType().GetProperties().Where(Function(p) GetType(DataSet).IsAssignableFrom(p.PropertyType)).Select(Function(p) CType(p.GetValue(data), DataSet)).ToList()
        For Each table As DataTable In parts.SelectMany(Function(d) d.Tables.Cast(Of DataTable)())
            Dim row As DataRow = table.NewRow()
            For Each column As DataColumn In table.Columns
                If column.DataType Is GetType(String) Then
                    row(column) = If(column.ColumnName = "JimushoID", "0001", "0")
                ElseIf column.DataType IsNot GetType(Byte()) AndAlso column.DataType IsNot GetType(Object) Then
                    row(column) = If(column.DataType Is GetType(Date), CObj(New Date(2025, 4, 1)), Convert.ChangeType(If(column.ColumnName = "NaibuID", 1, 0), column.DataType))
                End If
            Next
            table.Rows.Add(row)
        Next
        Dim move As Type = GetType(frmHtsTyukankakuteiiko)
        Const flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static
        Dim copy As DataSet = CType(move.GetMethod("ToDataSetTyukankakuteiikoData", flags).Invoke(Nothing, {data}), DataSet)
        move.GetMethod("SetCalcData", flags).Invoke(Nothing, {copy, data})

        Assert.True(copy.Tables.Count > 100)
        Dim doubled As String() = copy.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName).Where(Function(name) name.StartsWith("M_Hts") AndAlso parts.Single(Function(d) d.Tables.Contains(name)).Tables(name).Rows.Count <> 1).ToArray()
        Assert.True(doubled.Length = 0, String.Join(", ", doubled))
    End Sub

End Class
