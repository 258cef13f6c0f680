' Reads, inserts and physically deletes the rows of table M_HtsC06x05x02x02x%NENDO% for one
' JimushoID and NaibuID pair, using hand-written SQL and the DacBase Exec helpers. SelectInfo runs
' the text built by SelectSQL and passes a factory that supplies an empty DataSet. InsertInfo
' walks the rows of the DataSet table M_HtsC06x05x02x02 and sends one INSERT per row. DeleteInfo
' removes every row of the key pair. Each public data method takes an optional connection and
' transaction; when con is Nothing it calls the Exec overload without them. The %NENDO% token
' stays in the SQL text because no method here substitutes it.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")>
Public Class HtsC06x05x02x02Dac
    Inherits DacBase
    Implements IHtsDac
    '
    '利用するServiceで定義
    '
    ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
        Get
            '
            '利用するDataSetの種類とする。
            'Factoryで利用する。
            '
            Return "HtsC06x05x02x02Data"
        End Get
    End Property

    '
    '読込
    '
    Public Function SelectInfo(ByVal JimushoID As String, NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Int32 = 0) As DataSet Implements IHtsDac.SelectInfo
        '
        'メイン
        '
        Dim sql = SelectSQL()
        ' Only the two key parameters are bound, and their names must match the @JimushoID and
        ' @NaibuID placeholders in the WHERE clause that SelectSQL builds.
        Dim op As New DacBase.ParameterCollection

        op.Add("@JimushoID", JimushoID)
        op.Add("@NaibuID", NaibuID)

        ' With no connection, the overload without one is called; otherwise the caller's
        ' connection and transaction are passed on, and the transaction may still be Nothing.
        If con Is Nothing Then
            ' The method is passed by AddressOf, not called here, so ExecSelect decides when the
            ' DataSet is created.
            Return ExecSelect(sql, op, AddressOf GetHtsC06x05x02x02x, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, op, AddressOf GetHtsC06x05x02x02x, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' The factory builds a DataSet that holds one table with no columns, named M_HtsC06x05x02x02
    ''' without the trailing x and %NENDO% used in the SQL table name.
    ''' </summary>
    Private Function GetHtsC06x05x02x02x() As DataSet
        '
        'テーブル作成
        '
        Dim ds As New DataSet
        ' InsertInfo reads rows from a table with this exact name, so renaming it on one side only
        ' makes ds.Tables return Nothing and the loop fail on .Rows.
        ds.Tables.Add("M_HtsC06x05x02x02")

        Return ds
    End Function
    '
    '登録
    '
    Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Int32 = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
        ' One collection is built once and reused for every row; each loop pass overwrites every
        ' value before the insert is run.
        Dim op As New ParameterCollection

        Dim sql As Text.StringBuilder = New System.Text.StringBuilder
        ' The column list and the VALUES list below are in the same order, so a column added or
        ' removed in one must be added or removed at the same position in the other.
        sql.Append("INSERT INTO M_HtsC06x05x02x02x%NENDO% ")
        sql.Append("   ( JimushoID, NaibuID, ")
        sql.Append("JigyoYoshikiKbn, FukakachiHoshuKyuyoGaku, FukakachiJunShiharaiRishiGaku, FukakachiJunShiharaiChinshakuGaku, FukakachiTannendoSonekiGaku, FukakachiGaku, ForeignHoshuKyuyoGaku, ForeignHoshuKyuyoGakuKbn, ForeignJunShiharaiRishiGaku, ForeignJunShiharaiRishiGakuKbn, ForeignJunShiharaiChinshakuGaku, ")
        sql.Append("ForeignJunShiharaiChinshakuGakuKbn, ForeignTannendoSonekiGaku, ForeignFukakachiGaku, ForeignCalcMethodKbn, ForeignKimatsuJugyosha, ForeignKimatsuJugyoshaTotal, HikazeiRingyoHoshuKyuyoGaku, HikazeiRingyoJunShiharaiRishiGaku, HikazeiRingyoJunShiharaiChinshakuGaku, HikazeiKobutsuHoshuKyuyoGaku, ")
        sql.Append("HikazeiKobutsuJunShiharaiRishiGaku, HikazeiKobutsuJunShiharaiChinshakuGaku, HikazeiNogyoHoshuKyuyoGaku, HikazeiNogyoJunShiharaiRishiGaku, HikazeiNogyoJunShiharaiChinshakuGaku, HikazeiHoshuKyuyoTotal, HikazeiJunShiharaiRishiTotal, HikazeiJunShiharaiChinshakuTotal, SanteiHoshuKyuyoGaku, SanteiJunShiharaiRishiGaku, ")
        sql.Append("SanteiJunShiharaiChinshakuGaku, SeisanShunyuGaku, KazeiStandardKobutsuGaku, SanteiHoshuKyuyoPercentGaku, SanteiJunShiharaiRishPercentiGaku, SanteiJunShiharaiChinshakuPercentGaku, HoshuKyuyoGaku, JunShiharaiRishiGaku, JunShiharaiChinshakuGaku, ")
        ' The two audit columns are filled from the method arguments and the clock, not from the
        ' DataSet row.
        sql.Append("LastUpdateUserID, LastUpdateTime) ")
        sql.Append("VALUES    ( @JimushoID, @NaibuID, ")
        sql.Append("@JigyoYoshikiKbn, @FukakachiHoshuKyuyoGaku, @FukakachiJunShiharaiRishiGaku, @FukakachiJunShiharaiChinshakuGaku, @FukakachiTannendoSonekiGaku, @FukakachiGaku, @ForeignHoshuKyuyoGaku, @ForeignHoshuKyuyoGakuKbn, @ForeignJunShiharaiRishiGaku, @ForeignJunShiharaiRishiGakuKbn, @ForeignJunShiharaiChinshakuGaku, ")
        sql.Append("@ForeignJunShiharaiChinshakuGakuKbn, @ForeignTannendoSonekiGaku, @ForeignFukakachiGaku, @ForeignCalcMethodKbn, @ForeignKimatsuJugyosha, @ForeignKimatsuJugyoshaTotal, @HikazeiRingyoHoshuKyuyoGaku, @HikazeiRingyoJunShiharaiRishiGaku, @HikazeiRingyoJunShiharaiChinshakuGaku, @HikazeiKobutsuHoshuKyuyoGaku, ")
        sql.Append("@HikazeiKobutsuJunShiharaiRishiGaku, @HikazeiKobutsuJunShiharaiChinshakuGaku, @HikazeiNogyoHoshuKyuyoGaku, @HikazeiNogyoJunShiharaiRishiGaku, @HikazeiNogyoJunShiharaiChinshakuGaku, @HikazeiHoshuKyuyoTotal, @HikazeiJunShiharaiRishiTotal, @HikazeiJunShiharaiChinshakuTotal, @SanteiHoshuKyuyoGaku, @SanteiJunShiharaiRishiGaku, ")
        sql.Append("@SanteiJunShiharaiChinshakuGaku, @SeisanShunyuGaku, @KazeiStandardKobutsuGaku, @SanteiHoshuKyuyoPercentGaku, @SanteiJunShiharaiRishPercentiGaku, @SanteiJunShiharaiChinshakuPercentGaku, @HoshuKyuyoGaku, @JunShiharaiRishiGaku, @JunShiharaiChinshakuGaku, ")
        sql.Append("@LastUpdateUserID, @LastUpdateTime) ")
        ' The SQL text is the same for every row; only the parameter values change from row to
        ' row.
        Dim csql As String = sql.ToString
        '
        '項目設定
        '
        op.Add("@JimushoID")
        ' Each name added here must appear in the VALUES list and get a value in the loop, because
        ' the same collection is sent for every row.
        op.Add("@NaibuID")
        op.Add("@JigyoYoshikiKbn")
        op.Add("@FukakachiHoshuKyuyoGaku")
        op.Add("@FukakachiJunShiharaiRishiGaku")
        op.Add("@FukakachiJunShiharaiChinshakuGaku")
        op.Add("@FukakachiTannendoSonekiGaku")
        op.Add("@FukakachiGaku")
        op.Add("@ForeignHoshuKyuyoGaku")
        op.Add("@ForeignHoshuKyuyoGakuKbn")
        op.Add("@ForeignJunShiharaiRishiGaku")
        op.Add("@ForeignJunShiharaiRishiGakuKbn")
        op.Add("@ForeignJunShiharaiChinshakuGaku")
        op.Add("@ForeignJunShiharaiChinshakuGakuKbn")
        op.Add("@ForeignTannendoSonekiGaku")
        op.Add("@ForeignFukakachiGaku")
        op.Add("@ForeignCalcMethodKbn")
        op.Add("@ForeignKimatsuJugyosha")
        op.Add("@ForeignKimatsuJugyoshaTotal")
        op.Add("@HikazeiRingyoHoshuKyuyoGaku")
        op.Add("@HikazeiRingyoJunShiharaiRishiGaku")
        op.Add("@HikazeiRingyoJunShiharaiChinshakuGaku")
        op.Add("@HikazeiKobutsuHoshuKyuyoGaku")
        op.Add("@HikazeiKobutsuJunShiharaiRishiGaku")
        op.Add("@HikazeiKobutsuJunShiharaiChinshakuGaku")
        op.Add("@HikazeiNogyoHoshuKyuyoGaku")
        op.Add("@HikazeiNogyoJunShiharaiRishiGaku")
        op.Add("@HikazeiNogyoJunShiharaiChinshakuGaku")
        op.Add("@HikazeiHoshuKyuyoTotal")
        op.Add("@HikazeiJunShiharaiRishiTotal")
        op.Add("@HikazeiJunShiharaiChinshakuTotal")
        op.Add("@SanteiHoshuKyuyoGaku")
        op.Add("@SanteiJunShiharaiRishiGaku")
        op.Add("@SanteiJunShiharaiChinshakuGaku")
        op.Add("@SeisanShunyuGaku")
        op.Add("@KazeiStandardKobutsuGaku")
        op.Add("@SanteiHoshuKyuyoPercentGaku")
        op.Add("@SanteiJunShiharaiRishPercentiGaku")
        op.Add("@SanteiJunShiharaiChinshakuPercentGaku")
        op.Add("@HoshuKyuyoGaku")
        op.Add("@JunShiharaiRishiGaku")
        op.Add("@JunShiharaiChinshakuGaku")
        op.Add("@LastUpdateUserID")
        op.Add("@LastUpdateTime")

        ' Sums the counts returned by each per-row insert, so an empty table returns 0 and runs no
        ' SQL.
        Dim totalCount As Integer = 0

        ' If the DataSet has no table named M_HtsC06x05x02x02, Tables returns Nothing and this
        ' line throws before any insert.
        For Each dr As DataRow In ds.Tables("M_HtsC06x05x02x02").Rows
            ' Each value is copied from the row column of the same name without the @, so a
            ' missing column throws ArgumentException, and a DBNull is passed on unchanged.
            op.Items("@JimushoID").Value = dr("JimushoID")
            op.Items("@NaibuID").Value = dr("NaibuID")
            op.Items("@JigyoYoshikiKbn").Value = dr("JigyoYoshikiKbn")
            op.Items("@FukakachiHoshuKyuyoGaku").Value = dr("FukakachiHoshuKyuyoGaku")
            op.Items("@FukakachiJunShiharaiRishiGaku").Value = dr("FukakachiJunShiharaiRishiGaku")
            op.Items("@FukakachiJunShiharaiChinshakuGaku").Value = dr("FukakachiJunShiharaiChinshakuGaku")
            op.Items("@FukakachiTannendoSonekiGaku").Value = dr("FukakachiTannendoSonekiGaku")
            op.Items("@FukakachiGaku").Value = dr("FukakachiGaku")
            op.Items("@ForeignHoshuKyuyoGaku").Value = dr("ForeignHoshuKyuyoGaku")
            op.Items("@ForeignHoshuKyuyoGakuKbn").Value = dr("ForeignHoshuKyuyoGakuKbn")
            op.Items("@ForeignJunShiharaiRishiGaku").Value = dr("ForeignJunShiharaiRishiGaku")
            op.Items("@ForeignJunShiharaiRishiGakuKbn").Value = dr("ForeignJunShiharaiRishiGakuKbn")
            op.Items("@ForeignJunShiharaiChinshakuGaku").Value = dr("ForeignJunShiharaiChinshakuGaku")
            op.Items("@ForeignJunShiharaiChinshakuGakuKbn").Value = dr("ForeignJunShiharaiChinshakuGakuKbn")
            op.Items("@ForeignTannendoSonekiGaku").Value = dr("ForeignTannendoSonekiGaku")
            op.Items("@ForeignFukakachiGaku").Value = dr("ForeignFukakachiGaku")
            op.Items("@ForeignCalcMethodKbn").Value = dr("ForeignCalcMethodKbn")
            op.Items("@ForeignKimatsuJugyosha").Value = dr("ForeignKimatsuJugyosha")
            op.Items("@ForeignKimatsuJugyoshaTotal").Value = dr("ForeignKimatsuJugyoshaTotal")
            op.Items("@HikazeiRingyoHoshuKyuyoGaku").Value = dr("HikazeiRingyoHoshuKyuyoGaku")
            op.Items("@HikazeiRingyoJunShiharaiRishiGaku").Value = dr("HikazeiRingyoJunShiharaiRishiGaku")
            op.Items("@HikazeiRingyoJunShiharaiChinshakuGaku").Value = dr("HikazeiRingyoJunShiharaiChinshakuGaku")
            op.Items("@HikazeiKobutsuHoshuKyuyoGaku").Value = dr("HikazeiKobutsuHoshuKyuyoGaku")
            op.Items("@HikazeiKobutsuJunShiharaiRishiGaku").Value = dr("HikazeiKobutsuJunShiharaiRishiGaku")
            op.Items("@HikazeiKobutsuJunShiharaiChinshakuGaku").Value = dr("HikazeiKobutsuJunShiharaiChinshakuGaku")
            op.Items("@HikazeiNogyoHoshuKyuyoGaku").Value = dr("HikazeiNogyoHoshuKyuyoGaku")
            op.Items("@HikazeiNogyoJunShiharaiRishiGaku").Value = dr("HikazeiNogyoJunShiharaiRishiGaku")
            op.Items("@HikazeiNogyoJunShiharaiChinshakuGaku").Value = dr("HikazeiNogyoJunShiharaiChinshakuGaku")
            op.Items("@HikazeiHoshuKyuyoTotal").Value = dr("HikazeiHoshuKyuyoTotal")
            op.Items("@HikazeiJunShiharaiRishiTotal").Value = dr("HikazeiJunShiharaiRishiTotal")
            op.Items("@HikazeiJunShiharaiChinshakuTotal").Value = dr("HikazeiJunShiharaiChinshakuTotal")
            op.Items("@SanteiHoshuKyuyoGaku").Value = dr("SanteiHoshuKyuyoGaku")
            op.Items("@SanteiJunShiharaiRishiGaku").Value = dr("SanteiJunShiharaiRishiGaku")
            op.Items("@SanteiJunShiharaiChinshakuGaku").Value = dr("SanteiJunShiharaiChinshakuGaku")
            op.Items("@SeisanShunyuGaku").Value = dr("SeisanShunyuGaku")
            op.Items("@KazeiStandardKobutsuGaku").Value = dr("KazeiStandardKobutsuGaku")
            op.Items("@SanteiHoshuKyuyoPercentGaku").Value = dr("SanteiHoshuKyuyoPercentGaku")
            op.Items("@SanteiJunShiharaiRishPercentiGaku").Value = dr("SanteiJunShiharaiRishPercentiGaku")
            op.Items("@SanteiJunShiharaiChinshakuPercentGaku").Value = dr("SanteiJunShiharaiChinshakuPercentGaku")
            op.Items("@HoshuKyuyoGaku").Value = dr("HoshuKyuyoGaku")
            op.Items("@JunShiharaiRishiGaku").Value = dr("JunShiharaiRishiGaku")
            op.Items("@JunShiharaiChinshakuGaku").Value = dr("JunShiharaiChinshakuGaku")
            ' UserID defaults to an empty string when the caller omits it, and that value is what
            ' gets written.
            op.Items("@LastUpdateUserID").Value = UserID
            ' Now is read again for each row, so rows written by one call can carry slightly
            ' different local times.
            op.Items("@LastUpdateTime").Value = Now

            ' Every row goes through the same branch, so all rows of one call use either the
            ' caller's connection or none.
            If con Is Nothing Then
                totalCount += ExecInsert(csql, op, DataVersion)
            Else
                totalCount += ExecInsert(con, trans, csql, op, DataVersion)
            End If
        Next
        ' The result is the sum of ExecInsert's return values, not the number of rows in the
        ' table.
        Return totalCount
    End Function

    '
    '物理削除
    '
    Public Function DeleteInfo(ByVal JimushoID As String, NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Int32 = 0) As Integer Implements IHtsDac.DeleteInfo
        '
        'メイン
        '
        Dim op As New DacBase.ParameterCollection

        '
        ' WHERE
        '
        Dim sql As String = ""
        ' Physical delete: matching rows are removed from the table, not marked.
        sql += "DELETE FROM M_HtsC06x05x02x02x%NENDO% "
        ' Both keys must match, so only the rows of this JimushoID and NaibuID pair are removed,
        ' whatever their JigyoYoshikiKbn.
        sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
        op.Add("@JimushoID", JimushoID)
        op.Add("@NaibuID", NaibuID)
        '
        '実行
        '
        If con Is Nothing Then
            ' Returns ExecDelete's result directly; no totals are kept as in InsertInfo.
            Return ExecDelete(sql, op, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, op, DataVersion)
        End If
    End Function

    '
    'SQL文（Select）作成
    '
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        ' Public so SelectInfo and outside callers can get the same text; it only builds a string
        ' and binds no values.
        Dim sql As Text.StringBuilder = New System.Text.StringBuilder
        sql.Append("SELECT JimushoID, NaibuID, ")
        sql.Append("JigyoYoshikiKbn, FukakachiHoshuKyuyoGaku, FukakachiJunShiharaiRishiGaku, FukakachiJunShiharaiChinshakuGaku, FukakachiTannendoSonekiGaku, FukakachiGaku, ForeignHoshuKyuyoGaku, ForeignHoshuKyuyoGakuKbn, ForeignJunShiharaiRishiGaku, ForeignJunShiharaiRishiGakuKbn, ForeignJunShiharaiChinshakuGaku, ")
        sql.Append("ForeignJunShiharaiChinshakuGakuKbn, ForeignTannendoSonekiGaku, ForeignFukakachiGaku, ForeignCalcMethodKbn, ForeignKimatsuJugyosha, ForeignKimatsuJugyoshaTotal, HikazeiRingyoHoshuKyuyoGaku, HikazeiRingyoJunShiharaiRishiGaku, HikazeiRingyoJunShiharaiChinshakuGaku, HikazeiKobutsuHoshuKyuyoGaku, ")
        sql.Append("HikazeiKobutsuJunShiharaiRishiGaku, HikazeiKobutsuJunShiharaiChinshakuGaku, HikazeiNogyoHoshuKyuyoGaku, HikazeiNogyoJunShiharaiRishiGaku, HikazeiNogyoJunShiharaiChinshakuGaku, HikazeiHoshuKyuyoTotal, HikazeiJunShiharaiRishiTotal, HikazeiJunShiharaiChinshakuTotal, SanteiHoshuKyuyoGaku, SanteiJunShiharaiRishiGaku, ")
        ' RowVersion is selected here, but InsertInfo does not write it.
        sql.Append("SanteiJunShiharaiChinshakuGaku, SeisanShunyuGaku, KazeiStandardKobutsuGaku, SanteiHoshuKyuyoPercentGaku, SanteiJunShiharaiRishPercentiGaku, SanteiJunShiharaiChinshakuPercentGaku, HoshuKyuyoGaku, JunShiharaiRishiGaku, JunShiharaiChinshakuGaku, RowVersion, ")
        sql.Append("LastUpdateUserID, LastUpdateTime ")
        ' This is the same table name that InsertInfo and DeleteInfo use, %NENDO% token included.
        sql.Append("FROM  M_HtsC06x05x02x02x%NENDO% ")
        sql.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
        ' The WHERE clause fixes JimushoID and NaibuID, so the rows come back in effect ordered by
        ' JigyoYoshikiKbn alone.
        sql.Append("ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn")
        Return sql.ToString
    End Function

End Class
End Namespace
