' Reads, inserts and deletes the detail rows of M_HtsShityoListMeisai%NENDO% for one office ID and
' internal ID, ordered by MeisaiID. It also exposes its SELECT text and dataset name for batch
' loading. SelectInfo and DeleteInfo filter on the ID pair and choose between the base class alone
' and the caller's connection and transaction. InsertInfo stamps the audit columns into the
' caller's rows, then passes the whole M_HtsShityoListMeisai table to the base class's DataSet
' insert along with the %NENDO% target name. Calling DeleteInfo then InsertInfo on one transaction
' replaces all details for the pair.
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess.DacBase
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    '''  [機能代表名]支庁報告リスト（明細）データアクセスオブジェクトクラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsShityoListMeisaiDac
        Inherits DacBase
        Implements IHtsDac

        '---------------------------------------------------------------------------------------------------------------------------------
        '【プロパティメンバ】
        '---------------------------------------------------------------------------------------------------------------------------------
#Region "プロパティメンバ"
        ''' <summary>
        ''' Dataset name used for batch loading. It is distinct from the M_HtsShityoListMeisai table
        ''' name used inside the DataSet by SelectInfo and InsertInfo.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsShityoListMeisaiData"
            End Get
        End Property
#End Region

        '---------------------------------------------------------------------------------------------------------------------------------
        '【データ操作群】
        '---------------------------------------------------------------------------------------------------------------------------------
#Region "データ操作群"

#Region "[機能代表名]支庁報告リスト（明細）データの読込み処理"
        ''' <summary>
        ''' [機能代表名]支庁報告リスト（明細）データの読込み処理
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="DataVersion">サブシステムバージョン(Default=0)</param>
        ''' <returns>読込んだ[機能代表名]支庁報告リスト（明細）データを集約したDataSetオブジェクト</returns>
        ''' <remarks>
        ''' </remarks>
        Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            ' Reuses SelectSQL, so direct and batched reads return the same columns and the same
            ' MeisaiID ordering.
            Dim sql As String = SelectSQL()

            Dim prmb As New ParameterCollection
            prmb.Add("@JimushoID", JimushoID)
            prmb.Add("@NaibuID", NaibuID)

            ' Without a connection the base class runs the query alone. With one, trans is passed
            ' too, so the read joins the caller's transaction.
            If con Is Nothing Then
                Return ExecSelect(sql, prmb, New GetDataSet(AddressOf GetHtsShityoListMeisai), DataVersion)
            Else
                Return ExecSelect(con, trans, sql, prmb, New GetDataSet(AddressOf GetHtsShityoListMeisai), DataVersion)
            End If
        End Function

        ''' <summary>
        ''' [機能代表名]支庁報告リスト（明細）データの作成
        ''' </summary>
        ''' <returns>作成したデータセットオブジェクト</returns>
        ''' <remarks>
        ''' </remarks>
        Private Function GetHtsShityoListMeisai() As DataSet
            ' Supplies the empty DataSet that ExecSelect receives through the delegate. Its table
            ' name, M_HtsShityoListMeisai, is the source name InsertInfo hands to ExecInsert, so a
            ' DataSet read here can be inserted back directly.
            Dim ds As New DataSet
            ds.Tables.Add("M_HtsShityoListMeisai")

            Return ds
        End Function
#End Region

#Region "支庁報告リスト（明細）データ（指定年度）の追加処理"
        ''' <summary>
        ''' 支庁報告リスト（明細）データ（指定年度）の追加処理
        ''' </summary>
        ''' <param name="ds">追加する[機能代表名]支庁報告リスト（明細）データデータセット</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="DataVersion">サブシステムバージョン(Default=0)</param>
        ''' <returns>DB操作結果</returns>
        ''' <remarks>
        ''' </remarks>
        Public Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            ' Writes the audit values into the caller's own DataRows, so ds keeps this UserID and
            ' time even if the insert that follows fails. Now is read per row. The table must have
            ' LastUpdateUserID and LastUpdateTime columns, or the indexer throws
            ' ArgumentException. An empty table is left unchanged.
            For Each dr As DataRow In ds.Tables("M_HtsShityoListMeisai").Rows
                dr("LastUpdateUserID") = UserID
                dr("LastUpdateTime") = Now
            Next

            ' Unlike the summary accessor, the column list is not spelled out here. The base
            ' overload receives the whole DataSet, the source table name and the %NENDO% target
            ' name, and its count is returned unchanged.
            If con Is Nothing Then
                Return ExecInsert(ds, "M_HtsShityoListMeisai", "M_HtsShityoListMeisai%NENDO%", DataVersion)
            Else
                Return ExecInsert(ds, "M_HtsShityoListMeisai", "M_HtsShityoListMeisai%NENDO%", con, trans, DataVersion)
            End If
        End Function
#End Region

#Region "[機能代表名]支庁報告リスト（明細）データの削除処理"
        ''' <summary>
        ''' [機能代表名]支庁報告リスト（明細）データの削除処理
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="DataVersion">サブシステムバージョン(Default=0)</param>
        ''' <returns>DB操作結果</returns>
        ''' <remarks>
        ''' </remarks>
        Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            ' Removes every detail row for the ID pair, across all MeisaiID values, so a later
            ' InsertInfo of the full set leaves no stale details behind.
            Dim prmb As New ParameterCollection

            Dim sql As String = ""
            sql &= "DELETE FROM M_HtsShityoListMeisai%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            prmb.Add("@JimushoID", JimushoID)
            prmb.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, prmb, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, prmb, DataVersion)
            End If
        End Function
#End Region

#End Region

        '---------------------------------------------------------------------------------------------------------------------------------
        '【内部処理関数群】
        '---------------------------------------------------------------------------------------------------------------------------------
#Region "内部処理関数群"

#Region "SQL文文字列作成処理（SELECT文)"
        ''' <summary>
        ''' SQL文文字列作成処理（SELECT文)
        ''' </summary>
        ''' <returns>作成した文字列</returns>
        ''' <remarks>
        ''' </remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            ' The WHERE clause fixes JimushoID and NaibuID, so the MeisaiID key is what sets the
            ' order of detail rows in the result.
            Dim sql As New StringBuilder

            sql.Append("SELECT JimushoID, NaibuID, ")
            sql.Append("MeisaiID, ShichosonCode, TodofukenName, ShichosonName, HojinNofuGaku, HojinChukanNofu, HojinShinkokuNofuUp, HojinShinkokuNofuDown, HojinMikomiNofu, HojinSashihikiNofuUp, ")
            sql.Append("HojinSashihikiNofuDown, HojinRaikiyoteiNofu, HojinRaikiyoteiNofuKbn, KintoNofuGaku, KintoChukanNofu, KintoShinkokuNofuUp, KintoShinkokuNofuDown, KintoMikomiNofu, KintoSashihikiNofuUp, KintoSashihikiNofuDown, ")
            sql.Append("KintoRaikiyoteiNofu, KintoRaikiyoteiNofuKbn, ShichosonNenzei, ShichosonChukanNofu, ShichosonShinkokuNofuUp, ShichosonShinkokuNofuDown, ShichosonMikomiNofu, ShichosonSashihikiNofuUp, ShichosonSashihikiNofuDown, ShichosonRaikiyoteiNofu, ")
            sql.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
            sql.Append("FROM  M_HtsShityoListMeisai%NENDO% ")
            sql.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
            sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return sql.ToString
        End Function
#End Region

#End Region

    End Class
End Namespace
