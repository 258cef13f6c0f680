' Manages the M_HtsWB09x02 rows that belong to one JimushoID and NaibuID pair: it loads them into
' a typed HtsWB09x02Data set, inserts them from a data set, and deletes them by key, all through
' DacBase. Query and delete text come from the base SQL builders and then have the table name
' rewritten to the form with an x before %NENDO%. That matches the literal destination InsertInfo
' passes. Passing con makes a call run on that connection and trans; leaving it Nothing uses the
' overload without a connection.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports D = Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    Public Class HtsWB09x02Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Holds the table name in the typed data set; the database-side name used by every
        ''' statement has an x inserted before %NENDO%.
        ''' </summary>
        Private Const TableName = "M_HtsWB09x02"

        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsWB09x02Data"
            End Get
        End Property

        ''' <summary>
        ''' Returns the data set that ExecSelect fills, and its type comes from
        ''' GetStrongTypeDataSet.
        ''' </summary>
        Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            Dim sql = Me.SelectSQL()
            Dim paramList As ParameterCollection = New ParameterCollection()
            paramList.Add("@JimushoID", jimushoID)
            paramList.Add("@NaibuID", naibuID)

            ' Both branches pass the same text, parameters, factory and dataVersion; only the
            ' connection source differs.
            If con Is Nothing Then
                Return ExecSelect(sql, paramList, AddressOf Me.GetStrongTypeDataSet, dataVersion)
            Else
                Return ExecSelect(con, trans, sql, paramList, AddressOf Me.GetStrongTypeDataSet, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' Passed as a delegate here and invoked directly in SelectSQL, so each use gets its own
        ''' new instance.
        ''' </summary>
        Private Function GetStrongTypeDataSet() As System.Data.DataSet
            Return New D.HtsWB09x02Data
        End Function

        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0, Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo
            ' Stamping happens before ExecInsert, so the audit values are part of what gets
            ' written.
            For Each row As System.Data.DataRow In ds.Tables(TableName).Rows
                row("LastUpdateUserID") = userId
                row("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' The return value is whatever ExecInsert reports, passed through unchanged.
                Return ExecInsert(ds, TableName, "M_HtsWB09x02x%NENDO%", dataVersion)
            Else
                Return ExecInsert(ds, TableName, "M_HtsWB09x02x%NENDO%", con, trans, dataVersion)
            End If
        End Function


        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            ' パラメータ作成
            Dim paramList As New ParameterCollection

            ' パラメータ追加
            paramList.Add("@JimushoID", jimushoID)
            paramList.Add("@NaibuID", naibuID)

            Dim strSql As String = Me.GetDeleteSQL(TableName, paramList)
            ' Only the table name is replaced, so the WHERE text that GetDeleteSQL built from the
            ' two parameters stays as generated.
            strSql = strSql.Replace("M_HtsWB09x02%NENDO%", "M_HtsWB09x02x%NENDO%")

            If con Is Nothing Then
                Return Me.ExecDelete(strSql, paramList, dataVersion)
            Else
                Return Me.ExecDelete(con, trans, strSql, paramList, dataVersion)
            End If
        End Function


        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim strSql As New System.Text.StringBuilder(2000)
            Dim paramList = New ParameterCollection()
            paramList.Add("@JimushoID")
            paramList.Add("@NaibuID")
            strSql.Append(Me.GetSelectSQL(Me.GetStrongTypeDataSet, paramList, TableName))
            ' A sort clause ordering by JimushoID, NaibuID, then PageNumber keeps multi-page
            ' results in page order.
            strSql.Append("ORDER BY JimushoID, NaibuID, PageNumber")
            strSql = strSql.Replace("M_HtsWB09x02%NENDO%", "M_HtsWB09x02x%NENDO%")

            Return strSql.ToString()
        End Function

    End Class
End Namespace
