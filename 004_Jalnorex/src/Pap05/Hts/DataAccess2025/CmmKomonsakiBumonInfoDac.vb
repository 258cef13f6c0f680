' Reads, inserts and deletes department rows of M_CmmKomonsakiBumonInfo for one JimushoID and
' NaibuID pair. It implements IHtsDac through the DacBase helpers. SelectInfo runs the text from
' SelectSQL with both keys bound, and DeleteInfo removes rows under the identical condition.
' InsertInfo turns each DataRow of the M_CmmKomonsakiBumonInfo table into one execution of a fixed
' INSERT. It stamps the audit user and time from its arguments and returns the summed results. A
' Nothing connection sends work through the helpers' own connection; a supplied one is used
' together with the given transaction.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' 顧問先部門情報マスタデータアクセスクラス
    ''' </summary>
    <ClassVersionAttribute("11.3.0")> _
    Public Class CmmKomonsakiBumonInfoDac
        Inherits DacBase
        Implements IHtsDac

#Region " インターフェース定義 "

        ''' <summary>DataSet定義体のファイル名称(拡張子なし)を設定します。</summary>
        ''' <value>DataSet定義体のファイル名称(拡張子なし)</value>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "CmmKomonsakiBumonInfoData"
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
            ' Both keys are required by the WHERE clause of SelectSQL, so both are bound here,
            ' NaibuID as an Integer.
            Param.Add("@NaibuID", NaibuID)
            If (con Is Nothing) Then
                Return ExecSelect(sql, Param, AddressOf GetCmmKomonsakiBumonInfo, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, Param, AddressOf GetCmmKomonsakiBumonInfo, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 顧問先部門情報マスタDataSet作成
        ''' </summary>
        ''' <returns>DataSet:顧問先部門情報マスタDataSet</returns>
        Private Function GetCmmKomonsakiBumonInfo() As DataSet
            Dim ds As New DataSet
            Dim dt As DataTable
            ' A single table named M_CmmKomonsakiBumonInfo is created with no columns defined
            ' here; InsertInfo expects rows under this name.
            dt = ds.Tables.Add("M_CmmKomonsakiBumonInfo")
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
            Dim sql As String = ""
            ' The INSERT lists the six data columns and the two audit columns in matching order in
            ' both lists; RowVersion, which SelectSQL reads, is not written.
            sql &= "INSERT INTO M_CmmKomonsakiBumonInfo "
            sql &= "   ( JimushoID, NaibuID, "
            sql &= "BumonCode, BumonName, BumonLevel, CommonhiBumon, LastUpdateUserID, LastUpdateTime) "
            sql &= "VALUES    ( @JimushoID, @NaibuID, "
            sql &= "@BumonCode, @BumonName, @BumonLevel, @CommonhiBumon, @LastUpdateUserID, @LastUpdateTime) "

            ' Declared once without values, so the same collection is reused for every row; each
            ' value is overwritten before each execution.
            Param.Add("@JimushoID")
            Param.Add("@NaibuID")
            Param.Add("@BumonCode")
            Param.Add("@BumonName")
            Param.Add("@BumonLevel")
            Param.Add("@CommonhiBumon")
            Param.Add("@LastUpdateUserID")
            Param.Add("@LastUpdateTime")

            ' Sum of the ExecInsert results; with no rows in the table the loop does nothing and 0
            ' is returned.
            Dim RecordCnt As Integer = 0
            ' If ds lacks this table, Tables returns Nothing and reading Rows throws
            ' NullReferenceException before any insert.
            For Each row As DataRow In ds.Tables("M_CmmKomonsakiBumonInfo").Rows
                ' Values are copied from the row as stored, DBNull included; a missing column
                ' makes the indexer throw ArgumentException.
                Param.Items("@JimushoID").Value = row("JimushoID")
                Param.Items("@NaibuID").Value = row("NaibuID")
                Param.Items("@BumonCode").Value = row("BumonCode")
                Param.Items("@BumonName").Value = row("BumonName")
                Param.Items("@BumonLevel").Value = row("BumonLevel")
                Param.Items("@CommonhiBumon").Value = row("CommonhiBumon")
                ' The caller's UserID argument is used rather than any value in the row, so every
                ' row of one call carries the same user.
                Param.Items("@LastUpdateUserID").Value = UserID
                ' Taken from the client clock on each pass, so the times of a multi-row insert can
                ' differ slightly.
                Param.Items("@LastUpdateTime").Value = System.DateTime.Now
                ' Without con, each row runs through the helper's own connection; with con, every
                ' row runs on con inside trans, so a later failure can leave earlier rows to the
                ' fate of that transaction.
                If (con Is Nothing) Then
                    RecordCnt = RecordCnt + ExecInsert(sql, Param, DataVersion)
                Else
                    RecordCnt = RecordCnt + ExecInsert(con, trans, sql, Param, DataVersion)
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
            sql &= "DELETE FROM M_CmmKomonsakiBumonInfo "
            ' Removes exactly the key pair's rows that SelectInfo returns; a pair with no rows
            ' simply deletes nothing.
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
            sql &= "BumonCode, BumonName, BumonLevel, CommonhiBumon, RowVersion, LastUpdateUserID, LastUpdateTime "
            sql &= "FROM  M_CmmKomonsakiBumonInfo "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' Rows are sorted by BumonCode within the key pair that the WHERE clause fixes.
            sql &= "ORDER BY JimushoID, NaibuID, BumonCode "
            Return sql
        End Function

#End Region

    End Class
End Namespace
