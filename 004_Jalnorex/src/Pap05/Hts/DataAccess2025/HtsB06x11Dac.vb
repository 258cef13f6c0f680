' Stores and fetches M_HtsB06x11 rows for a JimushoID and NaibuID pair through the IHtsDac
' members, building SQL with the DacBase generators. After generation, every select, insert and
' delete statement has M_HtsB06x11%NENDO% rewritten to M_HtsB06x11x%NENDO%, so all three address
' the same physical table name. SelectInfo depends on SelectSQL for its text and on
' GetStrongTypeDataSet for the typed HtsB06x11Data that receives the rows. InsertInfo sends one
' INSERT per dataset row with a shared parameter set. When con is Nothing each call runs
' standalone; otherwise it joins the caller's con and trans.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' 改修影響調査書類
''' </summary>
<ClassVersion("11.4.0")> _
Public Class HtsB06x11Dac

    Inherits DacBase

    Implements IHtsDac

#Region "定数定義"
    ''' <summary>
    ''' テーブル名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TableName As String = "M_HtsB06x11"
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
            ' This must stay equal to the class name created in GetStrongTypeDataSet.
            Return "HtsB06x11Data"
        End Get
    End Property
#End Region

#Region "改修影響調査検索"
    ''' <summary>
    ''' 改修影響調査検索
    ''' </summary>
    ''' <param name="JimushoID">Cifs</param> 
    ''' <param name="NaibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks>関連付け対象改修影響検索を行う。</remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet _
                                                       Implements IHtsDac.SelectInfo

        ' The text comes from the public SelectSQL, so any change to the ORDER BY or the table
        ' rewrite there affects this search too.
        Dim strSQL As String = SelectSQL()
        Dim prmValue As New ParameterCollection

        prmValue.Add("@JimushoID", JimushoID)
        prmValue.Add("@NaibuID", NaibuID)

        ' This branch only checks con. A non-Nothing con with a Nothing trans still takes the
        ' second overload.
        If con Is Nothing Then
            Return ExecSelect(strSQL, prmValue, AddressOf GetStrongTypeDataSet, DataVersion)
        Else
            ' The delegate lets ExecSelect create the HtsB06x11Data container itself; no instance
            ' is built here.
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
        ' Unlike the HtsB06x10 DAC, the table's CaseSensitive flag is left at its default.
        Dim Ds As New HtsB06x11Data
        Return Ds
    End Function
#End Region

#Region "改修影響調査の登録"
    ''' <summary>
    ''' 改修影響調査の登録
    ''' </summary>
    ''' <param name="ds">データセット</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">UserId</param>
    ''' <returns>件数</returns>
    ''' <remarks>改修影響調査改修影響調査登録を行う。</remarks>
    Public Function InsertInfo(ByVal ds As DataSet, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0,
                              Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

        Dim prmValue As New ParameterCollection
        Dim columns As ArrayList
        ' GetInsertSQL derives the column list from ds, so the statement covers the columns of the
        ' table as the caller supplied it.
        Dim strsql As String = GetInsertSQL(ds, TableName)

        ' This inserts the x after the table name: M_HtsB06x11%NENDO% becomes M_HtsB06x11x%NENDO%,
        ' and the token is kept.
        strsql = strsql.Replace("M_HtsB06x11%NENDO%", "M_HtsB06x11x%NENDO%")
        columns = Me.GetColumnInfos(ds, False, TableName)

        ' The parameter set is declared once, before any row is read. LastUpdateTime is excluded
        ' in any letter case.
        For Each columnName As String In columns
            If columnName.ToUpper() <> "@LASTUPDATETIME" Then
                prmValue.Add(columnName)
            End If
        Next

        Dim Row As System.Data.DataRow
        Dim cnt As Integer = 0
        ' A missing M_HtsB06x11 table in ds makes the loop fail. An empty table returns 0 without
        ' touching the database.
        For Each Row In ds.Tables(TableName).Rows
            For Each columnName As String In columns
                If columnName.ToUpper() = "@LASTUPDATEUSERID" Then
                    ' Every inserted row is stamped with the UserId argument regardless of the
                    ' row's own value.
                    prmValue.Item(columnName).Value = UserId
                ElseIf columnName.ToUpper() = "@LASTUPDATETIME" Then
                    'DBの現在日時を利用するため、パラメータに値を設定しない
                Else
                    ' The parameter name minus its "@" gives the row column, so "@JimushoID" reads
                    ' Row("JimushoID").
                    prmValue.Item(columnName).Value = Row(columnName.Replace("@", ""))
                End If
            Next

            If con Is Nothing Then
                ' Each row becomes a separate INSERT. The counts add up, so two rows give 2 when
                ' each inserts one record.
                cnt = cnt + ExecInsert(strsql, prmValue, DataVersion)
            Else
                cnt = cnt + ExecInsert(con, trans, strsql, prmValue, DataVersion)
            End If
        Next
        Return cnt

    End Function
#End Region

#Region "改修影響調査の削除"
    ''' <summary>
    ''' 改修影響調査の削除
    ''' </summary>
    ''' <param name="JimushoID">Cifs</param> 
    ''' <param name="NaibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>件数</returns>
    ''' <remarks>改修影響調査の削除を行う。</remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0 _
                               ) As Integer Implements IHtsDac.DeleteInfo
        Dim prmValue As New ParameterCollection

        ' GetDeleteSQL is given this filled collection, so both keys must be added before the
        ' call.
        prmValue.Add("@JimushoID", JimushoID)
        prmValue.Add("@NaibuID", NaibuID)
        Dim strsql As String = GetDeleteSQL(TableName, prmValue)
        ' Without this rewrite the DELETE would name a different table from the one SelectSQL and
        ' InsertInfo use.
        strsql = strsql.Replace("M_HtsB06x11%NENDO%", "M_HtsB06x11x%NENDO%")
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

        ' The placeholders are only declarations that shape GetSelectSQL's output; their values
        ' are bound in SelectInfo.
        prmValue.Add("@JimushoID")
        prmValue.Add("@NaibuID")
        ' GetStrongTypeDataSet supplies the schema here, the same typed class that SelectInfo
        ' fills.
        strSQL.Append(GetSelectSQL(GetStrongTypeDataSet(), prmValue, TableName))
        ' The result is sorted by JimushoID, then NaibuID.
        strSQL.Append("ORDER BY JimushoID, NaibuID")

        ' The replacement happens in the builder itself, so the rewritten name is what ToString
        ' returns.
        strSQL.Replace("M_HtsB06x11%NENDO%", "M_HtsB06x11x%NENDO%")
        Return strSQL.ToString()
    End Function
#End Region

End Class
End Namespace
