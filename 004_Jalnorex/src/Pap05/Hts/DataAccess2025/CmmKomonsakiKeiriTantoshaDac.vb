' Reads, inserts and deletes the rows of table M_CmmKomonsakiKeiriTantosha for one JimushoID and
' NaibuID pair. Unlike the fixed SQL strings elsewhere in this document, its select and insert
' text are generated by the DacBase helpers GetSelectSQL, GetInsertSQL and GetColumnInfos, with
' the %NENDO% table placeholder then removed. Every public method runs on its own when no
' connection is passed, and otherwise passes the caller's connection and transaction on to the
' base class.
Imports System.Text
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
<ClassVersionAttribute("11.3.0")> _
Public Class CmmKomonsakiKeiriTantoshaDac
    Inherits DacBase
    Implements IHtsDac


    ''' <summary>
    ''' The fixed string that IHtsDac callers read to identify the typed data set this class works
    ''' with.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            TypeDataSetId = "CmmKomonsakiKeiriTantoshaData"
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
    ''' <return>A dataset of M_CmmKomonsakiKeiriTantosha</return>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
        Dim sql As String
        Dim params As DacBase.ParameterCollection

        ' The query text comes from SelectSQL, so this read and any other user of
        ' IHtsDac.SelectSQL run the same statement and ordering.
        sql = SelectSQL()
        params = New DacBase.ParameterCollection
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' With no connection the connection-less ExecSelect overload is used; otherwise con and
        ' trans are passed through so the read shares the caller's connection and transaction.
        If con Is Nothing Then
            ' GetCmmKomonsakiKeiriTantosha is handed over as the GetDataSet factory, so ExecSelect
            ' receives a data set whose table is named M_CmmKomonsakiKeiriTantosha.
            Return Me.ExecSelect(sql, params, New GetDataSet(AddressOf GetCmmKomonsakiKeiriTantosha), DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, params, New GetDataSet(AddressOf GetCmmKomonsakiKeiriTantosha), DataVersion)
        End If

    End Function
    ''' <summary>
    ''' get a empty data set.
    ''' </summary>
    ''' <returns>DataSet the empty data set</returns>
    Private Function GetCmmKomonsakiKeiriTantosha() As DataSet

        ' The table is created with a name but no columns; InsertInfo looks up this same table
        ' name in ds.Tables.
        Dim ds As New DataSet

        ds.Tables.Add("M_CmmKomonsakiKeiriTantosha")

        Return ds

    End Function

    Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
        Dim sql As String
        Dim paramName As New ArrayList
        Dim params As New DacBase.ParameterCollection

        Dim param As String
        Dim row As DataRow
        Dim col As String
        Dim effect As Integer

        ' GetInsertSQL builds the INSERT from the data set's table, and the Replace turns the
        ' %NENDO% placeholder form back into the plain table name.
        sql = GetInsertSQL(ds, "M_CmmKomonsakiKeiriTantosha").Replace("M_CmmKomonsakiKeiriTantosha%NENDO%", "M_CmmKomonsakiKeiriTantosha")
        ' These @-prefixed names drive both the parameters declared below and the per-row copy of
        ' column values.
        paramName = GetColumnInfos(ds, False, "M_CmmKomonsakiKeiriTantosha")

        For Each param In paramName
            ' ToUpper makes the test case-insensitive, so @LastUpdateTime in any casing gets no
            ' parameter.
            If param.ToUpper = "@LASTUPDATETIME" Then
                Continue For
            End If
            params.Add(param)
        Next
        effect = 0
        ' The parameter collection is built once and reused, each row overwriting the last row's
        ' values. An empty table gives 0; a table missing from ds makes ds.Tables return Nothing,
        ' and .Rows then throws.
        For Each row In ds.Tables("M_CmmKomonsakiKeiriTantosha").Rows
            For Each col In paramName
                If col.ToUpper = "@LASTUPDATEUSERID" Then
                    ' Every row receives the caller's UserID, not a value from the row; the
                    ' default is an empty string.
                    params(col).Value = UserID
                ElseIf col.ToUpper = "@LASTUPDATETIME" Then
                    ' Skipped because no parameter of that name was added to params.
                    Continue For
                Else
                    ' The column name is the parameter name without @, e.g. @KeiriTantoshaID reads
                    ' row("KeiriTantoshaID"); a column absent from the row makes DataRow throw
                    ' ArgumentException.
                    params(col).Value = row(col.Replace("@", ""))
                End If
            Next
            If con Is Nothing Then
                effect += ExecInsert(sql, params, DataVersion)
            Else
                effect += ExecInsert(con, trans, sql, params, DataVersion)
            End If
        Next

        ' The sum of the ExecInsert results, e.g. three rows each reporting 1 give 3.
        Return effect

    End Function
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        Dim sql As String
        Dim params As New DacBase.ParameterCollection
        sql = ""
        sql += "DELETE FROM M_CmmKomonsakiKeiriTantosha "
        ' One statement removes every row of the key pair; the result is whatever ExecDelete
        ' returns.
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
        Dim sql As New StringBuilder

        Dim params As New DacBase.ParameterCollection
        ' Names only: these tell GetSelectSQL which parameters the statement uses, while
        ' SelectInfo binds the values with its own collection.
        params.Add("@JimushoID")
        params.Add("@NaibuID")

        sql.Append(GetSelectSQL(New CmmKomonsakiKeiriTantoshaData, params, "M_CmmKomonsakiKeiriTantosha"))

        ' Added after the generated text so rows come back ordered by the key pair, then
        ' KeiriTantoshaID.
        sql.Append("ORDER BY JimushoID, NaibuID, KeiriTantoshaID")

        ' The same placeholder removal as in InsertInfo, done on the builder before the text is
        ' returned.
        sql.Replace("M_CmmKomonsakiKeiriTantosha%NENDO%", "M_CmmKomonsakiKeiriTantosha")


        Return sql.ToString
    End Function

End Class
End Namespace
