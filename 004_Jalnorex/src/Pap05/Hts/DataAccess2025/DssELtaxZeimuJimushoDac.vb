' Reads, inserts and deletes rows of a tax-office table keyed by JimushoID, using the DacBase
' helpers and implementing IHtsDac. SelectInfo gets its query text from SelectSQL and its empty
' result container from GetDssELtaxZeimuJimusho, which names the single table
' M_DssELtaxZeimuJimusho. InsertInfo expects that same table name in the DataSet it receives. Each
' public operation runs on the caller's connection and transaction when con is given, and
' otherwise uses the DacBase overload that takes no connection. SelectSQL reads
' M_DssELtaxZeimuJimusho2, while InsertInfo and DeleteInfo address M_DssELtaxZeimuJimusho.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' DssELtaxZeimuJimushoクラス
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersionAttribute("11.3.0")>Public Class DssELtaxZeimuJimushoDac
        Inherits DacBase
        Implements IHtsDac

#Region "プロパティ（IHtsDac）"
        ''' <summary>
        ''' DataSet型のID
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                Return "DssELtaxZeimuJimushoData"
            End Get
        End Property
#End Region

#Region "共通"
        ''' <summary>
        ''' ＳＥＬＥＣＴ
        ''' </summary>
        ''' <param name="JimushoID">抽出パラメータ：XXXXXX</param>
        ''' <param name="NaibuID">抽出パラメータ：99</param>
        ''' <param name="con">接続されているコネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">IHtsDac参照</param>
        ''' <returns>取得したデータセット</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(jimushoID As String, naibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim SQL As String = SelectSQL()
            Dim PType As New DacBase.ParameterCollection
            ' Only @JimushoID is bound, matching the single placeholder in SelectSQL. naibuID is
            ' accepted for the interface but plays no part in the query, so callers passing
            ' different NaibuID values get the same rows.
            PType.Add("@JimushoID", jimushoID)
            If con Is Nothing Then
                ' Without a connection, the connectionless ExecSelect overload is used and trans
                ' is not passed on. GetDssELtaxZeimuJimusho is handed over as a delegate, so the
                ' helper can ask for a fresh container.
                Return ExecSelect(SQL, PType, AddressOf GetDssELtaxZeimuJimusho, dataVersion)
            End If
            ' With a connection, the query runs on the caller's connection and transaction, so it
            ' can take part in a larger unit of work.
            Return ExecSelect(con, trans, SQL, PType, AddressOf GetDssELtaxZeimuJimusho, dataVersion)
        End Function

        ''' <summary>
        ''' DataSet取得用デリゲート
        ''' ※GetDataSet定義
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetDssELtaxZeimuJimusho() As DataSet
            ' A new DataSet is built on each call, so separate SelectInfo calls never share a
            ' container.
            Dim DSsELtaxZeimuJimusho As New DataSet()
            ' The table is given the same name that InsertInfo later looks up in the DataSet it
            ' receives.
            DSsELtaxZeimuJimusho.Tables.Add("M_DssELtaxZeimuJimusho")
            Return DSsELtaxZeimuJimusho
        End Function

        ''' <summary>
        ''' INSERT
        ''' </summary>
        ''' <param name="ds">追加対象データセット</param>
        ''' <param name="con">利用するコネクション</param>
        ''' <param name="trans">利用するトランザクション</param>
        ''' <param name="DataVersion">IHtsDac参照</param>
        ''' <param name="UserId">IHtsDac参照</param>
        ''' <returns>追加したレコードの件数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ds As DataSet, Optional con As SqlClient.SqlConnection = Nothing,
                                   Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0, Optional UserId As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim P As New DacBase.ParameterCollection
            Dim SQL As String = ""
            SQL &= "INSERT INTO M_DssELtaxZeimuJimusho "
            SQL &= "   ( JimushoID, ChihoKokyoCode, ZeimuJimushoCode, Todofuken, "
            SQL &= "ToriatsukaiShichoName, LastUpdateUserID, LastUpdateTime) "
            SQL &= "VALUES    ( @JimushoID, @ChihoKokyoCode, @ZeimuJimushoCode, @Todofuken, "
            SQL &= "@ToriatsukaiShichoName, @LastUpdateUserID, @LastUpdateTime) "
            ' Parameters are declared once without values and rebound for each row, so one
            ' collection serves every execution.
            P.Add("@JimushoID")
            P.Add("@ChihoKokyoCode")
            P.Add("@ZeimuJimushoCode")
            P.Add("@Todofuken")
            P.Add("@ToriatsukaiShichoName")
            P.Add("@LastUpdateUserID")
            P.Add("@LastUpdateTime")

            Dim RecordCount As Integer = 0
            ' Each DataRow produces one INSERT, and only the five listed data columns are read
            ' from it. If the DataSet has no table of this name, ds.Tables returns Nothing and the
            ' loop throws NullReferenceException. An empty table leaves RecordCount at 0 and runs
            ' nothing.
            For Each dr As DataRow In ds.Tables("M_DssELtaxZeimuJimusho").Rows
                P("@JimushoID").Value = dr("JimushoID")
                P("@ChihoKokyoCode").Value = dr("ChihoKokyoCode")
                P("@ZeimuJimushoCode").Value = dr("ZeimuJimushoCode")
                P("@Todofuken").Value = dr("Todofuken")
                P("@ToriatsukaiShichoName").Value = dr("ToriatsukaiShichoName")
                ' Audit values come from the arguments, not from the row. UserId defaults to an
                ' empty string, and Now is read separately for each row, so rows from one call can
                ' carry slightly different local times.
                P("@LastUpdateUserID").Value = UserId
                P("@LastUpdateTime").Value = Now
                If con Is Nothing Then
                    ' The counts from each ExecInsert are summed. For example, three rows each
                    ' reporting 1 give a return value of 3.
                    RecordCount += ExecInsert(SQL, P, DataVersion)
                Else
                    RecordCount += ExecInsert(con, trans, SQL, P, DataVersion)
                End If
            Next

            Return RecordCount
        End Function

        ''' <summary>
        ''' DELETE
        ''' </summary>
        ''' <param name="JimushoID">削除パラメータ:XXXXXX</param>
        ''' <param name="NaibuID">削除パラメータ:99</param>
        ''' <param name="con">利用するコネクション</param>
        ''' <param name="trans">利用するトランザクション</param>
        ''' <param name="DataVersion">IHtsDac参照</param>
        ''' <returns>削除したレコードの件数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim P As New DacBase.ParameterCollection
            Dim SQL As String = ""
            ' Removes every row for the JimushoID whatever its NaibuID, because the NaibuID
            ' argument is never used in the statement.
            SQL &= "DELETE FROM M_DssELtaxZeimuJimusho "
            SQL &= "WHERE (JimushoID = @JimushoID) "
            P.Add("@JimushoID", JimushoID)
            If con Is Nothing Then
                Return ExecDelete(SQL, P, DataVersion)
            End If
            Return ExecDelete(con, trans, SQL, P, DataVersion)
        End Function
#End Region

#Region "SQL定義"
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim SQL As String = ""
            ' ZeimokuKbn and RowVersion are read here even though InsertInfo writes neither of
            ' them.
            SQL &= "SELECT JimushoID, ChihoKokyoCode, ZeimuJimushoCode, ZeimokuKbn, Todofuken, "
            SQL &= "ToriatsukaiShichoName, RowVersion, LastUpdateUserID, LastUpdateTime "
            ' The source name carries no %NENDO% token, and it differs from the table that
            ' InsertInfo and DeleteInfo use.
            SQL &= "FROM  M_DssELtaxZeimuJimusho2 "
            SQL &= "WHERE (JimushoID = @JimushoID) "
            ' Only rows whose ZeimokuKbn equals one of the two literal codes are returned, sorted
            ' by ZeimuJimushoCode. Rows with any other code for the same JimushoID never reach
            ' SelectInfo.
            SQL &= "AND (ZeimokuKbn IN ('102', '504')) "
            SQL &= "ORDER BY ZeimuJimushoCode"
            Return SQL
        End Function
#End Region

    End Class

End Namespace
