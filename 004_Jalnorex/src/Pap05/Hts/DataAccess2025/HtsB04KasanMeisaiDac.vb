' Reads, inserts and deletes the detail rows kept per office ID and internal case ID, each
' identified by KasanMeisaiID. The SELECT and DELETE are hand-written against
' M_HtsB04KasanMeisai%NENDO%, with no suffix rewrite. InsertInfo writes the audit columns into the
' caller's rows and then lets a DataSet-based ExecInsert overload insert the whole DataTable.
' Every statement keeps the %NENDO% token and goes to DacBase with DataVersion. Passing a
' connection makes each call run on that connection and transaction rather than the overload
' without one.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' B04_資金計画表 加算明細のDbアクセスクラス
''' </summary>
<ClassVersionAttribute("11.3.0")> _
Public Class HtsB04KasanMeisaiDac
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
            ' Same text as the Data2025 class name HtsB04KasanMeisaiData.
            Return "HtsB04KasanMeisaiData"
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

        ' SelectSQL returns fixed text with @JimushoID and @NaibuID, and these parameters fill
        ' them by name.
        Dim StrSQL As String = SelectSQL()
        Dim Params As New ParameterCollection
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' Without a connection the overload without one runs. Otherwise the given connection and
        ' transaction, possibly Nothing, are passed through.
        If con Is Nothing Then
            Return ExecSelect(StrSQL, Params, AddressOf GetHtsB04KasanMeisai, DataVersion)
        Else
            Return ExecSelect(con, trans, StrSQL, Params, AddressOf GetHtsB04KasanMeisai, DataVersion)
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

        ' Stamping edits the caller's DataRows directly, so the caller sees the new audit values
        ' afterwards. Both audit columns must exist in M_HtsB04KasanMeisai, or the DataRow indexer
        ' throws. A DataSet without that table gives Nothing from ds.Tables.
        For Each row As DataRow In ds.Tables("M_HtsB04KasanMeisai").Rows
            row("LastUpdateUserID") = UserID
            ' Now is read once per row in local time, so rows stamped in one call may carry
            ' slightly different times.
            row("LastUpdateTime") = Now
        Next

        ' The DataTable name locates the rows in ds, and the second name, with %NENDO% still in
        ' it, is the target table. ExecInsert's result is returned as the count.
        If con Is Nothing Then
            Return ExecInsert(ds, "M_HtsB04KasanMeisai", "M_HtsB04KasanMeisai%NENDO%", DataVersion)
        Else
            Return ExecInsert(ds, "M_HtsB04KasanMeisai", "M_HtsB04KasanMeisai%NENDO%", con, trans, DataVersion)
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

        ' Deletes every detail row of the office and case pair, whatever its KasanMeisaiID.
        StrSQL += "DELETE FROM M_HtsB04KasanMeisai%NENDO% "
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
        ' The column list is fixed here, so a new table column is not read until it is added to
        ' this list. RowVersion is selected, but InsertInfo in this class never sets it.
        StrSQL += "KasanMeisaiID, KasanMeisaiKbn, KasanMeisaiSogaku, KasanMeisaiRyuho, KasanMeisaiShagaiKbn, KasanMeisaiShagaiKingaku, KasanMeisaiTenkiKbn, RowVersion, LastUpdateUserID, LastUpdateTime "
        StrSQL += "FROM  M_HtsB04KasanMeisai%NENDO% "
        StrSQL += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        ' Adding KasanMeisaiID to the sort returns one case's details in ID order, for example 1,
        ' 2, 3.
        StrSQL += "ORDER BY JimushoID, NaibuID, KasanMeisaiID"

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
    Private Function GetHtsB04KasanMeisai() As DataSet

        ' The table name M_HtsB04KasanMeisai matches the one InsertInfo passes to ExecInsert.
        Dim returnDs As New DataSet
        returnDs.Tables.Add("M_HtsB04KasanMeisai")

        Return returnDs

    End Function

#End Region


End Class
End Namespace
