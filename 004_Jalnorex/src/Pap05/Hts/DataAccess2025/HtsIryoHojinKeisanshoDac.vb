' Reads, deletes and inserts M_HtsIryoHojinKeisansho rows for one JimushoID and NaibuID, building
' both the SELECT and the DELETE text with DacBase generators instead of writing the SQL by hand.
' The typed HtsIryoHojinKeisanshoData DataSet is used twice: GetStrongTypeDataSet hands it to
' ExecSelect as the result container, and SelectSQL passes it to GetSelectSQL. Every method shares
' TableName. The con Nothing check chooses between the helpers without a connection and those that
' join the caller's transaction.
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
Public Class HtsIryoHojinKeisanshoDac
    Inherits DacBase
    Implements IHtsDac

    ''' <summary>テーブル名</summary>
    Private Const TableName As String = "M_HtsIryoHojinKeisansho"

    Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsIryoHojinKeisanshoData"
        End Get
    End Property

    Public Function SelectInfo(jimushoID As String, naibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
        Dim sql As String = SelectSQL()
        Dim Params As New ParameterCollection()
        Params.Add("@JimushoID", jimushoID)
        Params.Add("@NaibuID", naibuID)
        If con Is Nothing Then
            Return ExecSelect(sql, Params, AddressOf Me.GetStrongTypeDataSet, dataVersion)
        Else
            Return ExecSelect(con, trans, sql, Params, AddressOf Me.GetStrongTypeDataSet, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 型付きデータセットを返します。
    ''' </summary>
    Private Function GetStrongTypeDataSet() As DataSet
        ' A new instance is made on each call, so one SelectInfo result never shares tables with
        ' another.
        Dim data As New Data2025.HtsIryoHojinKeisanshoData()
        Return data
    End Function

    Public Function InsertInfo(ds As DataSet, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional dataVersion As Integer = 0, Optional userId As String = "") As Integer Implements IHtsDac.InsertInfo
        ' Overwrites the audit columns on every row of the caller's DataSet before inserting; a
        ' DataSet without a TableName table yields Nothing here and the loop fails.
        For Each r As DataRow In ds.Tables(TableName).Rows
            r("LastUpdateUserID") = userId
            r("LastUpdateTime") = Now
        Next
        If con Is Nothing Then
            Return ExecInsert(ds, TableName, "M_HtsIryoHojinKeisansho%NENDO%", dataVersion)
        Else
            Return ExecInsert(ds, TableName, "M_HtsIryoHojinKeisansho%NENDO%", con, trans, dataVersion)
        End If
    End Function

    Public Function DeleteInfo(jimushoID As String, naibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        Dim Params As New ParameterCollection()
        Params.Add("@JimushoID", jimushoID)
        Params.Add("@NaibuID", naibuID)
        ' GetDeleteSQL receives the same collection that ExecDelete later binds, so the parameter
        ' names in the text and the bound values come from one source.
        Dim sql As String = GetDeleteSQL(TableName, Params)

        If con Is Nothing Then
            Return ExecDelete(sql, Params, dataVersion)
        Else
            Return ExecDelete(con, trans, sql, Params, dataVersion)
        End If
    End Function

    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim str As New StringBuilder(2000)
        Dim Params As New ParameterCollection
        ' Names only, with no values: this collection goes to GetSelectSQL alone and is never
        ' executed; SelectInfo supplies its own valued collection.
        Params.Add("@JimushoID")
        Params.Add("@NaibuID")
        ' The generated text is followed directly by the ORDER BY clause, which sorts by
        ' JigyoYoshikiKbn because the WHERE already fixes JimushoID and NaibuID.
        str.Append(GetSelectSQL(GetStrongTypeDataSet(), Params, TableName))
        ' 順不同列はここへ追加
        str.Append("ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn")

        Return str.ToString()
    End Function

End Class
End Namespace
