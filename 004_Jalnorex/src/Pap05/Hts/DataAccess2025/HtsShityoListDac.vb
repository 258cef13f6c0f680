' Reads, inserts and deletes the summary rows of M_HtsShityoList%NENDO% for one office ID and
' internal ID. It also exposes its SELECT text and dataset name so a batch loader can query it
' alongside other accessors. SelectInfo and DeleteInfo filter on the same ID pair, and InsertInfo
' writes each row of the caller's M_HtsShityoList table with its own INSERT. Every operation runs
' on the caller's connection and transaction when one is given, otherwise through the base class
' alone, and the %NENDO% token is passed to the base Exec methods together with DataVersion. A
' full replace is DeleteInfo then InsertInfo on the same transaction.
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess.DacBase
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    '''  [機能代表名]支庁報告リストデータアクセスオブジェクトクラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsShityoListDac
        Inherits DacBase
        Implements IHtsDac

        '---------------------------------------------------------------------------------------------------------------------------------
        '【プロパティメンバ】
        '---------------------------------------------------------------------------------------------------------------------------------
#Region "プロパティメンバ"
        ''' <summary>
        ''' Dataset name under which a batch loader files this accessor's rows. It differs from the
        ''' M_HtsShityoList table name that SelectInfo and InsertInfo use inside the DataSet, so the
        ''' two must not be swapped.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsShityoListData"
            End Get
        End Property
#End Region

        '---------------------------------------------------------------------------------------------------------------------------------
        '【データ操作群】
        '---------------------------------------------------------------------------------------------------------------------------------
#Region "データ操作群"

#Region "[機能代表名]支庁報告リストデータの読込み処理"
        ''' <summary>
        ''' [機能代表名]支庁報告リストデータの読込み処理
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="DataVersion">サブシステムバージョン(Default=0)</param>
        ''' <returns>読込んだ[機能代表名]支庁報告リストデータを集約したDataSetオブジェクト</returns>
        ''' <remarks>
        ''' </remarks>
        Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            ' Reuses SelectSQL, so direct reads and batched reads return the same columns and
            ' ordering, including RowVersion.
            Dim sql As String = SelectSQL()

            Dim prmb As New ParameterCollection
            prmb.Add("@JimushoID", JimushoID)
            prmb.Add("@NaibuID", NaibuID)

            ' Without a connection the base class runs the query by itself. With one, trans is
            ' passed along, so the read takes part in the caller's transaction and sees its
            ' earlier uncommitted changes.
            If con Is Nothing Then
                Return ExecSelect(sql, prmb, New GetDataSet(AddressOf GetHtsShityoList), DataVersion)
            Else
                Return ExecSelect(con, trans, sql, prmb, New GetDataSet(AddressOf GetHtsShityoList), DataVersion)
            End If
        End Function

        ''' <summary>
        ''' [機能代表名]支庁報告リストデータの作成
        ''' </summary>
        ''' <returns>作成したデータセットオブジェクト</returns>
        ''' <remarks>
        ''' </remarks>
        Private Function GetHtsShityoList() As DataSet
            ' Supplies the empty DataSet that ExecSelect receives through the GetDataSet delegate.
            ' Its single table is named M_HtsShityoList, the same name InsertInfo reads rows from,
            ' so a DataSet loaded here can be passed straight to InsertInfo.
            Dim ds As New DataSet
            ds.Tables.Add("M_HtsShityoList")

            Return ds
        End Function
#End Region

#Region "支庁報告リストデータ（指定年度）の追加処理"
        ''' <summary>
        ''' 支庁報告リストデータ（指定年度）の追加処理
        ''' </summary>
        ''' <param name="ds">追加する[機能代表名]支庁報告リストデータデータセット</param>
        ''' <param name="con">SqlConnectionオブジェクト</param>
        ''' <param name="trans">SqlTransactionオブジェクト</param>
        ''' <param name="DataVersion">サブシステムバージョン(Default=0)</param>
        ''' <returns>DB操作結果</returns>
        ''' <remarks>
        ''' </remarks>
        Public Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim prmb As New ParameterCollection

            ' The INSERT lists every column SelectSQL returns except RowVersion. Rows read by
            ' SelectInfo can therefore be inserted back without removing anything.
            Dim sql As New StringBuilder
            sql.Append("INSERT INTO M_HtsShityoList%NENDO% ")
            sql.Append("   ( JimushoID, NaibuID, ")
            sql.Append("GokeiNenzei, GokeiTyukanNofu, GokeiShinkokuNofuUp, GokeiShinkokuNofuDown, GokeiMikomiNofu, GokeiSashihikiNofuUp, GokeiSashihikiNofuDown, GokeiRaikiyoteiNofu, LastUpdateUserID, ")
            sql.Append("LastUpdateTime) ")
            sql.Append("VALUES    ( @JimushoID, @NaibuID, ")
            sql.Append("@GokeiNenzei, @GokeiTyukanNofu, @GokeiShinkokuNofuUp, @GokeiShinkokuNofuDown, @GokeiMikomiNofu, @GokeiSashihikiNofuUp, @GokeiSashihikiNofuDown, @GokeiRaikiyoteiNofu, @LastUpdateUserID, ")
            sql.Append("@LastUpdateTime) ")

            Dim insertSql As String = sql.ToString

            ' Parameters are added by name only, once. The loop below overwrites their values for
            ' each row and reuses this same collection and SQL text for every INSERT.
            prmb.Add("@JimushoID")
            prmb.Add("@NaibuID")
            prmb.Add("@GokeiNenzei")
            prmb.Add("@GokeiTyukanNofu")
            prmb.Add("@GokeiShinkokuNofuUp")
            prmb.Add("@GokeiShinkokuNofuDown")
            prmb.Add("@GokeiMikomiNofu")
            prmb.Add("@GokeiSashihikiNofuUp")
            prmb.Add("@GokeiSashihikiNofuDown")
            prmb.Add("@GokeiRaikiyoteiNofu")
            prmb.Add("@LastUpdateUserID")
            prmb.Add("@LastUpdateTime")

            Dim CntReg As Integer = 0
            ' Issues one INSERT per row, so an empty table issues none and returns 0. A DataSet
            ' without an M_HtsShityoList table makes Tables return Nothing, and Rows then throws
            ' NullReferenceException. A row lacking any listed column throws ArgumentException
            ' from the indexer.
            For Each dr As DataRow In ds.Tables("M_HtsShityoList").Rows
                prmb.Items("@JimushoID").Value = dr("JimushoID")
                prmb.Items("@NaibuID").Value = dr("NaibuID")
                prmb.Items("@GokeiNenzei").Value = dr("GokeiNenzei")
                prmb.Items("@GokeiTyukanNofu").Value = dr("GokeiTyukanNofu")
                prmb.Items("@GokeiShinkokuNofuUp").Value = dr("GokeiShinkokuNofuUp")
                prmb.Items("@GokeiShinkokuNofuDown").Value = dr("GokeiShinkokuNofuDown")
                prmb.Items("@GokeiMikomiNofu").Value = dr("GokeiMikomiNofu")
                prmb.Items("@GokeiSashihikiNofuUp").Value = dr("GokeiSashihikiNofuUp")
                prmb.Items("@GokeiSashihikiNofuDown").Value = dr("GokeiSashihikiNofuDown")
                prmb.Items("@GokeiRaikiyoteiNofu").Value = dr("GokeiRaikiyoteiNofu")

                ' The audit columns come from the arguments, not from the row, so any
                ' LastUpdateUserID already in ds is ignored. Now is read again for each row, so
                ' rows written in one call can carry slightly different times.
                prmb.Items("@LastUpdateUserID").Value = UserID
                prmb.Items("@LastUpdateTime").Value = Now

                ' Picks the connection the same way SelectInfo does. CntReg sums the counts
                ' ExecInsert returns; for example, three rows each reporting 1 give 3.
                If con Is Nothing Then
                    CntReg += ExecInsert(insertSql, prmb, DataVersion)
                Else
                    CntReg += ExecInsert(con, trans, insertSql, prmb, DataVersion)
                End If
            Next

            Return CntReg
        End Function
#End Region

#Region "[機能代表名]支庁報告リストデータの削除処理"
        ''' <summary>
        ''' [機能代表名]支庁報告リストデータの削除処理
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
            ' Removes every row for the ID pair in one statement, whatever their number, and
            ' returns what ExecDelete reports.
            Dim prmb As New ParameterCollection

            Dim sql As String = ""
            sql &= "DELETE FROM M_HtsShityoList%NENDO% "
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
            ' Used both by SelectInfo and by batch loaders that share one parameter set, so it
            ' refers only to @JimushoID and @NaibuID. RowVersion is read here but never written by
            ' InsertInfo.
            Dim sql As String = ""

            sql &= "SELECT JimushoID, NaibuID, "
            sql &= "GokeiNenzei, GokeiTyukanNofu, GokeiShinkokuNofuUp, GokeiShinkokuNofuDown, GokeiMikomiNofu, GokeiSashihikiNofuUp, GokeiSashihikiNofuDown, GokeiRaikiyoteiNofu, RowVersion, LastUpdateUserID, "
            sql &= "LastUpdateTime "
            sql &= "FROM  M_HtsShityoList%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            sql &= "ORDER BY JimushoID, NaibuID "

            Return sql
        End Function
#End Region

#End Region

    End Class
End Namespace
