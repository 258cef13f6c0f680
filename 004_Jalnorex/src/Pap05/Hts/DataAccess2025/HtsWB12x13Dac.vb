' Provides keyed select, insert and delete for M_HtsWB12x13 rows on top of DacBase, shaped by the
' typed HtsWB12x13Data set. SelectSQL generates the query text and SelectInfo executes it with
' JimushoID and NaibuID bound. DeleteInfo removes rows by the same pair using GetDeleteSQL.
' Generated select and delete text is rewritten so the table name gains an x before %NENDO%,
' matching InsertInfo's destination. When con is passed the caller's connection and transaction
' carry each statement; otherwise the connectionless overload is called.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports D = Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    Public Class HtsWB12x13Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Names the table inside the typed data set; database statements use this name with an x
        ''' before %NENDO%.
        ''' </summary>
        Private Const TableName = "M_HtsWB12x13"

        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsWB12x13Data"
            End Get
        End Property

        ''' <summary>
        ''' Builds the SQL fresh from SelectSQL on every call, then binds the two key values under
        ''' the names SelectSQL declared.
        ''' </summary>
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
        ''' Used as a factory by ExecSelect and as the schema source passed to GetSelectSQL.
        ''' </summary>
        Private Function GetStrongTypeDataSet() As System.Data.DataSet
            Return New D.HtsWB12x13Data
        End Function

        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0, Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo
            ' Each row's audit columns are set from userId and a per-row read of Now, so a long
            ' loop can leave rows with slightly different times.
            For Each row As System.Data.DataRow In ds.Tables(TableName).Rows
                row("LastUpdateUserID") = userId
                row("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                Return ExecInsert(ds, TableName, "M_HtsWB12x13x%NENDO%", dataVersion)
            Else
                ' The x-form name is passed literally, so inserts agree with the rewritten select
                ' and delete text.
                Return ExecInsert(ds, TableName, "M_HtsWB12x13x%NENDO%", con, trans, dataVersion)
            End If
        End Function


        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            ' パラメータ作成
            Dim paramList As New ParameterCollection

            ' パラメータ追加
            paramList.Add("@JimushoID", jimushoID)
            paramList.Add("@NaibuID", naibuID)

            Dim strSql As String = Me.GetDeleteSQL(TableName, paramList)
            ' Makes the delete address M_HtsWB12x13x%NENDO%; Replace changes nothing if the
            ' generated text lacks the unmapped name.
            strSql = strSql.Replace("M_HtsWB12x13%NENDO%", "M_HtsWB12x13x%NENDO%")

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
            ' Sorting by the key pair and then PageNumber returns rows page by page.
            strSql.Append("ORDER BY JimushoID, NaibuID, PageNumber")
            strSql = strSql.Replace("M_HtsWB12x13%NENDO%", "M_HtsWB12x13x%NENDO%")

            Return strSql.ToString()
        End Function

    End Class
End Namespace
