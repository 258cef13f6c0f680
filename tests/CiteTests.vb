Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI2025

''' <summary>
''' Citing from the suite's financial accounting (menu 11) as its F10 key does, for the sample client of the settings.
''' </summary>
<Collection("Database")>
Public Class CiteTests

    ''' <summary>
    ''' The screen opened as the menu opens it (cite in-process: InyoMotoKbn False), the period's profit chosen for citing:
    ''' F10 cites and closes the screen without an error, and the return's saved schedule 4 holds as its profit the
    ''' accounting program's net profit of the sample ledger for the fiscal year (revenue less expenses: 16,970,000).
    ''' </summary>
    <Fact>
    Public Sub FinancialAccountingCite_SavesThePeriodsProfitIntoSchedule4()
        Dim messages As New List(Of String)
        Dim screen As New frmHtsZaiInyo()
        Dim watcher As New Timer With {.Interval = 200}
        AddHandler watcher.Tick, Sub()
                                      For Each other As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot screen).ToList()
                                          messages.Add(CStr(other.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(other)))
                                          other.Close()
                                      Next
                                  End Sub
        watcher.Start()
        Try
            screen.UserContext = HtsStart.CreateUserContext(ConfigurationManager.AppSettings)
            screen.DataHolder = New HtsShinkokushoInputDataHolder With {.InyoMotoKbn = False}
            screen.Show()
            Application.DoEvents()
            CType(screen.Controls.Find("cboTokiRiekiInyo", True).Single(), RadioButton).Checked = True
            CType(screen.Controls.Find("JalnorexFunctionControl1", True).Single(), JalnorexFunctionControl).PerformKey(10, False)
            Application.DoEvents()
        Finally
            watcher.Stop()
            If Not screen.IsDisposed Then screen.Close()
        End Try

        Assert.True(screen.IsDisposed)
        Assert.Equal({"引用が終了しました。"}, messages)
        Using connection As New SqlConnection(ConfigurationManager.ConnectionStrings("Pap05DB").ConnectionString),
              command As New SqlCommand("SELECT TokiriekiSogaku FROM M_HtsB04x2025 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID", connection)
            command.Parameters.AddWithValue("@JimushoID", screen.UserContext.JimushoID)
            command.Parameters.AddWithValue("@NaibuID", screen.UserContext.Komonsaki.NaibuID)
            connection.Open()
            Assert.Equal(16970000D, CDec(command.ExecuteScalar()))
        End Using
    End Sub

End Class
