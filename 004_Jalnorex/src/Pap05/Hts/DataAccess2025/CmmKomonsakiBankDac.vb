' Reads, inserts and deletes bank information rows of M_CmmKomonsakiBank for one JimushoID and
' NaibuID pair. It implements IHtsDac on top of the DacBase helpers. SelectInfo and DeleteInfo
' bind the same two keys and use the same WHERE condition. A delete therefore removes exactly the
' set that SelectInfo returns. InsertInfo builds one parameterized INSERT and runs it once per
' DataRow, reusing a single parameter collection whose values are overwritten each pass. Every
' method uses the helper's own connection when con is Nothing, or the caller's connection and
' transaction otherwise.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' 顧問先銀行情報マスタデータアクセスクラス
    ''' </summary>
    <ClassVersionAttribute("11.3.0")> _
    Public Class CmmKomonsakiBankDac
        Inherits DacBase
        Implements IHtsDac

#Region " インターフェース定義 "

        ''' <summary>DataSet定義体のファイル名称(拡張子なし)を設定します。</summary>
        ''' <value>DataSet定義体のファイル名称(拡張子なし)</value>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "CmmKomonsakiBankData"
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
            ' NaibuID is bound as an Integer and fills the second placeholder of the WHERE clause
            ' that SelectSQL builds.
            Param.Add("@NaibuID", NaibuID)
            If (con Is Nothing) Then
                Return ExecSelect(sql, Param, AddressOf GetCmmKomonsakiBank, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, Param, AddressOf GetCmmKomonsakiBank, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 顧問先銀行情報マスタDataSet作成
        ''' </summary>
        ''' <returns>DataSet:顧問先銀行情報マスタDataSet</returns>
        Private Function GetCmmKomonsakiBank() As DataSet
            Dim ds As New DataSet
            Dim dt As DataTable
            ' The result DataSet gets one table named M_CmmKomonsakiBank with no columns defined
            ' here; InsertInfo looks its rows up under this same table name.
            dt = ds.Tables.Add("M_CmmKomonsakiBank")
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
            ' The column list and the VALUES list are kept in the same order; adding a column
            ' means changing both strings, the Param.Add list and the assignments in the loop.
            sql &= "INSERT INTO M_CmmKomonsakiBank "
            sql &= "   ( JimushoID, NaibuID, "
            sql &= "BankID, BankName, ShitenName, YokinShubetsu, KozaCode, LastUpdateUserID, LastUpdateTime) "
            sql &= "VALUES    ( @JimushoID, @NaibuID, "
            sql &= "@BankID, @BankName, @ShitenName, @YokinShubetsu, @KozaCode, @LastUpdateUserID, @LastUpdateTime) "

            ' Parameters are declared once without values; the loop below refills them for each
            ' row before each insert.
            Param.Add("@JimushoID")
            Param.Add("@NaibuID")
            Param.Add("@BankID")
            Param.Add("@BankName")
            Param.Add("@ShitenName")
            Param.Add("@YokinShubetsu")
            Param.Add("@KozaCode")
            Param.Add("@LastUpdateUserID")
            Param.Add("@LastUpdateTime")

            ' Accumulates what ExecInsert returns for each row; an empty table leaves it at 0 and
            ' sends no statement at all.
            Dim RecordCnt As Integer = 0
            For Each row As DataRow In ds.Tables("M_CmmKomonsakiBank").Rows
                ' Every column read here must exist in the row's table, or the indexer throws
                ' ArgumentException; DBNull values are passed on as they stand.
                Param.Items("@JimushoID").Value = row("JimushoID")
                Param.Items("@NaibuID").Value = row("NaibuID")
                Param.Items("@BankID").Value = row("BankID")
                Param.Items("@BankName").Value = row("BankName")
                Param.Items("@ShitenName").Value = row("ShitenName")
                Param.Items("@YokinShubetsu").Value = row("YokinShubetsu")
                Param.Items("@KozaCode").Value = row("KozaCode")
                ' The audit values come from the arguments, not from the row, so any
                ' LastUpdateUserID or LastUpdateTime already in ds is ignored; when UserID is
                ' omitted, its optional default is stored.
                Param.Items("@LastUpdateUserID").Value = UserID
                ' Read per row on the client clock. RowVersion is selected by SelectSQL but is not
                ' part of this INSERT.
                Param.Items("@LastUpdateTime").Value = System.DateTime.Now
                ' Tested on every pass, but con never changes inside the loop, so all rows take
                ' the same branch. If an insert fails partway, the earlier rows have already been
                ' sent; whether they remain depends on trans.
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
            sql &= "DELETE FROM M_CmmKomonsakiBank "
            ' Uses the same condition as SelectSQL, so exactly the rows that SelectInfo would
            ' return are removed.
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
            sql &= "BankID, BankName, ShitenName, YokinShubetsu, KozaCode, RowVersion, LastUpdateUserID, LastUpdateTime "
            sql &= "FROM  M_CmmKomonsakiBank "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' Within the fixed JimushoID and NaibuID, the rows come back ordered by BankID.
            sql &= "ORDER BY JimushoID, NaibuID, BankID "
            Return sql
        End Function

#End Region

    End Class
End Namespace
