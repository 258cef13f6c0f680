' Reads, adds and removes M_HtsB06x11xUriageMeisai rows keyed by JimushoID and NaibuID through the
' IHtsDac members. SelectInfo runs the SQL from SelectSQL, ordered down to MeisaiID, and fills an
' HtsB06x11xUriageMeisaiData created by GetStrongTypeDataSet. InsertInfo writes the audit columns
' into the caller's rows and passes the dataset to the DacBase ExecInsert overload together with a
' target name. DeleteInfo binds the two keys into GetDeleteSQL's text. Table names are used as
' generated, with no x rewrite. A Nothing connection means standalone execution; otherwise the
' caller's connection and transaction are used.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' 一覧画面共通売上関連情報のDAC
''' </summary>
Public Class HtsB06x11xUriageMeisaiDac

    Inherits DacBase

    Implements IHtsDac

#Region "定数定義"
    ''' <summary>
    ''' テーブル名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TableName As String = "M_HtsB06x11xUriageMeisai"
#End Region

    '****************************************
    ' IHtsDac メンバ
    '****************************************

#Region "データセット格納"
    ''' <summary>
    ''' データセット格納
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            ' The returned text names the typed dataset class that GetStrongTypeDataSet
            ' instantiates.
            Return "HtsB06x11xUriageMeisaiData"
        End Get
    End Property
#End Region

#Region "売り上げ関連情報のデータを検索"
    ''' <summary>
    ''' 売り上げ関連情報のデータを検索
    ''' </summary>
    ''' <param name="jimushoID">Cifs</param> 
    ''' <param name="naibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks>売り上げ関連情報の検索を行う。</remarks>
    Public Function SelectInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet _
                                                       Implements IHtsDac.SelectInfo

        ' Both the column list and the sort order come from SelectSQL; only the key values are
        ' supplied here.
        Dim strSQL As String = SelectSQL()
        Dim prmValue As New ParameterCollection

        prmValue.Add("@JimushoID", jimushoID)
        prmValue.Add("@NaibuID", naibuID)

        ' Only con decides the overload. trans is passed along as given, even when it is Nothing.
        If con Is Nothing Then
            Return ExecSelect(strSQL, prmValue, AddressOf GetStrongTypeDataSet, DataVersion)
        Else
            ' ExecSelect receives the factory, not an instance, and uses it to obtain the typed
            ' container for the rows.
            Return ExecSelect(con, trans, strSQL, prmValue, AddressOf GetStrongTypeDataSet, DataVersion)
        End If
    End Function
#End Region

#Region "強い型を返す"
    ''' <summary>
    ''' 強い型を返す
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetStrongTypeDataSet() As System.Data.DataSet
        ' The table keeps its default CaseSensitive setting.
        Dim Ds As New HtsB06x11xUriageMeisaiData
        Return Ds
    End Function
#End Region

#Region "売上関連情報のデータの登録"
    ''' <summary>
    ''' 売上関連情報のデータの登録
    ''' </summary>
    ''' <param name="ds">データセット</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">UserId</param>
    ''' <returns>件数</returns>
    ''' <remarks>売上関連情報のデータを登録する。</remarks>
    Public Function InsertInfo(ByVal ds As DataSet, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0, _
                              Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        ' Iterating ds.Tables(TableName) requires the caller's dataset to contain that table. An
        ' empty table stamps nothing and still reaches ExecInsert.
        For Each Row As System.Data.DataRow In ds.Tables(TableName).Rows
            ' Each row's LastUpdateUserID is replaced by the argument, so an empty default leaves
            ' "" in every row.
            Row.Item("LastUpdateUserID") = UserID
            ' The timestamp comes from this machine's clock at loop time, so rows inserted in one
            ' call may differ slightly.
            Row.Item("LastUpdateTime") = Now()
        Next

        If con Is Nothing Then
            ' The target string is TableName followed by %NENDO%, unchanged, as in the
            ' ShikenMeisai DAC.
            Return ExecInsert(ds, TableName, "M_HtsB06x11xUriageMeisai%NENDO%", DataVersion)
        Else
            Return ExecInsert(ds, TableName, "M_HtsB06x11xUriageMeisai%NENDO%", con, trans, DataVersion)
        End If

    End Function
#End Region

#Region "売上関連情報のデータの削除"
    ''' <summary>
    ''' 売上関連情報のデータの削除
    ''' </summary>
    ''' <param name="jimushoID">Cifs</param> 
    ''' <param name="naibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>件数</returns>
    ''' <remarks>営共通売上関連情報データ一覧の削除を行う。</remarks>
    Public Function DeleteInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        Dim prmValue As New ParameterCollection

        ' GetDeleteSQL is called with this collection, so both key parameters must be present
        ' before it runs.
        prmValue.Add("@JimushoID", jimushoID)
        prmValue.Add("@NaibuID", naibuID)
        Dim strsql As String = GetDeleteSQL(TableName, prmValue)

        ' Standalone when con is Nothing; otherwise the caller's connection and transaction carry
        ' the DELETE.
        If con Is Nothing Then
            Return ExecDelete(strsql, prmValue, DataVersion)
        Else
            Return ExecDelete(con, trans, strsql, prmValue, DataVersion)
        End If

    End Function
#End Region

#Region "SQL生成"
    ''' <summary>
    ''' SQL生成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim strSQL As New System.Text.StringBuilder
        Dim prmValue As New ParameterCollection

        ' These entries have no values. They exist so that GetSelectSQL can emit matching
        ' placeholders for SelectInfo to bind.
        prmValue.Add("@JimushoID")
        prmValue.Add("@NaibuID")
        ' The schema of a fresh HtsB06x11xUriageMeisaiData drives the generated column list.
        strSQL.Append(GetSelectSQL(GetStrongTypeDataSet(), prmValue, TableName))
        ' Sorting ends on MeisaiID, giving a stable order within each JimushoID and NaibuID pair.
        strSQL.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

        Return strSQL.ToString()
    End Function
#End Region

End Class
End Namespace
