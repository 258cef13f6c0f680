' Works on table M_CmmKomonsakiShoriKbn for one JimushoID and NaibuID pair, with the select and
' the delete both narrowed to SubSystemID 'Hts' by a literal in the SQL. SelectInfo runs the
' SelectSQL text with the two key values and reads it into the empty data set from
' GetCmmKomonsakiShoriKbn. InsertInfo is not narrowed this way: it writes every row of the
' caller's table whatever its SubSystemID. The DataVersion parameter on each method goes to the
' base Exec calls, which is separate from the DataVersion column copied from each row. A passed
' connection and transaction are used when present.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' Reads, deletes and inserts one client's subsystem processing rows, keyed by JimushoID and
''' NaibuID. SelectInfo returns only the 'Hts' subsystem, and DeleteInfo likewise removes only the
''' rows of that subsystem.
''' </summary>
<ClassVersionAttribute("11.3.0")> _
Public Class CmmKomonsakiShoriKbnDac
    Inherits DacBase
    Implements IHtsDac


    ''' <summary>
    ''' The fixed string that IHtsDac callers read to identify the typed data set for this table.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            TypeDataSetId = "CmmKomonsakiShoriKbnData"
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
    ''' <return>A dataset of M_CmmKomonsakiShoriKbn</return>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
        Dim sql As String
        Dim params As DacBase.ParameterCollection

        ' SelectSQL carries the 'Hts' restriction as a literal, so only the two key values need
        ' binding here.
        sql = SelectSQL()
        params = New DacBase.ParameterCollection
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' A Nothing connection chooses the connection-less ExecSelect overload; otherwise con and
        ' trans are passed through.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, params, New GetDataSet(AddressOf GetCmmKomonsakiShoriKbn), DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, params, New GetDataSet(AddressOf GetCmmKomonsakiShoriKbn), DataVersion)
        End If

    End Function
    ''' <summary>
    ''' get a empty data set.
    ''' </summary>
    ''' <returns>DataSet the empty data set</returns>
    Private Function GetCmmKomonsakiShoriKbn() As DataSet

        ' The table M_CmmKomonsakiShoriKbn is created empty and without columns, for use as the
        ' GetDataSet factory in SelectInfo.
        Dim ds As New DataSet

        ds.Tables.Add("M_CmmKomonsakiShoriKbn")

        Return ds

    End Function

    Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
        Dim sql As String
        Dim params As New DacBase.ParameterCollection
        Dim row As DataRow
        Dim effect As Integer

        sql = ""
        sql &= "INSERT INTO M_CmmKomonsakiShoriKbn "
        sql &= "   ( JimushoID, NaibuID, "
        ' The insert lists nine data columns including SubSystemID, so rows for any subsystem can
        ' be written; RowVersion, read by SelectSQL, is not written.
        sql &= "SubSystemID, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo, DataVersion, ShorijokyoKbn, ConvertKbn, LastUpdateUserID, LastUpdateTime) "
        sql &= "VALUES    ( @JimushoID, @NaibuID, "
        sql &= "@SubSystemID, @SubSystemUseFlg, @FromJigyoNendo, @ToJigyoNendo, @DataVersion, @ShorijokyoKbn, @ConvertKbn, @LastUpdateUserID, @LastUpdateTime) "


        ' The eleven names here match the VALUES placeholders one for one; the loop assigns their
        ' values per row.
        params.Add("@JimushoID")
        params.Add("@NaibuID")
        params.Add("@SubSystemID")
        params.Add("@SubSystemUseFlg")
        params.Add("@FromJigyoNendo")
        params.Add("@ToJigyoNendo")
        params.Add("@DataVersion")
        params.Add("@ShorijokyoKbn")
        params.Add("@ConvertKbn")
        params.Add("@LastUpdateUserID")
        params.Add("@LastUpdateTime")


        effect = 0
        ' One ExecInsert per row with the shared parameter collection; an empty table returns 0,
        ' and a missing table makes ds.Tables return Nothing so .Rows throws.
        For Each row In ds.Tables("M_CmmKomonsakiShoriKbn").Rows

            params("@JimushoID").Value = row("JimushoID")
            params("@NaibuID").Value = row("NaibuID")
            ' SubSystemID is taken from the row as is; nothing here restricts it to 'Hts', unlike
            ' SelectSQL and DeleteInfo.
            params("@SubSystemID").Value = row("SubSystemID")
            params("@SubSystemUseFlg").Value = row("SubSystemUseFlg")
            params("@FromJigyoNendo").Value = row("FromJigyoNendo")
            params("@ToJigyoNendo").Value = row("ToJigyoNendo")
            ' The row's DataVersion column value is stored in the table; the method's DataVersion
            ' argument is used only for the ExecInsert call below.
            params("@DataVersion").Value = row("DataVersion")
            params("@ShorijokyoKbn").Value = row("ShorijokyoKbn")
            params("@ConvertKbn").Value = row("ConvertKbn")
            ' The caller's UserID replaces any LastUpdateUserID in the row, with an empty string
            ' when none is passed.
            params("@LastUpdateUserID").Value = UserID
            ' The local clock is read again for each row.
            params("@LastUpdateTime").Value = Now
            If con Is Nothing Then
                ' The method argument DataVersion, not the row column, goes to the base insert.
                effect += ExecInsert(sql, params, DataVersion)
            Else
                effect += ExecInsert(con, trans, sql, params, DataVersion)
            End If
        Next

        ' Sum of the per-row results, e.g. one 'Hts' row and one other row at 1 each return 2.
        Return effect

    End Function
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        Dim sql As String
        Dim params As New DacBase.ParameterCollection
        sql = ""
        sql += "DELETE FROM M_CmmKomonsakiShoriKbn "
        ' As in SelectSQL, only the 'Hts' rows of the client are removed; other subsystems'
        ' rows are kept.
        sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) AND (SubSystemID = 'Hts') "
        ' Only the two keys are bound; the subsystem value is fixed in the SQL text.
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
        ' RowVersion is read here for callers although InsertInfo never writes it.
        sql &= "SubSystemID, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo, DataVersion, ShorijokyoKbn, ConvertKbn, RowVersion, LastUpdateUserID, LastUpdateTime "
        sql &= "FROM  M_CmmKomonsakiShoriKbn "
        ' The literal 'Hts' filter means a key pair with only other subsystems yields an empty
        ' table.
        sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID)  AND (SubSystemID = 'Hts')"
        ' With the SubSystemID filter in place, the order falls back to the table's natural row
        ' key, since the filtered rows share one SubSystemID.
        sql &= "ORDER BY JimushoID, NaibuID, SubSystemID "

        Return sql

    End Function

End Class
End Namespace
