' Handles select, insert and delete of M_HtsWB08x02 rows keyed by a JimushoID and NaibuID pair on
' top of DacBase. SelectSQL passes the typed HtsWB08x02Data set to GetSelectSQL, and SelectInfo
' fills in the two key values; DeleteInfo takes its statement from GetDeleteSQL. Both generated
' texts are rewritten so the table name gains an x before %NENDO%, matching the name InsertInfo
' gives ExecInsert. A Nothing con selects the connectionless base overload; otherwise the supplied
' connection and transaction are used.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports D = Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    Public Class HtsWB08x02Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' This is the table name in the data set, and rows are read from ds.Tables under it, while
        ''' the database name carries an extra x.
        ''' </summary>
        Private Const TableName = "M_HtsWB08x02"

        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsWB08x02Data"
            End Get
        End Property

        Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            Dim sql = Me.SelectSQL()
            Dim paramList As ParameterCollection = New ParameterCollection()
            paramList.Add("@JimushoID", jimushoID)
            paramList.Add("@NaibuID", naibuID)

            If con Is Nothing Then
                Return ExecSelect(sql, paramList, AddressOf Me.GetStrongTypeDataSet, dataVersion)
            Else
                Return ExecSelect(con, trans, sql, paramList, AddressOf Me.GetStrongTypeDataSet, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' Returns a new empty HtsWB08x02Data on each call; ExecSelect receives it as a factory
        ''' delegate.
        ''' </summary>
        Private Function GetStrongTypeDataSet() As System.Data.DataSet
            Return New D.HtsWB08x02Data
        End Function

        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0, Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo
            ' LastUpdateUserID gets userId, which is an empty string when the caller omits it, and
            ' LastUpdateTime gets Now, read separately for each row.
            For Each row As System.Data.DataRow In ds.Tables(TableName).Rows
                row("LastUpdateUserID") = userId
                row("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' The destination name is written directly in the x form, so inserts need no
                ' Replace step.
                Return ExecInsert(ds, TableName, "M_HtsWB08x02x%NENDO%", dataVersion)
            Else
                Return ExecInsert(ds, TableName, "M_HtsWB08x02x%NENDO%", con, trans, dataVersion)
            End If
        End Function

        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            ' パラメータ作成
            Dim paramList As New ParameterCollection

            ' パラメータ追加
            paramList.Add("@JimushoID", jimushoID)
            paramList.Add("@NaibuID", naibuID)

            Dim strSql As String = Me.GetDeleteSQL(TableName, paramList)
            ' Without this rewrite the delete would name M_HtsWB08x02%NENDO%, which differs from
            ' the table name InsertInfo writes to.
            strSql = strSql.Replace("M_HtsWB08x02%NENDO%", "M_HtsWB08x02x%NENDO%")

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
            ' PageNumber is the last sort key, so the pages for one key pair come back in
            ' ascending order.
            strSql.Append("ORDER BY JimushoID, NaibuID, PageNumber")
            strSql = strSql.Replace("M_HtsWB08x02%NENDO%", "M_HtsWB08x02x%NENDO%")
            Return strSql.ToString()
        End Function

    End Class
End Namespace
