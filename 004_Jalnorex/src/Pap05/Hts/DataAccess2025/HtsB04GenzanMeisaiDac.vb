' Reads, inserts and deletes the detail rows kept per office ID and internal case ID, each
' identified by GenzanMeisaiID. Unlike generated-SQL variants, the SELECT and DELETE here are
' written out by hand. The table name M_HtsB04GenzanMeisai%NENDO% is used as is, with no suffix
' rewrite. InsertInfo stamps the audit columns into the caller's rows and then hands the whole
' DataTable to a DataSet-based ExecInsert overload. Every statement keeps the %NENDO% token and
' goes to DacBase together with DataVersion. A non-null connection makes each call use the
' caller's connection and transaction.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' B04_資金計画表 減算明細のDbアクセスクラス
''' </summary>
<ClassVersionAttribute("11.3.0")> _
Public Class HtsB04GenzanMeisaiDac
    Inherits DacBase
    Implements IHtsDac

#Region "Public プロパティ"
    ''' <summary>
    ''' Data層でのメソッドの戻り値・引数に使われるDataSetのタイプIDを返します
    ''' </summary>
    ''' <returns>DataSetのタイプID</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            ' Same text as the Data2025 class name HtsB04GenzanMeisaiData.
            Return "HtsB04GenzanMeisaiData"
        End Get
    End Property

#End Region

#Region "Public メソッド"

    ''' <summary>
    ''' 入力されたキーに対応する情報をデータベースから取得します
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">案件内部ID</param>
    ''' <returns>取得結果を格納した DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Int32, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

        ' The hand-written statement has @JimushoID and @NaibuID placeholders, which are bound
        ' here by name.
        Dim StrSQL As String = SelectSQL()
        Dim Params As New ParameterCollection
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' A null connection selects the overload without one; otherwise the caller's connection
        ' and transaction are passed straight through.
        If con Is Nothing Then
            Return ExecSelect(StrSQL, Params, AddressOf GetHtsB04GenzanMeisai, DataVersion)
        Else
            Return ExecSelect(con, trans, StrSQL, Params, AddressOf GetHtsB04GenzanMeisai, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 入力されたDataSetの内容を新しいレコードとしてデータベースに書き込みます
    ''' </summary>
    ''' <param name="ds">データを含んだDataSet</param>
    ''' <returns>登録件数</returns>
    ''' <remarks></remarks>
    Public Overloads Function InsertInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        ' The caller's DataRows are changed in place, so the caller's DataSet keeps the stamped
        ' values after the call. The table must have LastUpdateUserID and LastUpdateTime columns,
        ' or the DataRow indexer throws. A missing M_HtsB04GenzanMeisai table makes ds.Tables
        ' return Nothing.
        For Each row As DataRow In ds.Tables("M_HtsB04GenzanMeisai").Rows
            row("LastUpdateUserID") = UserID
            ' Now is local time, and it is read separately for each row, so rows in one call can
            ' differ by the time taken to loop.
            row("LastUpdateTime") = Now
        Next

        ' The first name selects the DataTable in ds, and the second is the database table that
        ' still carries %NENDO%. The row count comes from ExecInsert.
        If con Is Nothing Then
            Return ExecInsert(ds, "M_HtsB04GenzanMeisai", "M_HtsB04GenzanMeisai%NENDO%", DataVersion)
        Else
            Return ExecInsert(ds, "M_HtsB04GenzanMeisai", "M_HtsB04GenzanMeisai%NENDO%", con, trans, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' 入力されたキーに対応する情報をデータベースから削除します
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">案件内部ID</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Int32, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

        Dim Params As New ParameterCollection
        Dim StrSQL As String = ""

        ' Removes every detail row for the office and case pair, whatever its GenzanMeisaiID.
        StrSQL += "DELETE FROM M_HtsB04GenzanMeisai%NENDO% "
        StrSQL += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(StrSQL, Params, DataVersion)
        Else
            Return ExecDelete(con, trans, StrSQL, Params, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 情報を取得するためのSELECT文を返します
    ''' </summary>
    ''' <returns>SELECT文</returns>
    ''' <remarks></remarks>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

        Dim StrSQL As String = ""

        StrSQL += "SELECT JimushoID, NaibuID, "
        ' The column list is fixed here, so a column added to the table is not read until it is
        ' listed. RowVersion is read but not written by InsertInfo in this class.
        StrSQL += "GenzanMeisaiID, GenzanMeisaiKbn, GenzanMeisaiSogaku, GenzanMeisaiRyuho, GenzanMeisaiShagaiKbn, GenzanMeisaiShagaiKingaku, GenzanMeisaiTenkiKbn, RowVersion, LastUpdateUserID, LastUpdateTime "
        StrSQL += "FROM  M_HtsB04GenzanMeisai%NENDO% "
        StrSQL += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        ' Sorting by GenzanMeisaiID as well returns the details of one case in ID order, for
        ' example IDs 1, 2, 3.
        StrSQL += "ORDER BY JimushoID, NaibuID, GenzanMeisaiID"

        Return StrSQL

    End Function

#End Region

#Region "Private メソッド"

    ''' <summary>
    ''' DBから取得した結果を詰める空のDataSetの型を返します
    ''' （デリゲート関数）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetHtsB04GenzanMeisai() As DataSet

        ' The table is named M_HtsB04GenzanMeisai, the same name InsertInfo passes to ExecInsert.
        Dim returnDs As New DataSet
        returnDs.Tables.Add("M_HtsB04GenzanMeisai")

        Return returnDs

    End Function

#End Region


End Class
End Namespace
