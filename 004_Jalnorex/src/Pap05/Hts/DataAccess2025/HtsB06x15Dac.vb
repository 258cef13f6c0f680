' Searches, inserts and deletes M_HtsB06x15 rows for a JimushoID and NaibuID pair via IHtsDac. It
' routes every generated statement through AdjustTableName, so each one names M_HtsB06x15x%NENDO%.
' SelectInfo applies AdjustTableName once more to SelectSQL's already adjusted text, which is
' harmless because the rewrite cannot match twice. InsertInfo builds one parameter set from the
' dataset's columns, skips LastUpdateTime and stamps the caller's userId, then executes one INSERT
' per row and sums the counts. The query has no ORDER BY. Each method runs standalone without a
' connection and joins the caller's con and trans when one is given.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' 適用資料可否のDAC
''' </summary>
Public Class HtsB06x15Dac
Inherits DacBase
	Implements IHtsDac
#Region "定数定義"
    ''' <summary>
    ''' テーブル名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TableName As String = "M_HtsB06x15"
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
            ' This must match the HtsB06x15Data class created in GetStrongTypeDataSet.
            Return "HtsB06x15Data"
        End Get
    End Property
#End Region

#Region "適用資料可否_検索"
    ''' <summary>
    ''' 適用資料可否_検索
    ''' </summary>
    ''' <param name="jimushoID">Cifs</param> 
    ''' <param name="naibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks>適用資料可否の検索を行う。</remarks>
    Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) _
                                   As DataSet Implements IHtsDac.SelectInfo


        ' SelectSQL has already adjusted the name. A second pass finds no M_HtsB06x15%NENDO%,
        ' because the text now reads M_HtsB06x15x%NENDO%, so the string is unchanged.
        Dim sql As String = AdjustTableName(SelectSQL())
        Dim prm As New ParameterCollection

        prm.Add("@JimushoID", jimushoID)
        prm.Add("@NaibuID", naibuID)


        ' Only con chooses the overload. trans goes through as received, even when it is Nothing.
        If con Is Nothing Then
            Return ExecSelect(sql, prm, AddressOf GetStrongTypeDataSet, dataVersion)
        Else
            ' The delegate supplies a fresh typed HtsB06x15Data for ExecSelect to fill.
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
        Dim Ds As New HtsB06x15Data
        Return Ds
    End Function
#End Region

#Region "適用資料可否_追加"
    ''' <summary>
    ''' 適用資料可否_追加
    ''' </summary>
    ''' <param name="ds">データセット</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="dataVersion">データバージョン</param>
    ''' <param name="userId">UserId</param>
    ''' <returns>件数</returns>
    ''' <remarks>適用資料可否を新規に登録する。</remarks>
    Public Function InsertInfo(ByVal ds As System.Data.DataSet,
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0,
                               Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo

        ' The adjusted INSERT is built once and reused for every row.
        Dim sql As String = AdjustTableName(GetInsertSQL(ds, TableName))
        ' The names come back with an "@" prefix, such as "@NaibuID", and feed both the
        ' declarations and the per-row copy.
        Dim columns As ArrayList = Me.GetColumnInfos(ds, False, TableName)

        Dim prm As New ParameterCollection
        ' The check is done on the upper-cased name, so LastUpdateTime in any casing is left out
        ' of the collection.
        For Each columnName As String In columns
            If Not "@LASTUPDATETIME".Equals(columnName.ToUpper()) Then
                prm.Add(columnName)
            End If
        Next

        Dim result As Integer = 0
        ' ds must contain a TableName table. With no rows, no INSERT runs and 0 is returned.
        For Each Row As DataRow In ds.Tables(TableName).Rows

            For Each columnName As String In columns
                If "@LASTUPDATEUSERID".Equals(columnName.ToUpper()) Then
                    ' The userId argument is bound for every row, replacing whatever the row
                    ' holds.
                    prm.Item(columnName).Value = userId
                ElseIf columnName.ToUpper() = "@LASTUPDATETIME" Then
                    'DBの現在日時を利用するため、パラメータに値を設定しない
                Else
                    ' Removing "@" yields the DataRow column, so "@JimushoID" reads
                    ' Row("JimushoID").
                    prm.Item(columnName).Value = Row(columnName.Replace("@", ""))
                End If
            Next

            If con Is Nothing Then
                ' The counts add up per row, so four single-record inserts return 4.
                result = result + ExecInsert(sql, prm, dataVersion)
            Else
                result = result + ExecInsert(con, trans, sql, prm, dataVersion)
            End If
        Next

        Return result
    End Function
#End Region

#Region "適用資料可否_削除"
    ''' <summary>
    ''' 適用資料可否_削除
    ''' </summary>
    ''' <param name="jimushoID">Cifs</param> 
    ''' <param name="naibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>件数</returns>
    ''' <remarks>適用資料可否を削除する。</remarks>
    Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing,
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                               Optional ByVal dataVersion As Integer = 0) _
                                   As Integer Implements IHtsDac.DeleteInfo
        Dim prm As New ParameterCollection

        prm.Add("@JimushoID", jimushoID)
        prm.Add("@NaibuID", naibuID)
        ' The keys go into the collection before GetDeleteSQL runs, and the generated DELETE is
        ' adjusted to the x-suffixed name.
        Dim sql As String = AdjustTableName(GetDeleteSQL(TableName, prm))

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

        Dim strSQL As New System.Text.StringBuilder(2000)

        Dim prmValue As New ParameterCollection

        ' These placeholders have no values; SelectInfo binds the matching keys at run time.
        prmValue.Add("@JimushoID")
        prmValue.Add("@NaibuID")

        ' Unlike the other DACs here, no ORDER BY is appended, so rows come back in whatever order
        ' the query returns.
        strSQL.Append(AdjustTableName(GetSelectSQL(GetStrongTypeDataSet, prmValue, TableName)))

        Return strSQL.ToString()
    End Function

    ''' <summary>
    ''' This is the single point that maps M_HtsB06x15%NENDO% to M_HtsB06x15x%NENDO%. It is
    ''' idempotent, so calling it on already adjusted SQL changes nothing.
    ''' </summary>
    Private Function AdjustTableName(ByVal sql As String) As String
        Return sql.Replace("M_HtsB06x15%NENDO%", "M_HtsB06x15x%NENDO%")
    End Function
#End Region

End Class
End Namespace
