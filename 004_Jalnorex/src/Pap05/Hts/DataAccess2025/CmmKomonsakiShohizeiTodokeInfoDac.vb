' Reads, inserts and deletes the rows of table M_CmmKomonsakiShohizeiTodokeInfo belonging to one
' JimushoID and NaibuID pair, ordered by Renban. SelectSQL supplies the query that SelectInfo
' runs, and GetCmmKomonsakiShohizeiTodokeInfo supplies the empty data set it is read into.
' InsertInfo copies the rows of the same-named table in a caller's data set one by one and stamps
' each with the caller's UserID and the current time. DeleteInfo clears every row for the key
' pair. Each method uses the caller's connection and transaction when given, and otherwise lets
' the base class run the statement alone.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
<ClassVersionAttribute("11.3.0")> _
Public Class CmmKomonsakiShohizeiTodokeInfoDac
    Inherits DacBase
    Implements IHtsDac


    ''' <summary>
    ''' The fixed string that IHtsDac callers read to identify the typed data set for this table.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            TypeDataSetId = "CmmKomonsakiShohizeiTodokeInfoData"
        End Get
    End Property
    ''' <summary>
    ''' Select the data set using sql directly.
    ''' </summary>
    ''' <param name="JimushoID">指定されたパラメータ</param>
    ''' <param name="NaibuID">指定されたパラメータ</param>
    ''' <param name="con">Database connection</param>
    ''' <param name="trans">Sql transaction</param>
    ''' <param name="DataVersion">Version number</param>
    ''' <return>A dataset of M_CmmKomonsakiShohizeiTodokeInfo</return>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
        Dim sql As String
        Dim params As DacBase.ParameterCollection

        ' The SQL text comes from SelectSQL, and this method adds only the two key values.
        sql = SelectSQL()
        params = New DacBase.ParameterCollection
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' A Nothing connection selects the connection-less ExecSelect overload, and any trans
        ' argument is then unused; otherwise con and trans are passed through.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, params, New GetDataSet(AddressOf GetCmmKomonsakiShohizeiTodokeInfo), DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, params, New GetDataSet(AddressOf GetCmmKomonsakiShohizeiTodokeInfo), DataVersion)
        End If

    End Function
    ''' <summary>
    ''' get a empty data set.
    ''' </summary>
    ''' <returns>DataSet the empty data set</returns>
    Private Function GetCmmKomonsakiShohizeiTodokeInfo() As DataSet

        ' Provides the table name M_CmmKomonsakiShohizeiTodokeInfo and no columns; it is used only
        ' as the GetDataSet factory in SelectInfo.
        Dim ds As New DataSet

        ds.Tables.Add("M_CmmKomonsakiShohizeiTodokeInfo")

        Return ds

    End Function

    Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
        Dim sql As String
        Dim params As New DacBase.ParameterCollection
        Dim row As DataRow
        Dim effect As Integer

        sql = ""
        ' The column list mirrors SelectSQL except for RowVersion, which is read but never written
        ' here.
        sql &= "INSERT INTO M_CmmKomonsakiShohizeiTodokeInfo "
        sql &= "   ( JimushoID, NaibuID, "
        sql &= "Renban, TodokedeName, TeishutsuDate, TekiyoDate, TantoshaName, KakuninshaName, LastUpdateUserID, LastUpdateTime) "
        sql &= "VALUES    ( @JimushoID, @NaibuID, "
        sql &= "@Renban, @TodokedeName, @TeishutsuDate, @TekiyoDate, @TantoshaName, @KakuninshaName, @LastUpdateUserID, @LastUpdateTime) "


        ' Names are declared once without values; the loop assigns them per row before each
        ' ExecInsert.
        params.Add("@JimushoID")
        params.Add("@NaibuID")
        params.Add("@Renban")
        params.Add("@TodokedeName")
        params.Add("@TeishutsuDate")
        params.Add("@TekiyoDate")
        params.Add("@TantoshaName")
        params.Add("@KakuninshaName")
        params.Add("@LastUpdateUserID")
        params.Add("@LastUpdateTime")


        effect = 0
        ' Rows are inserted one statement at a time, each adding its result to effect. With no
        ' rows the loop is skipped and 0 is returned; an unknown table name makes ds.Tables return
        ' Nothing and .Rows throws.
        For Each row In ds.Tables("M_CmmKomonsakiShohizeiTodokeInfo").Rows

            ' Every column is read by name, so the row must carry all six data columns plus the
            ' keys or DataRow throws ArgumentException.
            params("@JimushoID").Value = row("JimushoID")
            params("@NaibuID").Value = row("NaibuID")
            ' Renban comes from the caller's row; no numbering is assigned here.
            params("@Renban").Value = row("Renban")
            params("@TodokedeName").Value = row("TodokedeName")
            params("@TeishutsuDate").Value = row("TeishutsuDate")
            params("@TekiyoDate").Value = row("TekiyoDate")
            params("@TantoshaName").Value = row("TantoshaName")
            params("@KakuninshaName").Value = row("KakuninshaName")
            ' The caller's UserID is written for every row in place of any LastUpdateUserID the
            ' row holds; the default is an empty string.
            params("@LastUpdateUserID").Value = UserID
            ' The local clock is read per row, so the stamps are not guaranteed to be identical
            ' across one call.
            params("@LastUpdateTime").Value = Now
            If con Is Nothing Then
                effect += ExecInsert(sql, params, DataVersion)
            Else
                effect += ExecInsert(con, trans, sql, params, DataVersion)
            End If
        Next

        ' Total of the ExecInsert results, e.g. four rows at 1 each return 4.
        Return effect

    End Function
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        Dim sql As String
        Dim params As New DacBase.ParameterCollection
        sql = ""
        sql += "DELETE FROM M_CmmKomonsakiShohizeiTodokeInfo "
        ' Every row of the key pair is removed regardless of Renban; the return is ExecDelete's
        ' result.
        sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        If con Is Nothing Then
            Return ExecDelete(sql, params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, params, DataVersion)
        End If
    End Function

    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim sql As String
        sql = ""
        sql &= "SELECT JimushoID, NaibuID, "
        ' RowVersion is included in the read so callers receive it, although InsertInfo never
        ' supplies it.
        sql &= "Renban, TodokedeName, TeishutsuDate, TekiyoDate, TantoshaName, KakuninshaName, RowVersion, LastUpdateUserID, LastUpdateTime "
        sql &= "FROM  M_CmmKomonsakiShohizeiTodokeInfo "
        sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        ' Renban ordering within the key pair gives a stable row sequence to callers of
        ' SelectInfo.
        sql &= "ORDER BY JimushoID, NaibuID, Renban "

        Return sql

    End Function

End Class
End Namespace
