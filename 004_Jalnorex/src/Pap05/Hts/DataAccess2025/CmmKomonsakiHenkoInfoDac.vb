' Reads, inserts and deletes change-history rows of M_CmmKomonsakiHenkoInfo for one JimushoID and
' NaibuID pair. It implements IHtsDac through the DacBase helpers. SelectInfo binds both keys into
' the fixed text from SelectSQL, and DeleteInfo removes rows under the same condition. InsertInfo
' builds its INSERT once with a StringBuilder, converts it to a string and runs it once per
' DataRow. It copies ten row columns and sets the audit user and time from its arguments. The
' connection argument decides, as in the sibling classes, whether the helpers' own connection or
' the caller's connection and transaction is used.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' 顧問先変更情報マスタデータアクセスクラス
    ''' </summary>
    <ClassVersionAttribute("11.3.0")> _
    Public Class CmmKomonsakiHenkoInfoDac
        Inherits DacBase
        Implements IHtsDac

#Region " インターフェース定義 "

        ''' <summary>DataSet定義体のファイル名称(拡張子なし)を設定します。</summary>
        ''' <value>DataSet定義体のファイル名称(拡張子なし)</value>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "CmmKomonsakiHenkoInfoData"
            End Get
        End Property

        ''' <summary>
        ''' データ取得
        ''' </summary>
        ''' <param name="JimushoID">JimushoID</param>
        '''  <param name="NaibuID">NaibuID</param>
        ''' <param name="con">SQL Connection</param>
        ''' <param name="trans">SQL Transaction</param>
        ''' <param name="DataVersion">Data Version</param>
        ''' <returns>DataSet</returns>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim sql As String = SelectSQL()
            Dim Param As New DacBase.ParameterCollection
            Param.Add("@JimushoID", JimushoID)
            ' Binds the two keys that the WHERE clause of SelectSQL expects, with NaibuID as an
            ' Integer.
            Param.Add("@NaibuID", NaibuID)
            If (con Is Nothing) Then
                Return ExecSelect(sql, Param, AddressOf GetCmmKomonsakiHenkoInfo, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, Param, AddressOf GetCmmKomonsakiHenkoInfo, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 顧問先変更情報マスタDataSet作成
        ''' </summary>
        ''' <returns>DataSet:顧問先変更情報マスタDataSet</returns>
        Private Function GetCmmKomonsakiHenkoInfo() As DataSet
            Dim ds As New DataSet
            Dim dt As DataTable
            ' A single table named M_CmmKomonsakiHenkoInfo is added with no columns defined here;
            ' InsertInfo reads rows under the same name.
            dt = ds.Tables.Add("M_CmmKomonsakiHenkoInfo")
            Return ds
        End Function

        ''' <summary>
        ''' データ登録
        ''' </summary>
        ''' <param name="ds">DataSet</param>
        '''<param name="con">SQL Connection</param>
        ''' <param name="trans">SQL Transaction</param>
        ''' <param name="DataVersion">Data Version</param>
        ''' <returns>Insertされた件数</returns>
        Public Function InsertInfo(ByVal ds As DataSet, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim Param As New DacBase.ParameterCollection
            ' The builder only assembles the statement; it is converted once below, so the loop
            ' does not rebuild the text per row.
            Dim sql As New System.Text.StringBuilder
            sql.Append("INSERT INTO M_CmmKomonsakiHenkoInfo ")
            sql.Append("   ( JimushoID, NaibuID, ")
            ' Field1 to Field5 and HenkoDate are copied from the row exactly as stored;
            ' RowVersion, which SelectSQL returns, is not inserted.
            sql.Append("HenkoInfoKbn, HenkoRirekiID, Field1, Field2, Field3, Field4, Field5, HenkoDate, LastUpdateUserID, ")
            sql.Append("LastUpdateTime) ")
            sql.Append("VALUES    ( @JimushoID, @NaibuID, ")
            sql.Append("@HenkoInfoKbn, @HenkoRirekiID, @Field1, @Field2, @Field3, @Field4, @Field5, @HenkoDate, @LastUpdateUserID, ")
            sql.Append("@LastUpdateTime) ")

            ' Every ExecInsert call receives this same string, while only the parameter values
            ' change from row to row.
            Dim strSQL As String = sql.ToString()

            ' Twelve parameters, one for each column in the INSERT lists, declared without values
            ' and filled per row.
            Param.Add("@JimushoID")
            Param.Add("@NaibuID")
            Param.Add("@HenkoInfoKbn")
            Param.Add("@HenkoRirekiID")
            Param.Add("@Field1")
            Param.Add("@Field2")
            Param.Add("@Field3")
            Param.Add("@Field4")
            Param.Add("@Field5")
            Param.Add("@HenkoDate")
            Param.Add("@LastUpdateUserID")
            Param.Add("@LastUpdateTime")

            ' Sum of the ExecInsert results; 0 when the table has no rows, in which case no
            ' statement is sent.
            Dim RecordCnt As Integer = 0
            ' If ds has no table of this name, Tables returns Nothing and the loop throws before
            ' any insert.
            For Each row As DataRow In ds.Tables("M_CmmKomonsakiHenkoInfo").Rows
                Param.Items("@JimushoID").Value = row("JimushoID")
                Param.Items("@NaibuID").Value = row("NaibuID")
                Param.Items("@HenkoInfoKbn").Value = row("HenkoInfoKbn")
                ' HenkoInfoKbn and HenkoRirekiID are the columns SelectSQL sorts on after the two
                ' keys, so they are copied as given and not generated here.
                Param.Items("@HenkoRirekiID").Value = row("HenkoRirekiID")
                Param.Items("@Field1").Value = row("Field1")
                Param.Items("@Field2").Value = row("Field2")
                Param.Items("@Field3").Value = row("Field3")
                Param.Items("@Field4").Value = row("Field4")
                Param.Items("@Field5").Value = row("Field5")
                Param.Items("@HenkoDate").Value = row("HenkoDate")
                ' The argument replaces any user stored in the row, so all rows of one call share
                ' one user.
                Param.Items("@LastUpdateUserID").Value = UserID
                ' Read per row on the client clock, so the times within one call can differ
                ' slightly.
                Param.Items("@LastUpdateTime").Value = System.DateTime.Now
                ' con is the same on every pass; with a caller's connection, rows inserted before
                ' a failure remain subject to trans.
                If (con Is Nothing) Then
                    RecordCnt = RecordCnt + ExecInsert(strSQL, Param, DataVersion)
                Else
                    RecordCnt = RecordCnt + ExecInsert(con, trans, strSQL, Param, DataVersion)
                End If
            Next
            Return RecordCnt
        End Function

        ''' <summary>
        ''' データ削除
        ''' </summary>
        ''' <param name="JimushoID">JimushoID</param>
        '''  <param name="NaibuID">NaibuID</param>
        ''' <param name="con">SQL Connection</param>
        ''' <param name="trans">SQL Transaction</param>
        ''' <param name="DataVersion">Data Version</param>
        ''' <returns>Deleteされた件数</returns>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim Param As New DacBase.ParameterCollection
            Dim sql As String = ""
            sql &= "DELETE FROM M_CmmKomonsakiHenkoInfo "
            ' Matches exactly the rows that SelectInfo returns for the pair; nothing is removed
            ' when the pair has no rows.
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            Param.Add("@JimushoID", JimushoID)
            Param.Add("@NaibuID", NaibuID)
            If (con Is Nothing) Then
                Return ExecDelete(sql, Param, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, Param, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' データ取得用Select文作成
        ''' </summary>
        ''' <returns>データ取得用Select文</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim sql As String = ""
            sql &= "SELECT JimushoID, NaibuID, "
            sql &= "HenkoInfoKbn, HenkoRirekiID, Field1, Field2, Field3, Field4, Field5, HenkoDate, RowVersion, LastUpdateUserID, "
            sql &= "LastUpdateTime "
            sql &= "FROM  M_CmmKomonsakiHenkoInfo "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' Within the fixed key pair, rows come back ordered by HenkoInfoKbn and then
            ' HenkoRirekiID.
            sql &= "ORDER BY JimushoID, NaibuID, HenkoInfoKbn, HenkoRirekiID "
            Return sql
        End Function

#End Region

    End Class
End Namespace
