' Reads, inserts and deletes M_HtsWB10x06 rows for one JimushoID and NaibuID pair using DacBase
' helpers and the typed HtsWB10x06Data set. SelectInfo binds the two keys to the text from
' SelectSQL, while DeleteInfo binds the same keys to a statement from GetDeleteSQL. Both
' statements have the table name rewritten to include an x before %NENDO%, the same name
' InsertInfo targets. Every public method passes dataVersion through to the base call, and it uses
' the caller's connection and transaction only when con is supplied.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports D = Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    Public Class HtsWB10x06Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' This is the data-set table name; the matching database name, with an extra x before
        ''' %NENDO%, is spelled out in InsertInfo and in the Replace calls.
        ''' </summary>
        Private Const TableName = "M_HtsWB10x06"

        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsWB10x06Data"
            End Get
        End Property

        ''' <summary>
        ''' The key pair identifies which rows are returned, and PageNumber ordering comes from
        ''' SelectSQL.
        ''' </summary>
        Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            Dim sql = Me.SelectSQL()
            Dim paramList As ParameterCollection = New ParameterCollection()
            paramList.Add("@JimushoID", jimushoID)
            paramList.Add("@NaibuID", naibuID)

            ' A Nothing con selects the overload without connection arguments, so trans is ignored
            ' in that case.
            If con Is Nothing Then
                Return ExecSelect(sql, paramList, AddressOf Me.GetStrongTypeDataSet, dataVersion)
            Else
                Return ExecSelect(con, trans, sql, paramList, AddressOf Me.GetStrongTypeDataSet, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' Creates a new HtsWB10x06Data, whose class name is the value TypeDataSetId returns.
        ''' </summary>
        Private Function GetStrongTypeDataSet() As System.Data.DataSet
            Return New D.HtsWB10x06Data
        End Function

        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0, Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo
            ' Throws if ds lacks a table named TableName, because Tables returns Nothing for an
            ' unknown name.
            For Each row As System.Data.DataRow In ds.Tables(TableName).Rows
                row("LastUpdateUserID") = userId
                row("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                Return ExecInsert(ds, TableName, "M_HtsWB10x06x%NENDO%", dataVersion)
            Else
                Return ExecInsert(ds, TableName, "M_HtsWB10x06x%NENDO%", con, trans, dataVersion)
            End If
        End Function


        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            ' パラメータ作成
            Dim paramList As New ParameterCollection

            ' パラメータ追加
            paramList.Add("@JimushoID", jimushoID)
            paramList.Add("@NaibuID", naibuID)

            Dim strSql As String = Me.GetDeleteSQL(TableName, paramList)
            ' The rewrite is needed so the delete reaches the x-form table where InsertInfo stores
            ' rows for the same key pair.
            strSql = strSql.Replace("M_HtsWB10x06%NENDO%", "M_HtsWB10x06x%NENDO%")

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
            ' Orders results by key and then PageNumber, so page 1 precedes page 2 for the same
            ' pair.
            strSql.Append("ORDER BY JimushoID, NaibuID, PageNumber")
            strSql = strSql.Replace("M_HtsWB10x06%NENDO%", "M_HtsWB10x06x%NENDO%")

            Return strSql.ToString()
        End Function

    End Class
End Namespace
