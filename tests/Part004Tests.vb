Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.DataAccess2025

''' <summary>
''' Part 004 (DataAccess): the SQL that DacBase builds from a DataSet's table, and a Dac's insert, select and
''' delete of a client's rows in the database (the SQL Server stand-in, with Database/Pap05DB.sql loaded),
''' called as the logic classes call it.
''' </summary>
<Collection("Database")>
Public Class Part004Tests

    ''' <summary>Exposes the SQL builders of DacBase, which the Dac classes use from inside.</summary>
    Private Class SqlOf
        Inherits DacBase

        Public Function SelectSql(ByVal ds As DataSet, ByVal params As ParameterCollection, ByVal tableName As String) As String
            Return GetSelectSQL(ds, params, tableName)
        End Function

        Public Function InsertSql(ByVal ds As DataSet, ByVal tableName As String) As String
            Return GetInsertSQL(ds, tableName)
        End Function

        Public Function DeleteSql(ByVal tableName As String, ByVal params As ParameterCollection) As String
            Return GetDeleteSQL(tableName, params)
        End Function

        Public Function Columns(ByVal ds As DataSet, ByVal tableName As String) As ArrayList
            Return GetColumnInfos(ds, False, tableName)
        End Function
    End Class

    Private Shared Function ScheduleData() As DataSet
        Dim ds As New DataSet()
        With ds.Tables.Add("M_HtsB04")
            .Columns.Add("JimushoID", GetType(String))
            .Columns.Add("NaibuID", GetType(Integer))
            .Columns.Add("TokiriekiSogaku", GetType(Decimal))
            .Columns.Add("Total", GetType(Decimal), "TokiriekiSogaku * 2")
            .Columns.Add("RowVersion", GetType(Byte()))
            .Columns.Add("LastUpdateUserID", GetType(String))
            .Columns.Add("LastUpdateTime", GetType(Date))
        End With
        Return ds
    End Function

    Private Shared Function ClientKeys() As DacBase.ParameterCollection
        Dim params As New DacBase.ParameterCollection()
        params.Add("@JimushoID")
        params.Add("@NaibuID")
        Return params
    End Function

    ''' <summary>
    ''' The select reads every stored column of the table (not the computed one) from the year's table,
    ''' one condition per parameter, and ends in a space so ORDER BY can follow.
    ''' </summary>
    <Fact>
    Public Sub SelectSql_ReadsStoredColumnsOfTheYearTableByTheKeys()
        Dim sql As String = New SqlOf().SelectSql(ScheduleData(), ClientKeys(), "M_HtsB04")

        Assert.Equal("SELECT JimushoID, NaibuID, TokiriekiSogaku, RowVersion, LastUpdateUserID, LastUpdateTime FROM M_HtsB04%NENDO% " &
                     "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ", sql)
    End Sub

    ''' <summary>The insert leaves RowVersion to the database and stamps LastUpdateTime with its clock.</summary>
    <Fact>
    Public Sub InsertSql_LeavesRowVersionOutAndStampsTheTime()
        Dim ds As DataSet = ScheduleData()
        Dim probe As New SqlOf()

        Assert.Equal("INSERT INTO M_HtsB04%NENDO% (JimushoID, NaibuID, TokiriekiSogaku, LastUpdateUserID, LastUpdateTime) " &
                     "VALUES (@JimushoID, @NaibuID, @TokiriekiSogaku, @LastUpdateUserID, GETDATE()) ", probe.InsertSql(ds, "M_HtsB04"))
        Assert.Equal(New Object() {"@JimushoID", "@NaibuID", "@TokiriekiSogaku", "@LastUpdateUserID", "@LastUpdateTime"},
                     probe.Columns(ds, "M_HtsB04").ToArray())
    End Sub

    <Fact>
    Public Sub DeleteSql_DeletesTheClientsRowsOfTheYearTable()
        Assert.Equal("DELETE FROM M_HtsB04%NENDO% WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ",
                     New SqlOf().DeleteSql("M_HtsB04", ClientKeys()))
    End Sub

    <Fact>
    Public Sub SelectSql_NamingATableTheDataSetLacks_Throws()
        Assert.Throws(Of ArgumentException)(Sub() Call New SqlOf().SelectSql(ScheduleData(), ClientKeys(), "M_HtsB05"))
    End Sub

    ''' <summary>
    ''' As a logic class saves a schedule: delete the client's rows and insert the new ones in one transaction,
    ''' with the data version of the user context (2025 fills %NENDO%). Reading back without a version takes the
    ''' program's SubSystemVersion setting, so it reaches the same year's table.
    ''' </summary>
    <Fact>
    Public Sub B02MeisaiDac_WritesReadsAndDeletesTheClientsRows()
        Const jimushoID As String = "0001"
        Const naibuID As Integer = 1
        Dim dac As New HtsB02MeisaiDac()

        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Dim trans As SqlTransaction = con.BeginTransaction()
            dac.DeleteInfo(jimushoID, naibuID, con, trans, 2025)
            Dim ds As DataSet = dac.SelectInfo(jimushoID, naibuID, con, trans, 2025)
            Dim table As DataTable = ds.Tables("M_HtsB02Meisai")
            Assert.Equal(0, table.Rows.Count)
            For meisaiID As Integer = 1 To 2
                Dim row As DataRow = table.NewRow()
                row("JimushoID") = jimushoID
                row("NaibuID") = naibuID
                row("MeisaiID") = meisaiID
                row("KabunushiName") = "株主" & meisaiID
                row("JuniKabushikiSu") = 100 * meisaiID
                table.Rows.Add(row)
            Next
            Assert.Equal(2, dac.InsertInfo(ds, con, trans, 2025, "user01"))
            trans.Commit()
        End Using

        Dim stored As DataTable = dac.SelectInfo(jimushoID, naibuID).Tables("M_HtsB02Meisai")
        Assert.Equal(2, stored.Rows.Count)
        Assert.Equal("株主2", CStr(stored.Rows(1)("KabunushiName")))
        Assert.Equal(200D, CDec(stored.Rows(1)("JuniKabushikiSu")))
        Assert.Equal("user01", CStr(stored.Rows(0)("LastUpdateUserID")))

        Assert.Equal(2, dac.DeleteInfo(jimushoID, naibuID, Nothing, Nothing, 2025))
        Assert.Equal(0, dac.SelectInfo(jimushoID, naibuID, Nothing, Nothing, 2025).Tables(0).Rows.Count)
    End Sub

    ''' <summary>
    ''' The client master is one table for all years (no %NENDO%): what the Dac inserts its select reads back, with
    ''' the row stamp the database gives (RowVersion is never written by the insert).
    ''' </summary>
    <Fact>
    Public Sub KeiriTantoshaDac_WritesTheClientMasterTableTheSelectReads()
        Dim dac As New CmmKomonsakiKeiriTantoshaDac()

        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Dim trans As SqlTransaction = con.BeginTransaction()
            Dim ds As DataSet = dac.SelectInfo("0001", 1, con, trans, 2025)
            Dim row As DataRow = ds.Tables(0).NewRow()
            row("JimushoID") = "0001"
            row("NaibuID") = 1
            row("KeiriTantoshaID") = 1
            row("KeiriTantoshaName") = "経理 花子"
            ds.Tables(0).Rows.Add(row)
            Assert.Equal(1, dac.InsertInfo(ds, con, trans, 2025, "user01"))

            Dim stored As DataTable = dac.SelectInfo("0001", 1, con, trans, 2025).Tables(0)
            Assert.Equal("経理 花子", CStr(stored.Rows.Cast(Of DataRow)().Single()("KeiriTantoshaName")))
            Assert.Equal(8, CType(stored.Rows(0)("RowVersion"), Byte()).Length)
            trans.Rollback()
        End Using
    End Sub

End Class
