' Reads, inserts and deletes the rows of the year-suffixed M_HtsYoteiDofuken table that belong to
' one JimushoID and NaibuID pair. It also reports the dataset ID that the output DAC uses to
' decide where the read rows are merged. SelectInfo takes its query from SelectSQL, binds the two
' keys, and hands both to the base-class ExecSelect together with GetHtsYoteiDofuken, which builds
' the DataSet the rows are read into. InsertInfo stamps the last-update user and time on the rows
' before calling ExecInsert, and DeleteInfo builds its own keyed DELETE. Each public operation
' picks the base overload with or without a caller connection, and no state is kept between calls.
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' HTS予定道府県税データアクセスクラスです。
    ''' </summary>
    <ClassVersionAttribute("11.4.1")> _
    Public Class HtsYoteiDofukenDac
        Inherits DacBase
        Implements IHtsDac

#Region " 定数宣言 "

#End Region

#Region " IHtsDac Members "

        ''' <summary>
        ''' 型付きデータセットID
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' The output DAC passes this string to FindDataset to choose which dataset of its
                ' result receives the rows read here, so it has to stay in step with that result
                ' class.
                Return "HtsYoteiDofukenData"
            End Get
        End Property

        ''' <summary>
        ''' HTS予定道府県税情報を指定されたキーで取得します。
        ''' </summary>
        ''' <param name="JimushoID">事務所ID。</param>
        ''' <param name="NaibuID">内部管理者ID。</param>
        ''' <param name="con">処理に使用する SqlConnection オブジェクト。null を指定した場合、処理メソッド内で自動生成します</param>
        ''' <param name="trans">処理に使用する SqlTransaction オブジェクト。null を指定した場合、処理メソッドは適当なトランザクションを生成します /></param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>検索結果の DataSet オブジェクト</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            ' SelectSQL returns fresh text that uses the @JimushoID and @NaibuID placeholders and
            ' still carries the %NENDO% token in its table names; both parameters added below are
            ' needed by it.
            Dim sql As String = Me.SelectSQL
            Dim param As New ParameterCollection

            'パラメータの設定
            param.Add("@JimushoID", JimushoID)
            ' NaibuID is bound as an Integer and JimushoID as a String, matching the two keys
            ' compared in the WHERE clause of SelectSQL.
            param.Add("@NaibuID", NaibuID)

            'データの取得
            If con Is Nothing Then
                ' Without a connection, the overload without connection is used and the trans
                ' argument is not passed on, so a transaction only takes part when a connection is
                ' supplied too.
                Return Me.ExecSelect(sql, _
                                     param, _
                                     AddressOf Me.GetHtsYoteiDofuken, _
                                     DataVersion)
            Else
                ' With a caller connection, both con and trans are forwarded so the read runs on
                ' the caller's connection; trans may still be Nothing here.
                Return Me.ExecSelect(con, trans, sql, _
                                     param, _
                                     AddressOf Me.GetHtsYoteiDofuken, _
                                     DataVersion)
            End If

        End Function

        'データセットを返すメソッド
        Private Function GetHtsYoteiDofuken() As DataSet

            ' This factory, handed to ExecSelect, returns an untyped DataSet holding one empty
            ' table named M_HtsYoteiDofuken, the same name InsertInfo looks up; the two Sono2 DACs
            ' return typed datasets instead.
            Dim ds As New DataSet
            ds.Tables.Add("M_HtsYoteiDofuken")
            Return ds

        End Function

        ''' <summary>
        ''' HTS予定道府県税情報に一行追加します。
        ''' </summary>
        ''' <param name="ds">追加するデータを持つ DataSet オブジェクト</param>
        ''' <param name="con">処理に使用する SqlConnection オブジェクト。null を指定した場合、処理メソッド内で自動生成します</param>
        ''' <param name="trans">処理に使用する SqlTransaction オブジェクト。null を指定した場合、処理メソッドは適当なトランザクションを生成します /></param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <param name="UserID">更新者</param>
        ''' <returns>追加された行数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet, _
                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0, _
                    Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            ' ds must contain a table named M_HtsYoteiDofuken, because the DataTableCollection
            ' indexer returns Nothing for an unknown name and .Rows would then throw. An empty
            ' table skips the loop, and every row present is overwritten with UserID (an empty
            ' string when omitted) and the local clock from Now, read once per row.
            For Each row As DataRow In ds.Tables("M_HtsYoteiDofuken").Rows
                '行更新者設定
                row("LastUpdateUserID") = UserID
                '行更新日時設定
                row("LastUpdateTime") = Now
            Next

            ' The second argument names the table inside ds and the third names the database
            ' table, still carrying %NENDO%; here both use the same base name, and DataVersion
            ' travels alongside.
            If con Is Nothing Then
                Return Me.ExecInsert(ds, "M_HtsYoteiDofuken", "M_HtsYoteiDofuken%NENDO%", DataVersion)
            Else
                ' As in SelectInfo, trans is only forwarded when con is given.
                Return Me.ExecInsert(ds, "M_HtsYoteiDofuken", "M_HtsYoteiDofuken%NENDO%", con, trans, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' HTS予定道府県税情報を指定されたキーで削除します。
        ''' </summary>
        ''' <param name="JimushoID">事務所ID。</param>
        ''' <param name="NaibuID">内部管理者ID。</param>
        ''' <param name="con">処理に使用する SqlConnection オブジェクト。null を指定した場合、処理メソッド内で自動生成します</param>
        ''' <param name="trans">処理に使用する SqlTransaction オブジェクト。null を指定した場合、処理メソッドは適当なトランザクションを生成します /></param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>削除された行数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim param As New ParameterCollection
            ' strSql starts empty and is built by concatenation, and the trailing space on each
            ' fragment keeps the clauses apart.
            Dim strSql As String = ""

            'SQL文の設定
            strSql += "DELETE FROM M_HtsYoteiDofuken%NENDO% "
            strSql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            'パラメータ定義
            param.Add("@JimushoID", JimushoID)
            param.Add("@NaibuID", NaibuID)

            '入力データの削除
            If con Is Nothing Then
                Return Me.ExecDelete(strSql, param, DataVersion)
            Else
                ' The caller's connection and transaction are used only on this branch, the same
                ' split as SelectInfo and InsertInfo.
                Return Me.ExecDelete(con, trans, strSql, param, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' DBから対象データを検索するためのSQL文を返します
        ''' </summary>
        ''' <returns>
        ''' DBから対象データを検索するためのSQL文が返ります
        ''' </returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            Dim sql As New StringBuilder

            sql.Append("SELECT c.JimushoID, c.NaibuID, ")
            ' The columns are listed one by one, so a new table column is not read until it is
            ' added here; RowVersion, LastUpdateUserID and LastUpdateTime at the end come back
            ' with every row.
            sql.Append("c.TodofukenCode, c.TodofukenName, c.SeiriNumber, c.JimushoNumber, c.HojinNumber, c.ShinokuKbn, c.TeishutsuKenzeiName, c.TeishutsuKenzeiNameKbn, c.EltaxChihoKokyoCode, c.EltaxZeimuJimushoCode, c.SheitenAddress, c.SheitenAddressJigyosyoRendo, ")
            sql.Append("c.ShitenAddressKbn, c.HontenAddress, c.HontenAddressJigyosyoRendo, c.HontenAddressKbn, c.NozeichiTelShigai, c.NozeichiTelShinai, c.NozeichiTelBango, c.NozeichiTelKbn, c.NozeichiTelShigaiRendo, c.NozeichiTelShinaiRendo, c.NozeichiTelBangoRendo, c.HojinName, c.HojinNameKbn, c.HojinFurigana, ")
            sql.Append("c.HojinFuriganaKbn, c.DaihyoshaName, c.DaihyoshaNameKbn, c.DaihyoshaFurigana, c.DaihyoshaFuriganaKbn, c.KeiriSekininshaName, c.KeiriSekininshaNameKbn, c.KeiriSekininshaFurigana, c.KeiriSekininshaFuriganaKbn, c.JigyoShumoku, c.JigyoShumokuKbn, c.JigyoZeigaku, ")
            sql.Append("c.ZenTsukisu, c.ShotokuWarigaku, c.ShotokuWarigakuKbn, c.FukakachiWarigaku, c.FukakachiWarigakuKbn, c.ShihonWarigaku, c.ShihonWarigakuKbn, c.ShunyuWarigaku, c.ShunyuWarigakuKbn, c.ZenJigyonendoChihozeiTokubetsu, c.ChihoHojinzeiTokubetsuzeigaku, c.ChihoHojinzeiTokubetsuzeigakuKbn, c.YoteiShinkokuZeigaku, ")
            sql.Append("c.ShuseiJigyozeigaku, c.NoufuJigyozeigaku, c.ZennenShotokuTotal, c.ShotokuKingakuKazei, c.ShotokuKingakuZeigaku, c.ZennenShotokuUnder400Kazei, ")
            sql.Append("c.ZennenShotokuUnder400ZeiRitsu, c.ZennenShotokuUnder400Zeigaku, c.ZennenShotoku400To800Kazei, c.ZennenShotoku400To800ZeiRitsu, c.ZennenShotoku400To800Zeigaku, c.ZennenShotokuOver400Kazei, c.ZennenShotokuOver400ZeiRitsu, c.ZennenShotokuOver400Zeigaku, c.ZennenShotokuTotalazei, c.ZennenShotokuTotalZeigaku, ")
            sql.Append("c.ZennenShotokuKeigenZeiritsuKazei, c.ZennenShotokuKeigenZeiritsuZeiRitsu, c.ZennenShotokuKeigenZeiritsuZeigaku, c.ZennenFukakachiwariTotal, c.ZennenFukakachiwariKazei, c.ZennenFukakachiwariZeiritsu, c.ZennenFukakachiwariZeigaku, c.ZennenShihonwariTotal, c.ZennenShihonwariKazei, c.ZennenShihonwariZeiritsu, ")
            sql.Append("c.ZennenShihonwariZeigaku, c.ZennenShunyuwariTotal, c.ZennenShunyuwariKazei, c.ZennenShunyuwariZeiritsu, c.ZennenShunyuwariZeigaku, c.ZennenTotalJigyozei, c.ZennenKaiseiFusokuKojoGaku, c.ZennenJigyoTokuteiKifuKojoGaku, c.ZennenKasouKeiri, c.ZennenSozeiJoyaku, c.ZennenNofuJigyozei, c.ZennenNofuJigyozeiShotoku, ")
            sql.Append("c.ZennenNofuJigyozeiFukakachi, c.ZennenNofuJigyozeiShihon, c.ZennenNofuJigyozeiShunyu, c.TominzeiZennenHojinwari, c.TominzeiYoteiShinkoku,c.TominzeiYoteiShinkokuKbn, c.TominzeiShuseiToukiHojinzei, c.TominzeiNoufuHojinzei, c.TominzeiKintowariTsukisu, c.TominzeiKintowariCalc, c.TominzeiKintowariCalcKbn, c.TominzeiKintowariKingaku, ")
            sql.Append("c.TominzeiNoufuGaku, c.ZennenMeisaiHojinzeiKobetu, c.ZennenMeisaiHojinzeiKobetuKakko, c.ZennenMeisaiHojinzeiWarigaku, c.ZennenMeisaiTodofukenKifuKojoGaku, c.ZennenMeisaiForeignShotokuKojoGaku, c.ZennenMeisaiGaikokuHojinKojo, c.ZennenMeisaiKasouKeiri, c.ZennenMeisaiSozeiJoyaku, c.ZennenMeisaiNoufuHojinzei, c.ZennenMeisaiNoufuHojinzeiKbn, c.ZennenMeisaiLeaseHojinzei, ")
            sql.Append("c.ZennenMeisaiSashihikiHojinzeigaku, c.ShotokuwariKazei, c.ShotokuwariZeiritsu, c.ShotokuwariZeigaku, c.ShunyuwariKazei, c.ShunyuwariZeiritsu, c.ShunyuwariZeigaku, c.TotalChihoHojin, c.KasokeiriKojogaku, c.SozeiKojogaku, c.NofuChihoHojin, c.ZennendoFrom, c.ZennendoTo, c.Ho15no4Zeigaku, ")
            sql.Append("c.Bikou,c.HtsJimushoName,c.HtsJimushoNameKbn, c.KanyoZeirishiName, c.KanyoZeirishiNameKbn, c.KanyoZeirishiTel, c.KanyoZeirishiTelKbn, c.NofuTodofukenNumber, c.NofuKozaNumber, c.NofuKanyusha, ")
            sql.Append("c.NofuShoriJiko,c.NofuKanriNumber, c.NofuKanriNumberKbn, c.NofudofuHojinzei, c.NofudofuHojinzeiKbn, c.NofudofuKintowari, c.NofudofuKintowariKbn, c.NofudofuEntaikin, c.NofudofuTotal, c.NofuJigyoShotokuwari, c.NofuJigyoShotokuwariKbn, c.NofuJigyoFukakatiwari, ")
            sql.Append("c.NofuJigyoFukakatiwariKbn, c.NofuJigyoShihonwari, c.NofuJigyoShihonwariKbn, c.NofuJigyoShunyuwari, c.NofuJigyoShunyuwariKbn, c.NofuJigyoChihohojintokubetsu, c.NofuJigyoChihohojintokubetsuKbn, c.NofuJigyoChihohojintokubetsuTotal, c.NofuJigyoEntaikin, c.NofuJigyoKashoshinkokuKasan, c.NofuJigyoFushinkokuKasan, c.NofuJigyoJukasan, c.NofuJigyoTotal, ")
            sql.Append("c.Total, c.KazeiJimusho, c.NofuBankName, c.NofuShitenName, c.NofuTorimatomeZipCode, c.NofuTorimatome, c.RowVersion, c.LastUpdateUserID, c.LastUpdateTime ")


            ' The comma join with conditions in WHERE behaves as an inner join: a row of c with no
            ' M_HtsJigyoshoInfo row for the same IDs and two-character prefix is left out of the
            ' result.
            sql.Append("FROM  M_HtsYoteiDofuken%NENDO% as c, ")


            '道府県コードに１事業者しかない場合
            '新ソートのキーになる事業所NOを付加するロジックがあるから
            'SelectSQLのみ対応しておけばOK
            sql.Append("(")
            ' The derived table a is built over all offices and is narrowed to the requested pair
            ' only through the join conditions below.
            sql.Append("SELECT ")
            sql.Append("b.JimushoID, ")
            sql.Append("b.NaibuID, ")
            sql.Append("Substring(b.ShichosonCode,1,2) AS TodofukenCode, ")
            sql.Append("MIN(b.JigyoshoNumber) AS JigyoshoNumber ")
            sql.Append("FROM ")
            sql.Append("M_HtsJigyoshoInfo%NENDO% AS b ")
            sql.Append("GROUP BY ")
            sql.Append("b.JimushoID, ")
            sql.Append("b.NaibuID, ")
            sql.Append("Substring(b.ShichosonCode,1,2) ")
            sql.Append(") AS a ")

            sql.Append("WHERE ")
            sql.Append("c.JimushoID = a.JimushoID AND ")
            sql.Append("c.NaibuID = a.NaibuID AND ")
            sql.Append("c.TodofukenCode = a.TodofukenCode AND ")
            ' Only these two placeholders appear in the statement, and SelectInfo binds both of
            ' them.
            sql.Append("(c.JimushoID = @JimushoID) AND (c.NaibuID = @NaibuID)")

            sql.Append("ORDER BY ")
            ' Prefectures come back in ascending order of their lowest JigyoshoNumber; for
            ' example, 27 with minimum 3 comes before 13 with minimum 5, and prefectures tying on
            ' that number have no order fixed by the query.
            sql.Append("a.JigyoshoNumber ")

            ' The returned text still contains %NENDO% in both table names and is used unchanged
            ' by SelectInfo.
            Return sql.ToString

        End Function
#End Region

    End Class

End Namespace
