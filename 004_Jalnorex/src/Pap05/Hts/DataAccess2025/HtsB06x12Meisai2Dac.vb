' Manages M_HtsB06x12Meisai2 detail rows for one JimushoID and NaibuID pair through the IHtsDac
' members, always addressing the physical name M_HtsB06x12Meisai2x%NENDO%. SelectSQL and
' DeleteInfo reach that name by inserting an x into generated SQL. InsertInfo names it directly
' after stamping each caller row with the user and the local time and passing the dataset to
' DacBase.ExecInsert. SelectInfo returns rows sorted down to MeisaiID in a typed
' HtsB06x12Meisai2Data. Calls run standalone with no connection and inside the caller's connection
' and transaction otherwise.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' 変更判定の基となる明細２のDAC
''' </summary>
Public Class HtsB06x12Meisai2Dac
Inherits DacBase
	Implements IHtsDac
#Region "定数定義"
    ''' <summary>
    ''' テーブル名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TableName As String = "M_HtsB06x12Meisai2"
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
            ' This text pairs with the HtsB06x12Meisai2Data class that GetStrongTypeDataSet
            ' builds.
            Return "HtsB06x12Meisai2Data"
        End Get
    End Property
#End Region

#Region "変更判定の基となる明細２_検索"
    ''' <summary>
    ''' 変更判定の基となる明細２_検索
    ''' </summary>
    ''' <param name="jimushoID">Cifs</param> 
    ''' <param name="naibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks>変更判定の基となる明細２の検索を行う。</remarks>
    Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) _
                                   As DataSet Implements IHtsDac.SelectInfo


        ' All SQL shaping, meaning the rewrite and the sort, happens in SelectSQL; this method
        ' only binds @JimushoID and @NaibuID.
        Dim sql As String = SelectSQL()
        Dim prm As New ParameterCollection

        prm.Add("@JimushoID", jimushoID)
        prm.Add("@NaibuID", naibuID)


        ' A Nothing con selects the standalone overload. A supplied con is used with trans exactly
        ' as given.
        If con Is Nothing Then
            Return ExecSelect(sql, prm, AddressOf GetStrongTypeDataSet, dataVersion)
        Else
            ' Through the delegate, ExecSelect creates the typed Meisai2 dataset that it returns.
            Return ExecSelect(con, trans, sql, prm, AddressOf GetStrongTypeDataSet, dataVersion)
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
        ' A new dataset per call, so results from separate searches never share rows.
        Dim Ds As New HtsB06x12Meisai2Data
        Return Ds
    End Function
#End Region

#Region "変更判定の基となる明細２_追加"
    ''' <summary>
    ''' 変更判定の基となる明細２_追加
    ''' </summary>
    ''' <param name="ds">データセット</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="dataVersion">データバージョン</param>
    ''' <param name="userId">UserId</param>
    ''' <returns>件数</returns>
    ''' <remarks>変更判定の基となる明細２を新規に登録する。</remarks>
    Public Function InsertInfo(ByVal ds As System.Data.DataSet,
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0,
                               Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo

        ' The caller's dataset must contain the TableName table. Each row is altered in place
        ' before the insert.
        For Each Row As DataRow In ds.Tables(TableName).Rows
            ' The userId argument wins over any stored LastUpdateUserID; an omitted argument
            ' writes "".
            Row.Item("LastUpdateUserID") = userId
            ' The timestamp comes from Now() on this machine, evaluated separately for each row.
            Row.Item("LastUpdateTime") = Now()
        Next

        If con Is Nothing Then
            ' The x-suffixed target matches the names that SelectSQL and DeleteInfo produce by
            ' rewriting.
            Return ExecInsert(ds, TableName, "M_HtsB06x12Meisai2x%NENDO%", dataVersion)
        Else
            Return ExecInsert(ds, TableName, "M_HtsB06x12Meisai2x%NENDO%", con, trans, dataVersion)
        End If

    End Function
#End Region

#Region "変更判定の基となる明細２_削除"
    ''' <summary>
    ''' 変更判定の基となる明細２_削除
    ''' </summary>
    ''' <param name="jimushoID">Cifs</param> 
    ''' <param name="naibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>件数</returns>
    ''' <remarks>変更判定の基となる明細２を削除する。</remarks>
    Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) _
                                   As Integer Implements IHtsDac.DeleteInfo
        Dim prm As New ParameterCollection

        prm.Add("@JimushoID", jimushoID)
        prm.Add("@NaibuID", naibuID)
        ' GetDeleteSQL receives the two-key collection, which is why the keys are added before
        ' this line.
        Dim sql As String = GetDeleteSQL(TableName, prm)
        ' For example, M_HtsB06x12Meisai2%NENDO% in the generated DELETE becomes
        ' M_HtsB06x12Meisai2x%NENDO%.
        sql = sql.Replace("M_HtsB06x12Meisai2%NENDO%", "M_HtsB06x12Meisai2x%NENDO%")

        If con Is Nothing Then
            Return ExecDelete(sql, prm, dataVersion)
        Else
            Return ExecDelete(con, trans, sql, prm, dataVersion)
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
        ' The capacity of 2000 is only an initial size; the builder expands if the generated SQL
        ' is longer.
        Dim strSQL As New System.Text.StringBuilder(2000)
        Dim prmValue As New ParameterCollection

        prmValue.Add("@JimushoID")
        prmValue.Add("@NaibuID")
        ' The typed Meisai2 schema from GetStrongTypeDataSet determines the selected columns.
        strSQL.Append(GetSelectSQL(GetStrongTypeDataSet(), prmValue, TableName))
        ' MeisaiID as the last key orders the detail rows within each pair.
        strSQL.Append("ORDER BY JimushoID, NaibuID, MeisaiID")
        ' The rewrite is applied to the builder, whose content after this point is what gets
        ' returned.
        strSQL = strSQL.Replace("M_HtsB06x12Meisai2%NENDO%", "M_HtsB06x12Meisai2x%NENDO%")

        Return strSQL.ToString()
    End Function
#End Region

End Class
End Namespace
