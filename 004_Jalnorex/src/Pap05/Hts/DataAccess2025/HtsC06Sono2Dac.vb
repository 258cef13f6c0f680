' Reads, inserts and deletes rows of the M_HtsC06Sono2x%NENDO% table, keyed by JimushoID and
' NaibuID, through the inherited DacBase helpers. It follows the same path as HtsC06Dac, with
' three differences. Its DataSet factory returns a typed HtsC06Sono2Data. One TableName constant
' names both the DataSet table and the base of the database table. Its DELETE comes from
' GetDeleteSQL and is then adjusted. SelectInfo takes its text from SelectSQL, and InsertInfo
' stamps the update columns before ExecInsert. Each public method uses the base overload without a
' connection when con is Nothing, and the one taking con and trans otherwise.
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' Its only own field is the TableName constant; all database work goes through members
    ''' inherited from DacBase.
    ''' </summary>
    Public Class HtsC06Sono2Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Serves as the DataSet table name that InsertInfo reads and as the base of the database
        ''' table name in DeleteInfo; any DataSet passed to InsertInfo must carry a table with
        ''' exactly this name.
        ''' </summary>
        Private Const TableName As String = "M_HtsC06Sono2"

        ''' <summary>
        ''' Fixed identifier exposed through IHtsDac; it equals the name of the typed dataset class
        ''' that GetStrongTypeDataSet creates.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsC06Sono2Data"
            End Get
        End Property

        ''' <summary>
        ''' 別表１(一)の情報を取得する
        ''' </summary>
        ''' <param name="jimushoID">事務所ID</param>
        ''' <param name="naibuID">内部ID</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="dataVersion">データのバージョン</param>
        ''' <returns>データセット</returns>
        Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            Dim sql As String

            ' Taking the text from the public SelectSQL keeps the query executed here identical to
            ' the one exposed through IHtsDac.
            sql = SelectSQL()

            ' The names must match the @JimushoID and @NaibuID placeholders in SelectSQL;
            ' ParameterCollection is the nested DacBase type, reachable unqualified through
            ' inheritance.
            Dim parameters As New ParameterCollection
            With parameters
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
                ' A Nothing connection picks the overload without connection arguments; otherwise
                ' con and trans are passed on together, and trans may still be Nothing.
                If con Is Nothing Then

                    ' The factory is passed as a delegate, so the base class gets a new typed
                    ' HtsC06Sono2Data each time it invokes it, unlike the untyped DataSet that
                    ' HtsC06Dac supplies.
                    Return MyBase.ExecSelect(sql, _
                                        params:=parameters, _
                                        GetDataSet:=AddressOf GetStrongTypeDataSet, _
                                        DataVersion:=dataVersion)
                Else
                    ' Only the connection and transaction differ from the branch above; the SQL,
                    ' parameters, factory and DataVersion are the same.
                    Return MyBase.ExecSelect(con, _
                                        trans, _
                                        sql, _
                                        params:=parameters, _
                                        GetDataSet:=AddressOf GetStrongTypeDataSet, _
                                        DataVersion:=dataVersion)
                End If

            End With

        End Function

        ''' <summary>
        ''' Returns a new, empty typed dataset on each call; the tables and columns come from the
        ''' HtsC06Sono2Data schema, not from this method.
        ''' </summary>
        Private Function GetStrongTypeDataSet() As DataSet

            Dim ds As New HtsC06Sono2Data

            Return ds

        End Function

        ''' <summary>
        ''' 別表１(一)のデータを追加する
        ''' </summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="dataVersion">データのバージョン</param>
        ''' <returns>処理件数</returns>
        Public Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0, Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo

            ' Precondition: ds must hold a table named by TableName; the indexer returns Nothing
            ' for an unknown name, and .Rows would then throw before any insert takes place.
            Dim rowCollection As DataRowCollection = ds.Tables(TableName).Rows

            ' Every row is stamped, so the table must define LastUpdateUserID and LastUpdateTime;
            ' the changes are made on the caller's DataSet and remain after return.
            For Each Row As DataRow In rowCollection
                ' When userId is omitted, an empty string is stored as the updating user.
                Row("LastUpdateUserID") = userId
                ' Now is local time read once per row, so rows stamped in one call may differ by a
                ' few ticks.
                Row("LastUpdateTime") = Now
            Next

            ' Same connection rule as SelectInfo: Nothing selects the base overload without con
            ' and trans.
            If con Is Nothing Then
                ' TableName is the source table in ds and M_HtsC06Sono2x%NENDO% the database
                ' target; the %NENDO% token passes through unchanged together with dataVersion.
                Return MyBase.ExecInsert(ds, TableName, "M_HtsC06Sono2x%NENDO%", dataVersion)
            Else
                Return MyBase.ExecInsert(ds, TableName, "M_HtsC06Sono2x%NENDO%", con, trans, dataVersion)
            End If

        End Function

        ''' <summary>
        ''' 別表１(一)を削除する
        ''' </summary>
        ''' <param name="jimushoID">事務所ID</param>
        ''' <param name="naibuID">内部ID</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="dataVersion">データのバージョン</param>
        ''' <returns>処理件数</returns>
        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            ' 削除用SQL
            Dim parameters As New ParameterCollection
            ' Both keys are added before GetDeleteSQL is called, so the collection it receives
            ' already holds them, and the same collection is then passed to ExecDelete.
            With parameters
                .Add("@JimushoID", jimushoID)
                .Add("@NaibuID", naibuID)
                ' GetDeleteSQL receives TableName and the parameters. The Replace that follows
                ' turns each M_HtsC06Sono2%NENDO% into M_HtsC06Sono2x%NENDO%, the name used by
                ' SelectSQL and InsertInfo. Text without that exact sequence is left unchanged, so
                ' the x suffix is added only where the table name is followed directly by the
                ' token.
                Dim sql As String = GetDeleteSQL(TableName, parameters)
                ' DBSpectでは「%NENDO%」を「x」で表示するため
                sql = sql.Replace(TableName + "%NENDO%", TableName + "x%NENDO%")
                ' Nothing selects the ExecDelete overload that takes no connection; otherwise con
                ' and trans are passed ahead of the SQL.
                If con Is Nothing Then
                    Return MyBase.ExecDelete(sql,
                                             parameters,
                                             dataVersion)
                Else

                    ' Passing the caller's con and trans lets this delete share that connection
                    ' and transaction with other calls made on them, such as InsertInfo.
                    Return MyBase.ExecDelete(con,
                                             trans,
                                             sql,
                                             parameters,
                                             dataVersion)
                End If

            End With

        End Function

        ''' <summary>
        ''' 別表１(一)のSELECT文を生成するメソッド
        ''' </summary>
        ''' <returns>生成したSQL</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' Only fixed fragments are appended; the two keys reach the query solely through bound
            ' parameters.
            Dim sql As New StringBuilder

            sql.Append("SELECT c.JimushoID, c.NaibuID, ")
            sql.Append("c.TodofukenCode, c.TodofukenName, c.ChohyoSakuseiAutoHandanKbn, c.ChohyoSakuseiKbn, c.SeiriNumber, c.JimushoNumber, c.HojinNumber, c.ShinokuKbn, ")
            sql.Append("c.TeishutsuKenzeiName, c.TeishutsuKenzeiNameKbn, c.EltaxChihoKokyoCode, c.EltaxZeimuJimushoCode, c.ShitenAddress, ")
            sql.Append("c.ShitenAddressJigyosyoRendo, c.ShitenAddressKbn, c.HontenAddress, c.HontenAddressJigyosyoRendo, c.HontenAddressKbn, ")
            sql.Append("c.TelShigai, c.TelShinai, c.TelBango, c.TelKbn, c.TelShigaiRendo, c.TelShinaiRendo, c.TelBangoRendo, c.HojinName, c.HojinNameKbn, ")
            sql.Append("c.HojinFurigana, c.HojinFuriganaKbn, c.DaihyoshaName, c.DaihyoshaNameKbn, c.DaihyoshaFurigana, c.DaihyoshaFuriganaKbn, ")
            sql.Append("c.KeiriSekininshaName, c.KeiriSekininshaNameKbn, c.KeiriSekininshaFurigana, c.KeiriSekininshaFuriganaKbn, c.JigyoShumoku, c.JigyoShumokuKbn, ")
            sql.Append("c.KazeiHojinZei, c.BunkatsuKazeiGaku, c.HojinZeiwariRitsu, c.HojinZeiwariRitsuKbn, c.HojinZeiwariGaku, c.TokuteiKifuKojoGaku, ")
            sql.Append("c.ForeignShotokuKojoGaku, c.ForeignHojinKojoGaku, c.ForeignHojinKojoGakuKbn, c.KasoKeiriHojinZeiwariKojoGaku, c.SashihikiHojinZeiwariGaku, ")
            sql.Append("c.KakuteiToukiHojinZeiwariGaku, c.KakuteiToukiHojinZeiwariChukanGaku, c.SozeiHojinZeiwariKojoGaku, c.NofuHojinZeiwariGaku, ")
            sql.Append("c.KintowariJimushoTsuki, c.KintowariNenGaku, c.KintowariNenGakuKbn, c.KintowariNenKintowariGaku, c.KintowariNenKintowariGakuKbn, ")
            sql.Append("c.KintowariKakuteiKintowariGaku, c.KintowariKakuteiKintowariChukanGaku, c.KintowariNofuKintowariGaku, c.NofuDofukenminZei, c.NofuDofukenminZeiKbn, ")
            sql.Append("c.MikomiNofuZei, c.SashihikiDofukenminZei, c.TokyoSpecialKazeiGaku, c.TokyoSpecialKazeiRitsu, c.TokyoSpecialKazeiRitsuKbn, c.TokyoSpecialKazeiZei, ")
            ' From here the Shotokuwari, Fukakachi and Shihon column groups, and later Shunyu and
            ' the Chukan and Nofu amounts, appear in D1- and D3-prefixed copies, where HtsC06Dac
            ' lists each group once without a prefix.
            sql.Append("c.TokyoshichosonKazeiGaku, c.TokyoshichosonlKazeiRitsu, c.TokyoshichosonlKazeiRitsuKbn, c.TokyoshichosonlKazeiZei, c.D1ShotokuwariSogakuKazeiGaku, ")
            sql.Append("c.D1Shotokuwari400UnderKazeiGaku, c.D1Shotokuwari400UnderZeiRitsu, c.D1Shotokuwari400UnderZeiRitsuKbn, c.D1Shotokuwari400UnderZeiGaku, ")
            sql.Append("c.D1Shotokuwari800UnderKazeiGaku, c.D1Shotokuwari800UnderZeiRitsu, c.D1Shotokuwari800UnderZeiRitsuKbn, c.D1Shotokuwari800UnderZeiGaku, ")
            sql.Append("c.D1Shotokuwari800OverKazeiGaku, c.D1Shotokuwari800OverZeiRitsu, c.D1Shotokuwari800OverZeiRitsuKbn, c.D1Shotokuwari800OverZeiGaku, ")
            sql.Append("c.D1ShotokuwariKazeiTotalGaku, c.D1ShotokuwariZeiTotal, c.D1ShotokuwariKeigenKazeiGaku, c.D1ShotokuwariKeigenZeiRitsu, c.D1ShotokuwariKeigenZeiRitsuKbn, ")
            sql.Append("c.D1ShotokuwariKeigenZeiGaku, c.D1FukakachiSogaku, c.D1FukakachiKazeiGaku, c.D1FukakachiZeiRitsu, c.D1FukakachiZeiRitsuKbn, c.D1FukakachiZeiGaku, ")
            sql.Append("c.D1ShihonSogaku, c.D1ShihonKazeiGaku, c.D1ShihonZeiRitsu, c.D1ShihonZeiRitsuKbn, c.D1ShihonZeiGaku, c.D3ShotokuwariSogaku, c.D3ShotokuwariKazeiGaku, ")
            sql.Append("c.D3ShotokuwariZeiRitsu, c.D3ShotokuwariZeiRitsuKbn, c.D3ShotokuwariZeiGaku, c.D3FukakachiSogaku, c.D3FukakachiKazeiGaku, c.D3FukakachiZeiRitsu, c.D3FukakachiZeiRitsuKbn, ")
            sql.Append("c.D3FukakachiZeiGaku, c.D3ShihonSogaku, c.D3ShihonKazeiGaku, c.D3ShihonZeiRitsu, c.D3ShihonZeiRitsuKbn, c.D3ShihonZeiGaku, c.D3ShunyuSogaku, ")
            sql.Append("c.D3ShunyuKazeiGaku, c.D3ShunyuZeiRitsu, c.D3ShunyuZeiRitsuKbn, c.D3ShunyuZeiGaku, c.JigyoZeiTotal, c.JigyoTokuteiKifuKojoGaku, ")
            sql.Append("c.KasoKeiriJigyoZeiKojoGaku, c.SashihikiJigyoZeiGaku, c.KakuteiToukiJigyoZeiGaku, c.KakuteiToukiJigyoZeiGakuKbn, c.KakuteiToukiJigyoZeiChukanGaku, ")
            sql.Append("c.D1ChukanShotokuwariGaku, c.D1ChukanFukakachiGaku, c.D1ChukanShihonGaku, c.D1ChukanShunyuGaku, c.D3ChukanShotokuwariGaku, ")
            sql.Append("c.D3ChukanFukakachiGaku, c.D3ChukanShihonGaku, c.D3ChukanShunyuGaku, c.SozeiJigyoZeiKojoGaku, c.NofuJigyoZeiGaku, c.D1NofuJigyoZeiShotokuwariGaku, ")
            sql.Append("c.D1NofuJigyoZeiShotokuwariGakuKbn, c.D1NofuJigyoZeiFukakachiGaku, c.D1NofuJigyoZeiFukakachiGakuKbn, c.D1NofuJigyoZeiShihonGaku, c.D1NofuJigyoZeiShihonGakuKbn, ")
            sql.Append("c.D1NofuJigyoZeiShunyuGaku, c.D1NofuJigyoZeiShunyuGakuKbn, c.D3NofuJigyoZeiShotokuwariGaku, c.D3NofuJigyoZeiShotokuwariGakuKbn, ")
            sql.Append("c.D3NofuJigyoZeiFukakachiGaku, c.D3NofuJigyoZeiFukakachiGakuKbn, c.D3NofuJigyoZeiShihonGaku, c.D3NofuJigyoZeiShihonGakuKbn, ")
            sql.Append("c.D3NofuJigyoZeiShunyuGaku, c.D3NofuJigyoZeiShunyuGakuKbn, c.NofuJigyoZeiMikomiGaku, c.SashihikiJigyoZei, c.ShotokuwariKazei, ")
            sql.Append("c.ShotokuwariZeiritsu, c.ShotokuwariZeiritsuKbn, c.ShotokuwariZeigaku, c.ShunyuwariKazei, c.ShunyuwariZeiritsu, c.ShunyuwariZeiritsuKbn, ")
            sql.Append("c.ShunyuwariZeigaku, c.TotalChihohojin, c.KasokeiriKojogaku, c.SashihikiTokubetsuZeiGaku, c.TokiChihohojinUp, c.TokiChihohojin, c.SozeiJoyakuKojogaku, ")
            sql.Append("c.NofusubekiTokubetsuzeigaku, c.MikomiNofuGaku, c.Sashihiki, c.ChoshuYuyoZeiGaku, c.KanpuchukanNofuGaku, c.KanpuchukanNofuGakuKbn, ")
            sql.Append("c.KampuKinyuBankName, c.KampuKinyuBankNameKbn, c.KampuKinyuShitenName, c.KampuKinyuShitenNameKbn, c.KampuKinyuYokinName, c.KampuKinyuYokinNameKbn, ")
            sql.Append("c.KampuKinyuKozaNumber, c.KampuKinyuKozaNumberKbn, c.YokukiChukanShinkokuYouhi, c.YokukiChukanShinkokuYouhiKbn, c.HtsJimushoName, c.HtsJimushoNameKbn, c.KanyoZeirishiName, c.KanyoZeirishiNameKbn, ")
            sql.Append("c.KanyoZeirishiTel, c.KanyoZeirishiTelKbn, c.InyoShurui, c.InyoJigyoshoName, c.InyoAddress, c.InyoJugyoshaTotal, c.InyoTokyoShichosonJigyoshoName, ")
            sql.Append("c.InyoTokyoShichosonAddress, c.InyoTokyoShichosonJugyoshaTotal, c.BunkatsuKijunJigyoZei, c.BunkatsuKijunHojinzeiwari, c.BunkatsuKijunTokubetsuku, ")
            sql.Append("c.BunkatsuKijunShichoson, c.NofuTodofukenCode, c.NofuKozaNumber, c.NofuKanyusha, c.NofuShoriJiko, c.NofuKanriNumber, c.NofuKanriNumberKbn, ")
            sql.Append("c.NofudofuHojinzei, c.NofudofuHojinzeiKbn, c.NofudofuKintowari, c.NofudofuKintowariKbn, c.NofudofuEntaikin, c.NofudofuTotal, ")
            sql.Append("c.NofuJigyoShotokuwari, c.NofuJigyoShotokuwariKbn, c.NofuJigyoFukakatiwari, c.NofuJigyoFukakatiwariKbn, c.NofuJigyoShihonwari, c.NofuJigyoShihonwariKbn, ")
            sql.Append("c.NofuJigyoShunyuwari, c.NofuJigyoShunyuwariKbn, c.NofuJigyoChihohojintokubetsu, c.NofuJigyoChihohojintokubetsuKbn, c.NofuJigyoChihohojintokubetsuTotal, ")
            sql.Append("c.NofuJigyoEntaikin, c.NofuJigyoKashoshinkokuKasan, c.NofuJigyoFushinkokuKasan, c.NofuJigyoJukasan, c.NofuJigyoTotal, c.Total, c.KazeiJimusho, ")
            ' RowVersion and the update stamps written by InsertInfo are read back with every row.
            sql.Append("c.NofuBankName, c.NofuShitenName, c.NofuTorimatomeZipCode, c.NofuTorimatome, c.RowVersion, c.LastUpdateUserID, c.LastUpdateTime ")
            ' Comma join with the derived table a; only the WHERE conditions tie them, so a c row
            ' with no matching group is excluded.
            sql.Append("FROM  M_HtsC06Sono2x%NENDO% as c, ")
            sql.Append("(")
            sql.Append("SELECT ")
            sql.Append("b.JimushoID, ")
            sql.Append("b.NaibuID, ")
            sql.Append("Substring(b.ShichosonCode,1,2) AS TodofukenCode, ")
            ' Grouping yields one row per (JimushoID, NaibuID, prefix), so each c row matches at
            ' most one a row and is never duplicated by the join.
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
            ' Restricts the result to the key pair bound in SelectInfo; the grouping in a is
            ' written over the whole JigyoshoInfo table.
            sql.Append("(c.JimushoID = @JimushoID) AND (c.NaibuID = @NaibuID)")
            ' Rows are ordered by each group's lowest JigyoshoNumber: groups with minima 7 and 3
            ' return the 3 row first, and equal minima leave the order between those rows
            ' unspecified.
            sql.Append("ORDER BY ")
            sql.Append("a.JigyoshoNumber ")

            ' The text still contains %NENDO% and both @ placeholders; SelectInfo supplies their
            ' values through the base class.
            Return sql.ToString

        End Function

    End Class
End Namespace
