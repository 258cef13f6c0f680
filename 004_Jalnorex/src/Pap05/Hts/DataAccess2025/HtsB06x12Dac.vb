' Provides IHtsDac search, insert and delete for M_HtsB06x12, keyed by JimushoID and NaibuID,
' where the physical name is always the x-suffixed M_HtsB06x12x%NENDO%. SelectSQL and DeleteInfo
' get there by rewriting generated text. InsertInfo names that target directly when it passes the
' stamped dataset to DacBase.ExecInsert. SelectInfo fills a typed HtsB06x12Data through the
' GetStrongTypeDataSet delegate. Each public method runs standalone when con is Nothing and on the
' caller's connection and transaction otherwise.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' 変更判定の基となる資料のDAC
''' </summary>
Public Class HtsB06x12Dac

    Inherits DacBase

    Implements IHtsDac

#Region "定数定義"
    ''' <summary>
    ''' テーブル名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TableName As String = "M_HtsB06x12"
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
            ' This must match the HtsB06x12Data class constructed in GetStrongTypeDataSet.
            Return "HtsB06x12Data"
        End Get
    End Property
#End Region

#Region "変更判定の基となる資料_検索"
    ''' <summary>
    ''' 変更判定の基となる資料_検索
    ''' </summary>
    ''' <param name="jimushoID">Cifs</param> 
    ''' <param name="naibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks>変更判定の基となる資料の検索を行う。</remarks>
    Public Function SelectInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet _
                                                       Implements IHtsDac.SelectInfo
        ' The query text, including the table rewrite and the ORDER BY, is taken whole from
        ' SelectSQL.
        Dim sql As String = SelectSQL()
        Dim prm As New ParameterCollection

        prm.Add("@JimushoID", jimushoID)
        prm.Add("@NaibuID", naibuID)

        ' The branch tests only con. With a connection, the given trans, possibly Nothing, is
        ' handed on.
        If con Is Nothing Then
            Return ExecSelect(sql, prm, AddressOf GetStrongTypeDataSet, dataVersion)
        Else
            ' The delegate allows ExecSelect to obtain a typed HtsB06x12Data as the result
            ' container.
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
        ' A fresh instance on each call keeps separate searches from sharing one dataset.
        Dim Ds As New HtsB06x12Data
        Return Ds
    End Function
#End Region

#Region "変更判定の基となる資料_レコード追加"
    ''' <summary>
    ''' 変更判定の基となる資料_レコード追加
    ''' </summary>
    ''' <param name="ds">データセット</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="dataVersion">データバージョン</param>
    ''' <param name="userId">UserId</param>
    ''' <returns>件数</returns>
    ''' <remarks>変更判定の基となる資料のデータを新規に登録する。</remarks>
    Public Function InsertInfo(ByVal ds As DataSet, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal dataVersion As Integer = 0, _
                              Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo

        ' ds must contain a table named TableName. Its rows are edited in place, so the caller
        ' sees the stamped values afterwards.
        For Each Row As System.Data.DataRow In ds.Tables(TableName).Rows
            ' The caller's userId overrides any value the row already carried.
            Row.Item("LastUpdateUserID") = userId
            ' The local clock sets LastUpdateTime here, rather than leaving that column out of the
            ' statement.
            Row.Item("LastUpdateTime") = Now()
        Next

        If con Is Nothing Then
            ' The x-suffixed name is given directly, so this insert reaches the same table that
            ' SelectSQL and DeleteInfo rewrite to.
            Return ExecInsert(ds, TableName, "M_HtsB06x12x%NENDO%", dataVersion)
        Else
            Return ExecInsert(ds, TableName, "M_HtsB06x12x%NENDO%", con, trans, dataVersion)
        End If
    End Function
#End Region

#Region "変更判定の基となる資料_削除"
    ''' <summary>
    ''' 変更判定の基となる資料_削除
    ''' </summary>
    ''' <param name="jimushoID">Cifs</param> 
    ''' <param name="naibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>件数</returns>
    ''' <remarks>変更判定の基となる資料を削除する。</remarks>
    Public Function DeleteInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0 _
                     ) As Integer Implements IHtsDac.DeleteInfo
        Dim prm As New ParameterCollection

        prm.Add("@JimushoID", jimushoID)
        prm.Add("@NaibuID", naibuID)
        ' Both keys are added first because GetDeleteSQL builds its text from this collection.
        Dim sql As String = GetDeleteSQL(TableName, prm)
        ' This rewrite turns M_HtsB06x12%NENDO% into M_HtsB06x12x%NENDO%. If the generated text
        ' lacked that exact substring, it would be left unchanged.
        sql = sql.Replace("M_HtsB06x12%NENDO%", "M_HtsB06x12x%NENDO%")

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
        ' The initial capacity of 2000 only pre-sizes the buffer; longer SQL still grows the
        ' builder.
        Dim strSQL As New System.Text.StringBuilder(2000)
        Dim prmValue As New ParameterCollection

        ' These valueless placeholders only shape GetSelectSQL's text; SelectInfo binds the actual
        ' keys.
        prmValue.Add("@JimushoID")
        prmValue.Add("@NaibuID")
        strSQL.Append(GetSelectSQL(GetStrongTypeDataSet, prmValue, TableName))
        ' The result is ordered by JimushoID, then NaibuID.
        strSQL.Append("ORDER BY JimushoID, NaibuID")
        ' Replace returns the same builder, so this assignment keeps strSQL pointing at the edited
        ' instance.
        strSQL = strSQL.Replace("M_HtsB06x12%NENDO%", "M_HtsB06x12x%NENDO%")
        Return strSQL.ToString()
    End Function
#End Region

End Class
End Namespace
