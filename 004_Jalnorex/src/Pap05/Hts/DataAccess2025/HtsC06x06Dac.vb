' Reads, inserts and deletes rows of the typed HtsC06x06Data set for one JimushoID/NaibuID pair.
' SELECT and DELETE texts come from DacBase's GetSelectSQL and GetDeleteSQL using the TableName
' constant, and each is then rewritten so that the text M_HtsC06x06%NENDO% becomes
' M_HtsC06x06x%NENDO%. InsertInfo passes that x-suffixed physical name to ExecInsert itself, so
' reads, writes and deletes meet at one physical table. The Replace calls only change text that
' contains M_HtsC06x06%NENDO% exactly; any other text passes through unchanged.
Option Explicit On 

Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' IHtsDac implementation for the typed HtsC06x06Data set, built on the DacBase SQL builders.
''' </summary>
Public Class HtsC06x06Dac
    Inherits DacBase
    Implements IHtsDac

#Region "定数"
    ''' <summary>
    ''' DataSet table name and input to the base SQL builders; the physical table adds an x.
    ''' </summary>
    Private Const TableName As String = "M_HtsC06x06"

#End Region


#Region "プロパティ"
    ''' <summary>
    ''' Literal data set type key for IHtsDac callers; nothing in this class reads it.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x06Data"
        End Get
    End Property
#End Region

#Region "データ取得"
    ''' <summary>
    ''' Gets its text from SelectSQL, so the table rewrite applies to reads as well.
    ''' </summary>
    Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet _
                    Implements IHtsDac.SelectInfo
        'SQL文取得
        Dim sql As String = SelectSQL()

        'パラメータコレクションインスタンス生成
        Dim params As New ParameterCollection

        'パラメータ設定
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)

        ' A trans passed without con is ignored, because only the second branch forwards it.
        If con Is Nothing Then
            SelectInfo = MyBase.ExecSelect(sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
        Else
            SelectInfo = MyBase.ExecSelect(con, trans, sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' Gives a new, empty typed DataSet each call, as the result container and as the schema for
    ''' GetSelectSQL.
    ''' </summary>
    Private Function GetStrongTypeDataSet() As DataSet
        Dim ds As New HtsC06x06Data
        Return ds
    End Function
#End Region

#Region "データの挿入"
    Public Function InsertInfo(ByVal ds As DataSet, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0, _
                               Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo

        Dim dr As DataRow

        ' Fails if ds has no TableName table; rows are stamped in place and Now is read once per
        ' row.
        For Each dr In ds.Tables(TableName).Rows
            dr("LastUpdateUserID") = userId
            dr("LastUpdateTime") = Now
        Next

        If con Is Nothing Then
            ' The x-suffixed physical name is given directly, matching the name the two Replace
            ' calls produce.
            InsertInfo = Me.ExecInsert(ds, TableName, "M_HtsC06x06x%NENDO%", dataVersion)
        Else
            InsertInfo = Me.ExecInsert(ds, TableName, "M_HtsC06x06x%NENDO%", con, trans, dataVersion)
        End If

    End Function
#End Region


#Region "データの削除"
    Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer _
                    Implements IHtsDac.DeleteInfo

        'パラメータコレクションインスタンス生成
        Dim params As New ParameterCollection

        'パラメータ設定
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        ' For example, generated text naming M_HtsC06x06%NENDO% becomes M_HtsC06x06x%NENDO% after
        ' the Replace that follows.
        Dim sql As String = MyBase.GetDeleteSQL(TableName, params)

        '年度はこのDAC独自の処理
        sql = sql.Replace("M_HtsC06x06%NENDO%", "M_HtsC06x06x%NENDO%")

        ' A trans passed without con is ignored, because only the second branch forwards it.
        If con Is Nothing Then
            DeleteInfo = MyBase.ExecDelete(sql, params, dataVersion)
        Else
            DeleteInfo = MyBase.ExecDelete(con, trans, sql, params, dataVersion)
        End If

    End Function


#End Region


#Region "その他メソッド"
    ''' <summary>
    ''' Public so IHtsDac callers can get the query text; the key markers come from parms, not
    ''' values.
    ''' </summary>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim sql As New StringBuilder(2000)
        Dim parms As ParameterCollection

        'パラメータコレクションインスタンス生成
        parms = New ParameterCollection
        parms.Add("@JimushoID")
        parms.Add("@NaibuID")

        ' A fresh typed DataSet, the name-only key parameters and TableName produce the base
        ' SELECT text.
        sql.Append(MyBase.GetSelectSQL(Me.GetStrongTypeDataSet, parms, TableName))
        ' Orders only by the two keys, so several rows under one pair come back in no order this
        ' clause defines.
        sql.Append("ORDER BY JimushoID, NaibuID")

        '年度はこのDAC独自の処理
        sql = sql.Replace("M_HtsC06x06%NENDO%", "M_HtsC06x06x%NENDO%")

        'SQL文戻り
        Return sql.ToString
    End Function
#End Region

End Class
End Namespace
