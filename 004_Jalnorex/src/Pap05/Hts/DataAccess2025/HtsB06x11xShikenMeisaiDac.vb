' Handles M_HtsB06x11xShikenMeisai rows for a JimushoID and NaibuID pair: a sorted search into a
' typed HtsB06x11xShikenMeisaiData, a dataset-based insert and a keyed delete. Unlike the DACs
' that bind one parameter set per row, InsertInfo stamps the caller's rows with the user and the
' local time and then hands the whole dataset to DacBase.ExecInsert. No statement here rewrites
' the table name, so select, insert and delete all use M_HtsB06x11xShikenMeisai plus %NENDO%. Each
' method runs standalone without a connection and inside the caller's con and trans otherwise.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' 試験適用時のデフォルト勘定科目のDAC
''' </summary>
Public Class HtsB06x11xShikenMeisaiDac

    Inherits DacBase

    Implements IHtsDac

#Region "定数定義"
    ''' <summary>
    ''' テーブル名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TableName As String = "M_HtsB06x11xShikenMeisai"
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
            ' This name pairs with the HtsB06x11xShikenMeisaiData class built in
            ' GetStrongTypeDataSet.
            Return "HtsB06x11xShikenMeisaiData"
        End Get
    End Property
#End Region

#Region "試験適用時のデフォルト勘定科目のデータの検索"
    ''' <summary>
    ''' 試験適用時のデフォルト勘定科目のデータの検索
    ''' </summary>
    ''' <param name="jimushoID">Cifs</param> 
    ''' <param name="naibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks>試験適用時のデフォルト勘定科目の検索を行う。</remarks>
    Public Function SelectInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet _
                                                       Implements IHtsDac.SelectInfo

        ' SelectSQL already contains the ORDER BY, so this method only binds the two key values.
        Dim strSQL As String = SelectSQL()
        Dim prmValue As New ParameterCollection

        prmValue.Add("@JimushoID", jimushoID)
        prmValue.Add("@NaibuID", naibuID)

        ' A Nothing con picks the standalone overload. Otherwise con and trans go through
        ' unchanged.
        If con Is Nothing Then
            Return ExecSelect(strSQL, prmValue, AddressOf GetStrongTypeDataSet, DataVersion)
        Else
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
        ' A new typed dataset is produced on each call; ExecSelect invokes this through the
        ' delegate.
        Dim Ds As New HtsB06x11xShikenMeisaiData
        Return Ds
    End Function
#End Region

#Region "試験適用時のデフォルト勘定科目のデータの登録"
    ''' <summary>
    ''' 試験適用時のデフォルト勘定科目のデータの登録
    ''' </summary>
    ''' <param name="ds">データセット</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">UserId</param>
    ''' <returns>件数</returns>
    ''' <remarks>試験適用時のデフォルト勘定科目データを登録する。</remarks>
    Public Function InsertInfo(ByVal ds As DataSet, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0, _
                              Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        ' The caller's rows are modified in place before the insert, so after the call ds itself
        ' carries the new audit values. ds must hold a table named TableName.
        For Each Row As System.Data.DataRow In ds.Tables(TableName).Rows
            ' The UserID argument overwrites any user already set on the row, and the default ""
            ' is stored as is.
            Row.Item("LastUpdateUserID") = UserID
            ' Now() is the local clock of this process, not database time as in the HtsB06x10
            ' DAC's parameter-based insert.
            Row.Item("LastUpdateTime") = Now()
        Next

        If con Is Nothing Then
            ' The third argument names the target as M_HtsB06x11xShikenMeisai%NENDO%, which is
            ' TableName plus the token with no x inserted. The return value is whatever ExecInsert
            ' reports.
            Return ExecInsert(ds, TableName, "M_HtsB06x11xShikenMeisai%NENDO%", DataVersion)
        Else
            Return ExecInsert(ds, TableName, "M_HtsB06x11xShikenMeisai%NENDO%", con, trans, DataVersion)
        End If

    End Function
#End Region

#Region "試験適用時のデフォルト勘定科目のデータの削除"
    ''' <summary>
    ''' 試験適用時のデフォルト勘定科目のデータの削除
    ''' </summary>
    ''' <param name="jimushoID">Cifs</param> 
    ''' <param name="naibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>件数</returns>
    ''' <remarks>試験適用時のデフォルト勘定科目の削除を行う。</remarks>
    Public Function DeleteInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        ' Both keys are placed in the collection that GetDeleteSQL receives and that ExecDelete
        ' then binds.
        Dim prmValue As New ParameterCollection

        prmValue.Add("@JimushoID", jimushoID)
        prmValue.Add("@NaibuID", naibuID)
        ' No Replace follows, so the DELETE keeps the name GetDeleteSQL produced.
        Dim strsql As String = GetDeleteSQL(TableName, prmValue)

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

        prmValue.Add("@JimushoID")
        prmValue.Add("@NaibuID")
        ' The typed dataset from GetStrongTypeDataSet gives GetSelectSQL the schema to select
        ' from.
        strSQL.Append(GetSelectSQL(GetStrongTypeDataSet(), prmValue, TableName))
        ' MeisaiID is the third sort key, so detail rows of one pair come back in MeisaiID order.
        strSQL.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

        ' The generated name is returned without any rewrite, matching the untouched insert and
        ' delete.
        Return strSQL.ToString()
    End Function
#End Region

End Class
End Namespace
