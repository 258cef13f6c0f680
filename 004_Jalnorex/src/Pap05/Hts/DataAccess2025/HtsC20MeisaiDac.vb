' Four data-access classes each pair one database table with a DataSet table and expose the same
' IHtsDac operations: read by JimushoID and NaibuID, stamp and insert rows, and physically delete
' by that same pair. SelectInfo gets its statement from the class's own SelectSQL and binds
' @JimushoID and @NaibuID. It then hands both to DacBase.ExecSelect along with a private factory
' that supplies the empty DataSet to fill. The first three classes write their SQL by hand and
' order rows through a grouped lookup on M_HtsJigyoshoInfo, while the fourth builds its SELECT and
' DELETE through DacBase helpers. Every table name keeps the %NENDO% token, and DataVersion is
' forwarded unchanged to each DacBase call.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Text

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' 処理コード：HtsC20MeisaiDac
    ''' 処理名称：ＨＴＳ処理：ＣＳＶデータ出力__.ＣＳＶデータ出力( 総括表 ) : DAC
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("11.4.1")> Public Class HtsC20MeisaiDac
        Inherits DacBase
        Implements IHtsDac

#Region " IHtsDac メンバ"

        ''' <summary>リストID</summary>
        ''' <value>DataMemberString</value>
        ''' <returns>Htsリストデータジェネレートに登録するコード</returns>
        ''' <remarks>大福帳マッピング時に使用</remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Fixed key returned through IHtsDac; it does not depend on JimushoID, NaibuID or
                ' DataVersion, so every instance reports the same value.
                Return "HtsC20MeisaiData"
            End Get
        End Property

        ''' <summary>
        '''  主キー情報を元に該当データを取得し返します。
        ''' </summary>
        ''' <param name="JimushoID">主キー1</param>
        ''' <param name="NaibuID">主キー2</param>
        ''' <param name="con">Connection情報（省略可）</param>
        ''' <param name="trans">Transaction情報（省略可）</param>
        ''' <param name="DataVersion">取得するデータスキーマのバージョン（省略可）</param>
        ''' <returns>該当データ</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            ' SelectSQL already contains the WHERE on both keys, so the names added below must
            ' match the @JimushoID and @NaibuID placeholders in that text exactly, or the
            ' statement runs with unbound parameters.
            Dim SQL As String = SelectSQL()
            Dim Params As New DacBase.ParameterCollection
            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)
            ' With no connection the base overload without one is used; otherwise the caller's
            ' connection and transaction are passed through, so the read can run inside a
            ' transaction the caller already opened. trans may be Nothing even when con is given.
            If con Is Nothing Then
                ' GetHtsC20Meisai is passed as a delegate, not called here, so ExecSelect decides
                ' when the empty DataSet is created.
                Return MyBase.ExecSelect(SQL, Params, AddressOf GetHtsC20Meisai, DataVersion)
            Else
                Return MyBase.ExecSelect(con, trans, SQL, Params, AddressOf GetHtsC20Meisai, DataVersion)
            End If
        End Function

        ''' <summary>データセット取得</summary>
        ''' <returns>データセット</returns>
        ''' <remarks>データセットを取得します</remarks>
        Private Function GetHtsC20Meisai() As DataSet

            ' Factory for the result container: one DataSet holding a single table named
            ' M_HtsC20Meisai with no columns defined. It uses the same name that InsertInfo later
            ' looks up.
            Dim ds As New DataSet
            ds.Tables.Add("M_HtsC20Meisai")

            Return ds

        End Function

        ''' <summary>
        '''  １データを登録します。
        ''' </summary>
        ''' <param name="ds">対象データ</param>
        ''' <param name="con">Connection情報（省略可）</param>
        ''' <param name="trans">Transaction情報（省略可）</param>
        ''' <param name="DataVersion">取得するデータスキーマのバージョン（省略可）</param>
        ''' <returns>更新件数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            ' Every row in the table is stamped before the insert, whatever its RowState.
            ' ds.Tables returns Nothing for an unknown name, so a DataSet without M_HtsC20Meisai
            ' fails at .Rows. Each row also needs LastUpdateUserID and LastUpdateTime columns, or
            ' DataRow.Item throws.
            For Each dr As DataRow In ds.Tables("M_HtsC20Meisai").Rows
                ' With UserID omitted the stamp is an empty string, not DBNull.
                dr.Item("LastUpdateUserID") = UserID
                ' Now is read once per row, so rows written in one call can carry slightly
                ' different times.
                dr.Item("LastUpdateTime") = Now
            Next
            If con Is Nothing Then
                ' The first name is the DataSet table that rows are read from, and the second is
                ' the database table written to, still holding the %NENDO% token. The return value
                ' is whatever count ExecInsert reports.
                Return MyBase.ExecInsert(ds, "M_HtsC20Meisai", "M_HtsC20Meisai%NENDO%", DataVersion)
            Else
                Return MyBase.ExecInsert(ds, "M_HtsC20Meisai", "M_HtsC20Meisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        '''  主キー情報を元に該当データを物理削除します。
        ''' </summary>
        ''' <param name="JimushoID">主キー1</param>
        ''' <param name="NaibuID">主キー2</param>
        ''' <param name="con">Connection情報（省略可）</param>
        ''' <param name="trans">Transaction情報（省略可）</param>
        ''' <param name="DataVersion">取得するデータスキーマのバージョン（省略可）</param>
        ''' <returns>削除件数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim Params As New DacBase.ParameterCollection
            Dim SQL As String = ""

            ' One statement removes every row for the JimushoID and NaibuID pair across all
            ' ShikuchosonCode values. A pair with no rows is not an error; the call simply reports
            ' zero.
            SQL &= "DELETE FROM M_HtsC20Meisai%NENDO% "
            SQL &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)
            ' Same connection rule as SelectInfo. Passing the caller's connection and transaction
            ' lets this delete and a following InsertInfo commit or roll back together.
            If con Is Nothing Then
                Return MyBase.ExecDelete(SQL, Params, DataVersion)
            Else
                Return MyBase.ExecDelete(con, trans, SQL, Params, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 全取得するためのSQLを返します。
        ''' </summary>
        ''' <returns>SQL</returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            ' The statement has four parts: the columns of the main table c, an inner join to a
            ' derived table a, the two key parameters, and an ORDER BY on a column that comes only
            ' from a.
            Dim SQL As New StringBuilder

            '自治体情報
            SQL.Append("SELECT c.JimushoID, c.NaibuID, ")
            SQL.Append("c.ShikuchosonCode, c.TodofukenName, c.ShichosonName, c.SeiriNumber, c.JimushoCode, c.HojinNumber, ")
            SQL.Append("c.ShinkokuKbn, c.TeishutsusakiName, c.TeishutsusakiNameKbn, ")
            SQL.Append("c.EltaxChihoKokyoCode, c.EltaxZeimuJimushoCode, c.ShitenAddress, c.ShitenAddressJigyosyoRendo, ")
            SQL.Append("c.ShitenAddressKbn, c.HontenAddress, c.HontenAddressJigyosyoRendo, c.HontenAddressKbn, c.NozeichiTelShigai, ")
            SQL.Append("c.NozeichiTelShinai, c.NozeichiTelBango, c.NozeichiTelKbn, c.NozeichiTelShigaiRendo, c.NozeichiTelShinaiRendo, ")
            SQL.Append("c.NozeichiTelBangoRendo, c.HojinName, c.HojinNameKbn, c.HojinFurigana, c.HojinFuriganaKbn, c.DaihyoshaFurigana, ")
            SQL.Append("c.DaihyoshaFuriganaKbn, c.DaihyoshaName, c.DaihyoshaNameKbn, c.KeiriSekininshaName, c.KeiriSekininshaNameKbn, c.KeiriSekininshaFurigana, c.KeiriSekininshaFuriganaKbn, ")
            SQL.Append("c.JigyoShumoku, c.JigyoShumokuKbn, c.KazeiStandardHojinZei, c.KazeiStandardHojinZeiritsu, c.KazeiStandardHojinZeiritsuKbn, ")
            SQL.Append("c.KazeiStandardHojinZeiwariGaku, c.KazeiStandardHojinZeiMulti, c.KazeiStandardHojinZeiritsuMulti, c.KazeiStandardHojinZeiritsuMultiKbn, ")
            SQL.Append("c.KazeiStandardHojinZeiwariGakuMulti, c.KazeiStandardHojinZeiwariGakuMultiKbn, c.ShichosonTokuteiKifuKojoGaku, c.ForeignShotokuKojoGaku, c.ForeignHojinKojoGaku, c.ForeignHojinKojoGakuKbn, ")
            SQL.Append("c.KasoKeiriHojinZeiwariKojoGaku, c.SashihikiHojinZeiwariGaku, c.KakuteiToukiHojinZeiwariGakuUchi, ")
            SQL.Append("c.KakuteiToukiHojinZeiwariGaku, c.SozeiJoyakuHojinKojoGaku, c.NofuHojinZeiwariGaku, ")
            SQL.Append("c.KintoJimushoShoyuTsuki, c.KintoGaku, c.KintoGakuKbn, c.KintoTsukiwariGaku, c.KintoTsukiwariGakuKbn, ")
            SQL.Append("c.KintoKakuteiToukiHojinZeiwariGakuUchi, c.KintoKakuteiToukiHojinZeiwariGaku, c.KintoNofuHojinZeiwariGaku, ")
            SQL.Append("c.NofuShichosonZei, c.NofuShichosonZeiKbn, c.NofuShichosonMikomiZei, c.SashihikiiShichosonZei, ")
            SQL.Append("c.JigyoshoName1, c.JigyoshoName1JigyosyoRendo, c.JigyoshoName1Kbn, c.JigyoshoAddress1, ")
            SQL.Append("c.JigyoshoAddress1JigyosyoRendo, c.JigyoshoAddress1Kbn, c.JigyoshoShichosonJugyo1, c.JigyoshoKintowariJugyo1, ")
            SQL.Append("c.JigyoshoName2, c.JigyoshoName2JigyosyoRendo, c.JigyoshoName2Kbn, c.JigyoshoAddress2, ")
            SQL.Append("c.JigyoshoAddress2JigyosyoRendo, c.JigyoshoAddress2Kbn, c.JigyoshoShichosonJugyo2, c.JigyoshoKintowariJugyo2, ")
            SQL.Append("c.AllJugyoTotal, c.ShichosonJugyoTotal, c.KintowariJugyoTotal, c.YokukiChukanShinkokuYouhi, c.YokukiChukanShinkokuYouhiKbn, c.KampuKinyuBankName, c.KampuKinyuBankNameKbn, ")
            SQL.Append("c.KampuKinyuShitenName, c.KampuKinyuShitenNameKbn, c.KampuKinyuYokinName, c.KampuKinyuYokinNameKbn, ")
            SQL.Append("c.KampuKinyuKozaNumber, c.KampuKinyuKozaNumberKbn, c.KampuSeikyuZei, c.KampuSeikyuZeiKbn, c.ChoshuYuyoZei, c.HtsJimushoName, c.HtsJimushoNameKbn, ")
            SQL.Append("c.KanyoZeirishiName, c.KanyoZeirishiNameKbn, c.KanyoZeirishiTel, c.KanyoZeirishiTelKbn, c.InyoShurui, ")
            SQL.Append("c.InyoJigyoshoName, c.InyoAddress, c.InyoJugyoshaTotal, c.NofuKozaNumber, ")
            SQL.Append("c.NofuKanyusya, c.NofuSyoriJiko, c.NofuKanriNumber, c.NofuKanriNumberKbn, c.NofuHojinzei, c.NofuHojinzeiKbn, c.NofuKintowari, c.NofuKintowariKbn, ")
            SQL.Append("c.NofuChienkin, c.NofuMei, c.NofuKoban, c.NofuKingaku, c.NofuTotal, c.NofuBankName, c.NofuShitenName, ")
            SQL.Append("c.NofuTorimatomeZipCode, c.NofuTorimatome, c.NofuShikuchosonCode, c.NofuShikuchosonCodeKbn, ")
            ' RowVersion, LastUpdateUserID and LastUpdateTime are read back as well, so a DataSet
            ' filled here already carries the audit columns that InsertInfo overwrites.
            SQL.Append("c.NofuShichosonName, c.NofuShichosonNameKbn, c.RowVersion, c.LastUpdateUserID, c.LastUpdateTime ")
            ' The comma join with a is an inner join. A row of c whose ShikuchosonCode has no row
            ' in M_HtsJigyoshoInfo for the same pair is left out of the result entirely.
            SQL.Append("FROM  M_HtsC20Meisai%NENDO% as c, ")

            ' a holds one row per JimushoID, NaibuID and ShichosonCode, carrying the lowest
            ' JigyoshoNumber in that group. Because of this, each c row matches at most one a row
            ' and is never duplicated. Example: code A with numbers 3 and 7 and code B with number
            ' 1 give rows A→3 and B→1.
            SQL.Append("(")
            SQL.Append("SELECT ")
            SQL.Append("b.JimushoID, ")
            SQL.Append("b.NaibuID, ")
            SQL.Append("b.ShichosonCode, ")
            SQL.Append("MIN(JigyoshoNumber) AS JigyoshoNumber ")
            SQL.Append("FROM ")
            SQL.Append("M_HtsJigyoshoInfo%NENDO% as b ")
            SQL.Append("GROUP BY ")
            SQL.Append("b.JimushoID, ")
            SQL.Append("b.NaibuID, ")
            SQL.Append("b.ShichosonCode ")
            SQL.Append(") AS a ")

            SQL.Append("WHERE ")
            SQL.Append("c.JimushoID = a.JimushoID AND ")
            SQL.Append("c.NaibuID = a.NaibuID AND ")
            ' The column names differ on purpose of the join: ShikuchosonCode in c is matched to
            ' ShichosonCode in the lookup table, and renaming either breaks the join.
            SQL.Append("c.ShikuchosonCode = a.ShichosonCode AND ")
            ' The key filter is applied to c only. The derived table a is grouped over the whole
            ' lookup table before the join narrows it.
            SQL.Append("(c.JimushoID = @JimushoID) AND (c.NaibuID = @NaibuID) ")

            '事業所情報（市町村の第一事業所と指定した全明細がぶら下がる）
            SQL.Append("ORDER BY a.JigyoshoNumber")

            ' Rows come back sorted by the lowest JigyoshoNumber of their code, so in the example
            ' above B's row precedes A's. Codes sharing the same minimum have no further sort key,
            ' so their order among themselves is not fixed.
            Return SQL.ToString
        End Function

#End Region

    End Class

    ''' <summary>
    ''' 処理コード：HtsC20x03Dac
    ''' 処理名称：ＨＴＳ処理：ＣＳＶデータ出力_.ＣＳＶデータ出力 総括表(修正申告) : DAC
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("11.4.1")> Public Class HtsC20x03Dac
        Inherits DacBase
        Implements IHtsDac

#Region " IHtsDac メンバ"

        ''' <summary>リストID</summary>
        ''' <value>DataMemberString</value>
        ''' <returns>Htsリストデータジェネレートに登録するコード</returns>
        ''' <remarks>大福帳マッピング時に使用</remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Fixed key returned through IHtsDac for this class; like the others it is a
                ' constant.
                Return "HtsC20x03Data"
            End Get
        End Property

        ''' <summary>
        '''  主キー情報を元に該当データを取得し返します。
        ''' </summary>
        ''' <param name="JimushoID">主キー1</param>
        ''' <param name="NaibuID">主キー2</param>
        ''' <param name="con">Connection情報（省略可）</param>
        ''' <param name="trans">Transaction情報（省略可）</param>
        ''' <param name="DataVersion">取得するデータスキーマのバージョン（省略可）</param>
        ''' <returns>該当データ</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            ' The parameter names must match the placeholders in SelectSQL; the values are bound
            ' per call while the SQL text is rebuilt each time.
            Dim SQL As String = SelectSQL()
            Dim Params As New DacBase.ParameterCollection
            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)
            ' Without a connection the base overload that takes none is used; with one, the
            ' caller's connection and transaction are reused as given.
            If con Is Nothing Then
                Return MyBase.ExecSelect(SQL, Params, AddressOf GetHtsC20x03x, DataVersion)
            Else
                Return MyBase.ExecSelect(con, trans, SQL, Params, AddressOf GetHtsC20x03x, DataVersion)
            End If
        End Function

        ''' <summary>データセット取得</summary>
        ''' <returns>データセット</returns>
        ''' <remarks>データセットを取得します</remarks>
        Private Function GetHtsC20x03x() As DataSet

            ' The DataSet table is named M_HtsC20x03, without the trailing x that the database
            ' table carries. This name is what InsertInfo reads from.
            Dim ds As New DataSet
            ds.Tables.Add("M_HtsC20x03")

            Return ds

        End Function

        ''' <summary>
        '''  １データを登録します。
        ''' </summary>
        ''' <param name="ds">対象データ</param>
        ''' <param name="con">Connection情報（省略可）</param>
        ''' <param name="trans">Transaction情報（省略可）</param>
        ''' <param name="DataVersion">取得するデータスキーマのバージョン（省略可）</param>
        ''' <returns>更新件数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            ' A DataSet passed in must contain a table named M_HtsC20x03 with both audit columns.
            ' Otherwise the lookup yields Nothing or DataRow.Item throws before anything is
            ' written.
            For Each dr As DataRow In ds.Tables("M_HtsC20x03").Rows
                dr.Item("LastUpdateUserID") = UserID
                dr.Item("LastUpdateTime") = Now
            Next
            If con Is Nothing Then
                ' The source and target names differ: rows are read from the M_HtsC20x03 DataSet
                ' table and written to M_HtsC20x03x%NENDO%, so both names are supplied.
                Return MyBase.ExecInsert(ds, "M_HtsC20x03", "M_HtsC20x03x%NENDO%", DataVersion)
            Else
                Return MyBase.ExecInsert(ds, "M_HtsC20x03", "M_HtsC20x03x%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        '''  主キー情報を元に該当データを物理削除します。
        ''' </summary>
        ''' <param name="JimushoID">主キー1</param>
        ''' <param name="NaibuID">主キー2</param>
        ''' <param name="con">Connection情報（省略可）</param>
        ''' <param name="trans">Transaction情報（省略可）</param>
        ''' <param name="DataVersion">取得するデータスキーマのバージョン（省略可）</param>
        ''' <returns>削除件数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim Params As New DacBase.ParameterCollection
            Dim SQL As String = ""

            ' Deletes from the x-suffixed database table, the same one SelectSQL reads and
            ' InsertInfo writes, for every row of the key pair.
            SQL &= "DELETE FROM M_HtsC20x03x%NENDO% "
            SQL &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)
            If con Is Nothing Then
                Return MyBase.ExecDelete(SQL, Params, DataVersion)
            Else
                Return MyBase.ExecDelete(con, trans, SQL, Params, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 全取得するためのSQLを返します。
        ''' </summary>
        ''' <returns>SQL</returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            ' The statement has the same shape as the other summary query: columns of c, the
            ' grouped lookup a, the key filter, and ordering by a's lowest JigyoshoNumber. Only
            ' the column list and the source table differ.
            Dim SQL As New StringBuilder

            '自治体情報と総括表ＣＳＶ--->総括表情報
            SQL.Append("SELECT c.JimushoID, c.NaibuID, ")
            SQL.Append("c.ShikuchosonCode, c.TodofukenName, c.ShichosonName, c.SeiriNumber, c.JimushoCode, c.HojinNumber, c.ShinkokuKbn, ")
            SQL.Append("c.TeishutsusakiName, c.TeishutsusakiNameKbn, c.EltaxChihoKokyoCode, ")
            SQL.Append("c.EltaxZeimuJimushoCode, c.ShitenAddress, c.ShitenAddressJigyosyoRendo, c.ShitenAddressKbn, ")
            SQL.Append("c.HontenAddress, c.HontenAddressJigyosyoRendo, c.HontenAddressKbn, c.NozeichiTelShigai, c.NozeichiTelShinai, ")
            SQL.Append("c.NozeichiTelBango, c.NozeichiTelKbn, c.NozeichiTelShigaiRendo, c.NozeichiTelShinaiRendo, c.NozeichiTelBangoRendo, ")
            SQL.Append("c.HojinName, c.HojinNameKbn, c.HojinFurigana, c.HojinFuriganaKbn, c.DaihyoshaFurigana, c.DaihyoshaFuriganaKbn, ")
            SQL.Append("c.DaihyoshaName, c.DaihyoshaNameKbn, c.KeiriSekininshaName, c.KeiriSekininshaNameKbn, c.KeiriSekininshaFurigana, c.KeiriSekininshaFuriganaKbn, c.JigyoShumoku, ")
            SQL.Append("c.JigyoShumokuKbn, c.ZennenHojinWarigaku, c.ZenTsukisu, c.YoteiShinkokuZeigaku, c.YoteiShinkokuZeigakuKbn,c.ShuseiShinkokuHojinzeiGaku, ")
            SQL.Append("c.HojinzeiGaku, c.KintoWarigakuJimushoTsukisu, c.KintoWarigakuKingaku, c.KintoWarigakuKingakuKbn, c.KintoWarigakuKingakuTekiyou, ")
            SQL.Append("c.Shichousonminzei, c.JimushoJigyoushoName1, c.JimushoJigyoushoName1JigyosyoRendo, c.JimushoJigyoushoName1Kbn, ")
            SQL.Append("c.JimushoJigyoushoAddress1, c.JimushoJigyoushoAddress1JigyosyoRendo, c.JimushoJigyoushoAddress1Kbn, ")
            SQL.Append("c.JimushoJigyoushoJugyoin1, c.JimushoJigyoushoName2, c.JimushoJigyoushoName2JigyosyoRendo, ")
            SQL.Append("c.JimushoJigyoushoName2Kbn, c.JimushoJigyoushoAddress2, c.JimushoJigyoushoAddress2JigyosyoRendo, ")
            SQL.Append("c.JimushoJigyoushoAddress2Kbn, c.JimushoJigyoushoJugyoin2, c.JimushoJigyoushoJugyoinTotal, ")
            SQL.Append("c.ZennenMeisaiHojinzeiGaku, c.ZennenMeisaiHojinzeiGakuKakko, c.ZennenMeisaiHojinWarigaku, c.ZennenMeisaiShichosonTokuteiKifuKojo, c.ZennenMeisaiForeignShotokuKojoGaku, ")
            SQL.Append("c.ZennenMeisaiGaikokuKojo, c.ZennenMeisaiKasouKeiriKojo, c.ZennenMeisaiSozeiJouyaku, c.ZennenMeisaiNoufuHojinzei, c.ZennenMeisaiNoufuHojinzeiKbn, ")
            ' The double space and the trailing comma without a space are harmless here, since the
            ' next fragment begins with a column name.
            SQL.Append("c.ZennenMeisaiShitoHitokukin, c.ZennenMeisaiSashihikiHojinzei, c.ZennenFrom, c.ZennenTo, c.ChoushuYuyogaku,  c.HtsJimushoName, c.HtsJimushoNameKbn,")
            SQL.Append("c.KanyoZeirishiName, c.KanyoZeirishiNameKbn, c.KanyoZeirishiTel, c.KanyoZeirishiTelKbn, c.NofuKozaNumber, ")
            SQL.Append("c.NofuKanyusya, c.NofuShoriJiko, c.NofuKanriNumber, c.NofuKanriNumberKbn, c.NofuHojinzei, c.NofuHojinzeiKbn, c.NofuKintowari, c.NofuKintowariKbn, ")
            SQL.Append("c.NofuChienkin, c.NofuMei, c.NofuKoban, c.NofuKingaku, c.NofuTotal, c.NofuBankName, c.NofuShitenName, ")
            SQL.Append("c.NofuTorimatomeZipCode, c.NofuTorimatome, c.NofuShikuchosonCode, c.NofuShikuchosonCodeKbn, ")
            SQL.Append("c.NofuShichosonName, c.NofuShichosonNameKbn, c.RowVersion, c.LastUpdateUserID, c.LastUpdateTime ")
            ' An inner comma join: rows of c with no matching ShichosonCode in M_HtsJigyoshoInfo
            ' for the pair are dropped from the result.
            SQL.Append("FROM  M_HtsC20x03x%NENDO% as c, ")

            ' One row per JimushoID, NaibuID and ShichosonCode with the minimum JigyoshoNumber, so
            ' a c row can match only once. For example, numbers 2 and 5 under one code collapse to
            ' a single row carrying 2.
            SQL.Append("(")
            SQL.Append("SELECT ")
            SQL.Append("b.JimushoID, ")
            SQL.Append("b.NaibuID, ")
            SQL.Append("b.ShichosonCode, ")
            SQL.Append("MIN(JigyoshoNumber) AS JigyoshoNumber ")
            SQL.Append("FROM ")
            SQL.Append("M_HtsJigyoshoInfo%NENDO% as b ")
            SQL.Append("GROUP BY ")
            SQL.Append("b.JimushoID, ")
            SQL.Append("b.NaibuID, ")
            SQL.Append("b.ShichosonCode ")
            SQL.Append(") AS a ")

            SQL.Append("WHERE ")
            SQL.Append("c.JimushoID = a.JimushoID AND ")
            SQL.Append("c.NaibuID = a.NaibuID AND ")
            ' c's ShikuchosonCode is compared with a's ShichosonCode; the two spellings belong to
            ' different tables.
            SQL.Append("c.ShikuchosonCode = a.ShichosonCode AND ")
            SQL.Append("(c.JimushoID = @JimushoID) AND (c.NaibuID = @NaibuID) ")

            '事業所情報（市町村の第一事業所と指定した全明細がぶら下がる）
            SQL.Append("ORDER BY a.JigyoshoNumber")

            ' The result is ordered by that per-code minimum only. Two codes with the same minimum
            ' have no defined order relative to each other.
            Return SQL.ToString
        End Function

#End Region

    End Class


    ''' <summary>
    ''' 処理コード：HtsC20x03MeisaiDac
    ''' 処理名称：ＨＴＳ処理：ＣＳＶデータ出力_.ＣＳＶデータ出力 総括表(修正申告) : DAC
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("11.3.0")> Public Class HtsC20x03MeisaiDac
        Inherits DacBase
        Implements IHtsDac

#Region " IHtsDac メンバ"

        ''' <summary>リストID</summary>
        ''' <value>DataMemberString</value>
        ''' <returns>Htsリストデータジェネレートに登録するコード</returns>
        ''' <remarks>大福帳マッピング時に使用</remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Fixed key returned through IHtsDac for the detail-line class.
                Return "HtsC20x03MeisaiData"
            End Get
        End Property

        ''' <summary>
        '''  主キー情報を元に該当データを取得し返します。
        ''' </summary>
        ''' <param name="JimushoID">主キー1</param>
        ''' <param name="NaibuID">主キー2</param>
        ''' <param name="con">Connection情報（省略可）</param>
        ''' <param name="trans">Transaction情報（省略可）</param>
        ''' <param name="DataVersion">取得するデータスキーマのバージョン（省略可）</param>
        ''' <returns>該当データ</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            ' SelectSQL here is plain concatenation, not StringBuilder; the result is the same
            ' text with the same two placeholders to bind.
            Dim SQL As String = SelectSQL()
            Dim Params As New DacBase.ParameterCollection
            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)
            ' The caller's connection and transaction are reused when supplied; otherwise the base
            ' overload without a connection runs the query.
            If con Is Nothing Then
                Return MyBase.ExecSelect(SQL, Params, AddressOf GetHtsC20x03xMeisai, DataVersion)
            Else
                Return MyBase.ExecSelect(con, trans, SQL, Params, AddressOf GetHtsC20x03xMeisai, DataVersion)
            End If
        End Function

        ''' <summary>データセット取得</summary>
        ''' <returns>データセット</returns>
        ''' <remarks>データセットを取得します</remarks>
        Private Function GetHtsC20x03xMeisai() As DataSet

            ' The DataSet table is M_HtsC20x03Meisai, while the database table is
            ' M_HtsC20x03xMeisai; InsertInfo relies on this DataSet-side name.
            Dim ds As New DataSet
            ds.Tables.Add("M_HtsC20x03Meisai")

            Return ds

        End Function

        ''' <summary>
        '''  １データを登録します。
        ''' </summary>
        ''' <param name="ds">対象データ</param>
        ''' <param name="con">Connection情報（省略可）</param>
        ''' <param name="trans">Transaction情報（省略可）</param>
        ''' <param name="DataVersion">取得するデータスキーマのバージョン（省略可）</param>
        ''' <returns>更新件数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            ' Stamps each row's audit columns before the insert. The DataSet must contain
            ' M_HtsC20x03Meisai with those columns, or the loop fails before any write.
            For Each dr As DataRow In ds.Tables("M_HtsC20x03Meisai").Rows
                dr.Item("LastUpdateUserID") = UserID
                dr.Item("LastUpdateTime") = Now
            Next
            If con Is Nothing Then
                ' Rows are taken from the M_HtsC20x03Meisai DataSet table and inserted into
                ' M_HtsC20x03xMeisai%NENDO%.
                Return MyBase.ExecInsert(ds, "M_HtsC20x03Meisai", "M_HtsC20x03xMeisai%NENDO%", DataVersion)
            Else
                Return MyBase.ExecInsert(ds, "M_HtsC20x03Meisai", "M_HtsC20x03xMeisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        '''  主キー情報を元に該当データを物理削除します。
        ''' </summary>
        ''' <param name="JimushoID">主キー1</param>
        ''' <param name="NaibuID">主キー2</param>
        ''' <param name="con">Connection情報（省略可）</param>
        ''' <param name="trans">Transaction情報（省略可）</param>
        ''' <param name="DataVersion">取得するデータスキーマのバージョン（省略可）</param>
        ''' <returns>削除件数</returns>
        ''' <remarks>物理削除を行います</remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim Params As New DacBase.ParameterCollection
            Dim SQL As String = ""

            ' Removes all detail rows of the pair, for every ShikuchosonCode and MeisaiID. A
            ' caller replacing details would delete first and then insert.
            SQL &= "DELETE FROM M_HtsC20x03xMeisai%NENDO% "
            SQL &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)
            If con Is Nothing Then
                Return MyBase.ExecDelete(SQL, Params, DataVersion)
            Else
                Return MyBase.ExecDelete(con, trans, SQL, Params, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 全取得するためのSQLを返します。
        ''' </summary>
        ''' <returns>SQL</returns>
        ''' <remarks>全取得するためのSQLを返します</remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            ' Only the key, the ShikuchosonCode, the detail fields and the audit columns are
            ' selected; several detail rows per code can come back.
            Dim SQL As String = ""
            SQL &= "SELECT c.JimushoID, c.NaibuID, "
            SQL &= "c.ShikuchosonCode, c.MeisaiID, c.KuName, c.KuCode, c.Tsuki, c.Jugyosha, c.KintowariGaku, c.KintowariGakuKbn, c.RowVersion, c.LastUpdateUserID, c.LastUpdateTime "
            ' The missing space after the comma is harmless because the next fragment opens with a
            ' parenthesis.
            SQL &= "FROM  M_HtsC20x03xMeisai%NENDO% AS c,"
            ' The grouped lookup keeps one row per code with its lowest JigyoshoNumber, so each
            ' detail row appears once even when a code has many numbers.
            SQL &= "("
            SQL &= "SELECT "
            SQL &= "b.JimushoID, "
            SQL &= "b.NaibuID, "
            SQL &= "b.ShichosonCode, "
            SQL &= "MIN(JigyoshoNumber) AS JigyoshoNumber "
            SQL &= "FROM "
            SQL &= "M_HtsJigyoshoInfo%NENDO% as b "
            SQL &= "GROUP BY "
            SQL &= "b.JimushoID,b.NaibuID,b.ShichosonCode "
            SQL &= ") AS a "
            SQL &= "WHERE "
            SQL &= "c.JimushoID = a.JimushoID AND "
            SQL &= "c.NaibuID = a.NaibuID AND "
            ' Detail rows whose ShikuchosonCode has no entry in M_HtsJigyoshoInfo for the pair are
            ' excluded by this inner join.
            SQL &= "c.ShikuchosonCode = a.ShichosonCode AND "
            SQL &= "(c.JimushoID = @JimushoID) AND (c.NaibuID = @NaibuID) "


            ' Sorted by each code's lowest JigyoshoNumber, then by MeisaiID, so the detail lines
            ' of one code stay together in MeisaiID order. Example: code B (minimum 1) with
            ' MeisaiID 2 and 1 lists 1 then 2, and then code A (minimum 3) follows. Codes tying on
            ' the minimum interleave by MeisaiID.
            SQL &= "ORDER BY a.JigyoshoNumber, c.MeisaiID "

            Return SQL

        End Function

#End Region

    End Class

    ''' <summary>
    ''' 処理コード：HtsC20x04MeisaiDac
    ''' 処理名称：ＨＴＳ処理：ＣＳＶデータ出力_.ＣＳＶデータ出力 総括表別表４明細表CSV : DAC
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("11.4.0")> Public Class HtsC20x04MeisaiDac : Inherits DacBase : Implements IHtsDac

        ''' <summary>テーブル名</summary>
        Private Const TableName As String = "M_HtsC20x04Meisai"

#Region " IHtsDac メンバ"

        ''' <summary>リストID</summary>
        ''' <value>DataMemberString</value>
        ''' <returns>Htsリストデータジェネレートに登録するコード</returns>
        ''' <remarks>大福帳マッピング時に使用</remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Fixed key returned through IHtsDac; it matches the name of the typed DataSet
                ' that this class's factory creates.
                Return "HtsC20x04MeisaiData"
            End Get
        End Property

        ''' <summary>
        '''  主キー情報を元に該当データを取得し返します。
        ''' </summary>
        ''' <param name="JimushoID">主キー1</param>
        ''' <param name="NaibuID">主キー2</param>
        ''' <param name="con">Connection情報（省略可）</param>
        ''' <param name="trans">Transaction情報（省略可）</param>
        ''' <param name="DataVersion">取得するデータスキーマのバージョン（省略可）</param>
        ''' <returns>該当データ</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            ' The parameters are built before the SQL here, which makes no difference, because
            ' SelectSQL builds its own name-only collection.
            Dim Params As New DacBase.ParameterCollection
            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)
            ' The text comes from GetSelectSQL with the two key names, followed by this class's
            ' ORDER BY.
            Dim SQL As String = SelectSQL()
            If con Is Nothing Then
                Return MyBase.ExecSelect(SQL, Params, AddressOf GetHtsC20x04MeisaiSet, DataVersion)
            Else
                Return MyBase.ExecSelect(con, trans, SQL, Params, AddressOf GetHtsC20x04MeisaiSet, DataVersion)
            End If
        End Function

        ''' <summary>データセット取得</summary>
        ''' <returns>データセット</returns>
        ''' <remarks>データセットを取得します</remarks>
        Private Function GetHtsC20x04MeisaiSet() As DataSet

            ' Unlike the other factories, this one returns the typed HtsC20x04MeisaiData, so its
            ' M_HtsC20x04Meisai table comes with the columns the type defines.
            Dim ds As New HtsC20x04MeisaiData
            ' CaseSensitive makes string comparisons in this table, such as Select filters,
            ' sorting and unique constraints, distinguish upper from lower case.
            ds.M_HtsC20x04Meisai.CaseSensitive = True

            Return ds

        End Function

        ''' <summary>
        '''  １データを登録します。
        ''' </summary>
        ''' <param name="ds">対象データ</param>
        ''' <param name="con">Connection情報（省略可）</param>
        ''' <param name="trans">Transaction情報（省略可）</param>
        ''' <param name="DataVersion">取得するデータスキーマのバージョン（省略可）</param>
        ''' <returns>更新件数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo
            ' TableName is the constant shared with the typed table, so a DataSet produced by
            ' GetHtsC20x04MeisaiSet already has the table this loop reads. Any other DataSet must
            ' use the same name.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                dr.Item("LastUpdateUserID") = UserId
                dr.Item("LastUpdateTime") = Now
            Next
            If con Is Nothing Then
                ' Reads rows from the TableName DataSet table and writes them to the same name
                ' with the %NENDO% token appended.
                Return MyBase.ExecInsert(ds, TableName, "M_HtsC20x04Meisai%NENDO%", DataVersion)
            Else
                Return MyBase.ExecInsert(ds, TableName, "M_HtsC20x04Meisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>
        '''  主キー情報を元に該当データを物理削除します。
        ''' </summary>
        ''' <param name="JimushoID">主キー1</param>
        ''' <param name="NaibuID">主キー2</param>
        ''' <param name="con">Connection情報（省略可）</param>
        ''' <param name="trans">Transaction情報（省略可）</param>
        ''' <param name="DataVersion">取得するデータスキーマのバージョン（省略可）</param>
        ''' <returns>削除件数</returns>
        ''' <remarks>物理削除を行います</remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            ' The parameters are built first because GetDeleteSQL takes the collection.
            Dim Params As New DacBase.ParameterCollection
            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)
            ' GetDeleteSQL receives the same collection that ExecDelete later binds, so the names
            ' in the generated text and the bound values come from one place.
            Dim SQL As String = GetDeleteSQL(TableName, Params)
            If con Is Nothing Then
                Return MyBase.ExecDelete(SQL, Params, DataVersion)
            Else
                Return MyBase.ExecDelete(con, trans, SQL, Params, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' 全取得するためのSQLを返します。
        ''' </summary>
        ''' <returns>SQL</returns>
        ''' <remarks>全取得するためのSQLを返します</remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            ' These parameters carry names only, with no values. They serve solely as input to
            ' GetSelectSQL, while SelectInfo binds the values at run time through its own
            ' collection.
            Dim Params As New DacBase.ParameterCollection
            Params.Add("@JimushoID")
            Params.Add("@NaibuID")
            ' A fresh HtsC20x04MeisaiData is passed in along with the parameter names and
            ' TableName, and the helper's returned text becomes the SELECT.
            Dim SQL As String = GetSelectSQL(New HtsC20x04MeisaiData, Params, TableName)
            ' The leading space keeps ORDER BY separate from the helper's text. Ordering is by the
            ' key pair and then MeisaiID, rather than by JigyoshoNumber as in the other classes.
            SQL &= " ORDER BY JimushoID, NaibuID, MeisaiID"
            Return SQL
        End Function

#End Region

    End Class

End Namespace
