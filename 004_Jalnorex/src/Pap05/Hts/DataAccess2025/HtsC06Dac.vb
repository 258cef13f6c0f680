' Reads, inserts and deletes rows of the M_HtsC06x%NENDO% table, keyed by JimushoID and NaibuID,
' through the inherited DacBase helpers. SelectInfo takes its query text from SelectSQL and binds
' the two keys. It passes GetHtsC06x as a delegate, so the base class gets the DataSet it fills
' from that method. InsertInfo stamps every row of the M_HtsC06 table in the given DataSet with
' the user and current time before handing the table to ExecInsert. DeleteInfo removes all rows
' for one key pair. Each public method calls the base overload without connection arguments when
' con is Nothing, and the overload taking con and trans otherwise.
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 申告書別表１(一)DAC
    ''' </summary>
    <ClassVersion("11.4.1")>
    Public Class HtsC06Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' Fixed identifier exposed through IHtsDac; it is a constant string and does not depend on
        ''' the DataSet that GetHtsC06x builds.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsC06Data"
            End Get
        End Property

        ''' <summary>
        ''' 申告書別表１(一)の情報を取得するメソッド
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データのバージョン</param>
        ''' <returns>データセット</returns>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            Dim sql As String

            ' Taking the text from the public SelectSQL keeps the query executed here identical to
            ' the one IHtsDac exposes, so the columns, join and ordering live in one place.
            sql = SelectSQL()

            ' The names must match the @JimushoID and @NaibuID placeholders written in SelectSQL;
            ' JimushoID is bound as a String and NaibuID as an Integer.
            Dim parameters As New DacBase.ParameterCollection
            With parameters
                .Add("@JimushoID", JimushoID)
                .Add("@NaibuID", NaibuID)
                ' A Nothing connection selects the base overload without con and trans; any
                ' supplied connection is passed on with trans, which may itself still be Nothing
                ' because it is optional.
                If con Is Nothing Then

                    ' GetHtsC06x is handed over as a delegate rather than called here, so the base
                    ' class obtains the DataSet from it; the %NENDO% token stays in the SQL text
                    ' and goes to the base class together with DataVersion.
                    Return MyBase.ExecSelect(sql, _
                                        params:=parameters, _
                                        GetDataSet:=AddressOf GetHtsC06x, _
                                        DataVersion:=DataVersion)
                Else
                    ' Only the connection and transaction differ from the branch above; the SQL,
                    ' parameters, DataSet factory and DataVersion are the same.
                    Return MyBase.ExecSelect(con, _
                                        trans, sql, _
                                        params:=parameters, _
                                        GetDataSet:=AddressOf GetHtsC06x, _
                                        DataVersion:=DataVersion)
                End If

            End With

        End Function

        ''' <summary>
        ''' 型付データセットを取得
        ''' </summary>
        ''' <returns>取得した型付データセット</returns>
        Private Function GetHtsC06x() As DataSet

            ' Builds an untyped DataSet holding a single table with no columns; InsertInfo looks
            ' up the same name M_HtsC06, so both methods must keep this table name in step.
            Dim ds As DataSet
            ds = New DataSet

            ' 空のテーブル定義
            ds.Tables.Add("M_HtsC06")

            Return ds

        End Function

        ''' <summary>
        ''' 申告書別表１(一)のデータを追加するメソッド
        ''' </summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データのバージョン</param>
        ''' <returns>処理件数</returns>
        Public Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            ' Precondition: ds must contain a table named M_HtsC06; the DataTableCollection
            ' indexer returns Nothing for an unknown name, so .Rows would then throw
            ' NullReferenceException before anything is written.
            Dim rowCollection As DataRowCollection = ds.Tables("M_HtsC06").Rows


            ' Every row in the table is stamped, not only new ones, so the table must already
            ' define LastUpdateUserID and LastUpdateTime or the assignment throws.
            For Each Row As DataRow In rowCollection
                ' When the optional UserID is omitted, an empty string is stored as the updating
                ' user.
                Row("LastUpdateUserID") = UserID
                ' Now is local time read once per row, so rows in one call can differ by a few
                ' ticks rather than sharing one value.
                Row("LastUpdateTime") = Now
            Next

            ' The stamps above change the DataSet the caller passed in, so the caller still sees
            ' the new values after this method returns.
            If con Is Nothing Then
                ' M_HtsC06 names the source table inside ds and M_HtsC06x%NENDO% the database
                ' table; the %NENDO% token is passed through unchanged with DataVersion.
                Return MyBase.ExecInsert(ds, "M_HtsC06", "M_HtsC06x%NENDO%", DataVersion)
            Else
                Return MyBase.ExecInsert(ds, "M_HtsC06", "M_HtsC06x%NENDO%", con, trans, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' 申告書別表１(一)を削除するメソッド
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="DataVersion">データのバージョン</param>
        ''' <returns>処理件数</returns>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim sql As String

            ' 削除用SQL
            Dim parameters As New DacBase.ParameterCollection
            With parameters
                sql = ""
                ' Uses the same x%NENDO% suffix as SelectSQL and InsertInfo, so delete, insert and
                ' select all address one table.
                sql &= "DELETE FROM M_HtsC06x%NENDO% "
                sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
                .Add("@JimushoID", JimushoID)
                .Add("@NaibuID", NaibuID)

                ' Same connection choice as SelectInfo: Nothing picks the base overload that takes
                ' no connection or transaction.
                If con Is Nothing Then
                    Return MyBase.ExecDelete(sql, _
                                        params:=parameters, _
                                        DataVersion:=DataVersion)
                Else
                    Return MyBase.ExecDelete(con, _
                                        trans, sql, _
                                        params:=parameters, _
                                        DataVersion:=DataVersion)
                End If

            End With

        End Function

        ''' <summary>
        ''' 申告書別表１(一)のSELECT文を生成するメソッド
        ''' </summary>
        ''' <returns>生成したSQL</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' Only fixed fragments are appended; the two keys reach the query solely through
            ' parameters bound by the caller, never through concatenation.
            Dim sql As New StringBuilder

            sql.Append("SELECT c.JimushoID, c.NaibuID, ")
            sql.Append("c.TodofukenCode, c.TodofukenName, c.ChohyoSakuseiAutoHandanKbn, c.ChohyoSakuseiKbn, c.SeiriNumber, c.JimushoNumber, c.HojinNumber, ")
            sql.Append("c.ShinokuKbn, c.TeishutsuKenzeiName, c.TeishutsuKenzeiNameKbn, ")
            sql.Append("c.EltaxChihoKokyoCode, c.EltaxZeimuJimushoCode, c.ShitenAddress, c.ShitenAddressJigyosyoRendo, ")
            sql.Append("c.ShitenAddressKbn, c.HontenAddress, c.HontenAddressJigyosyoRendo, c.HontenAddressKbn, c.TelShigai, ")
            sql.Append("c.TelShinai, c.TelBango, c.TelKbn, c.TelShigaiRendo, c.TelShinaiRendo, c.TelBangoRendo, c.HojinName, ")
            sql.Append("c.HojinNameKbn, c.HojinFurigana, c.HojinFuriganaKbn, c.DaihyoshaName, c.DaihyoshaNameKbn, c.DaihyoshaFurigana, ")
            sql.Append("c.DaihyoshaFuriganaKbn, c.KeiriSekininshaName, c.KeiriSekininshaNameKbn, c.KeiriSekininshaFurigana, c.KeiriSekininshaFuriganaKbn, c.JigyoShumoku, c.JigyoShumokuKbn, ")
            sql.Append("c.KazeiHojinZei, c.BunkatsuKazeiGaku, c.HojinZeiwariRitsu, c.HojinZeiwariRitsuKbn, c.HojinZeiwariGaku, c.TokuteiKifuKojoGaku, c.ForeignShotokuKojoGaku, c.ForeignHojinKojoGaku, c.ForeignHojinKojoGakuKbn, ")
            sql.Append("c.KasoKeiriHojinZeiwariKojoGaku, c.SashihikiHojinZeiwariGaku, ")
            sql.Append("c.KakuteiToukiHojinZeiwariGaku, c.KakuteiToukiHojinZeiwariChukanGaku, c.SozeiHojinZeiwariKojoGaku, ")
            sql.Append("c.NofuHojinZeiwariGaku, c.KintowariJimushoTsuki, c.KintowariNenGaku, c.KintowariNenGakuKbn, ")
            sql.Append("c.KintowariNenKintowariGaku, c.KintowariNenKintowariGakuKbn, c.KintowariKakuteiKintowariGaku, ")
            sql.Append("c.KintowariKakuteiKintowariChukanGaku, c.KintowariNofuKintowariGaku, c.NofuDofukenminZei, ")
            sql.Append("c.NofuDofukenminZeiKbn, c.MikomiNofuZei, c.SashihikiDofukenminZei, c.TokyoSpecialKazeiGaku, ")
            sql.Append("c.TokyoSpecialKazeiRitsu, c.TokyoSpecialKazeiRitsuKbn, c.TokyoSpecialKazeiZei, c.TokyoshichosonKazeiGaku, c.TokyoshichosonlKazeiRitsu, c.TokyoshichosonlKazeiRitsuKbn, ")
            sql.Append("c.TokyoshichosonlKazeiZei, ")
            sql.Append("c.ShotokuwariSogakuKazeiGaku, c.Shotokuwari400UnderKazeiGaku, c.Shotokuwari400UnderZeiRitsu, c.Shotokuwari400UnderZeiRitsuKbn, ")
            sql.Append("c.Shotokuwari400UnderZeiGaku, c.Shotokuwari800UnderKazeiGaku, c.Shotokuwari800UnderZeiRitsu, c.Shotokuwari800UnderZeiRitsuKbn, ")
            sql.Append("c.Shotokuwari800UnderZeiGaku, c.Shotokuwari800OverKazeiGaku, c.Shotokuwari800OverZeiRitsu, c.Shotokuwari800OverZeiRitsuKbn, ")
            sql.Append("c.Shotokuwari800OverZeiGaku, c.ShotokuwariKazeiTotalGaku, c.ShotokuwariZeiTotal, ")
            sql.Append("c.ShotokuwariKeigenKazeiGaku, c.ShotokuwariKeigenZeiRitsu, c.ShotokuwariKeigenZeiRitsuKbn, c.ShotokuwariKeigenZeiGaku, ")
            sql.Append("c.FukakachiSogaku, c.FukakachiKazeiGaku, c.FukakachiZeiRitsu, c.FukakachiZeiRitsuKbn, c.FukakachiZeiGaku, c.ShihonSogaku, ")
            sql.Append("c.ShihonKazeiGaku, c.ShihonZeiRitsu, c.ShihonZeiRitsuKbn, c.ShihonZeiGaku, c.ShunyuKazeiGaku, c.ShunyuZeiRitsu, ")
            sql.Append("c.ShunyuZeiGaku, c.JigyoZeiTotal, c.JigyoTokuteiKifuKojoGaku, c.KasoKeiriJigyoZeiKojoGaku, c.SashihikiJigyoZeiGaku, c.KakuteiToukiJigyoZeiGaku, ")
            sql.Append("c.KakuteiToukiJigyoZeiGakuKbn, c.KakuteiToukiJigyoZeiChukanGaku, c.ChukanShotokuwariGaku, ")
            sql.Append("c.ChukanFukakachiGaku, c.ChukanShihonGaku, c.ChukanShunyuGaku, c.SozeiJigyoZeiKojoGaku, ")
            sql.Append("c.NofuJigyoZeiGaku, c.NofuJigyoZeiShotokuwariGaku, c.NofuJigyoZeiShotokuwariGakuKbn, ")
            sql.Append("c.NofuJigyoZeiFukakachiGaku, c.NofuJigyoZeiFukakachiGakuKbn, c.NofuJigyoZeiShihonGaku, ")
            sql.Append("c.NofuJigyoZeiShihonGakuKbn, c.NofuJigyoZeiShunyuGaku, c.NofuJigyoZeiMikomiGaku, ")
            sql.Append("c.SashihikiJigyoZei, ")
            sql.Append("c.ShotokuwariKazei, c.ShotokuwariZeiritsu, c.ShotokuwariZeiritsuKbn, c.ShotokuwariZeigaku, c.ShunyuwariKazei, ")
            sql.Append("c.ShunyuwariZeiritsu, c.ShunyuwariZeigaku, c.TotalChihohojin, c.KasokeiriKojogaku, c.SashihikiTokubetsuZeiGaku, c.TokiChihohojinUp, ")
            sql.Append("c.TokiChihohojin, c.SozeiJoyakuKojogaku, c.NofusubekiTokubetsuzeigaku, c.MikomiNofuGaku, ")
            sql.Append("c.Sashihiki, c.ChoshuYuyoZeiGaku, c.KanpuchukanNofuGaku, c.KanpuchukanNofuGakuKbn, ")
            sql.Append("c.KampuKinyuBankName, c.KampuKinyuBankNameKbn, c.KampuKinyuShitenName, c.KampuKinyuShitenNameKbn, ")
            sql.Append("c.KampuKinyuYokinName, c.KampuKinyuYokinNameKbn, c.KampuKinyuKozaNumber, c.KampuKinyuKozaNumberKbn, c.YokukiChukanShinkokuYouhi, c.YokukiChukanShinkokuYouhiKbn, ")
            sql.Append("c.HtsJimushoName, c.HtsJimushoNameKbn, c.KanyoZeirishiName, c.KanyoZeirishiNameKbn, c.KanyoZeirishiTel, c.KanyoZeirishiTelKbn, ")
            sql.Append("c.InyoShurui, c.InyoJigyoshoName, c.InyoAddress, c.InyoJugyoshaTotal, ")
            sql.Append("c.InyoTokyoShichosonJigyoshoName, c.InyoTokyoShichosonAddress, c.InyoTokyoShichosonJugyoshaTotal, ")
            sql.Append("c.BunkatsuKijunJigyoZei, c.BunkatsuKijunHojinzeiwari, c.BunkatsuKijunTokubetsuku, c.BunkatsuKijunShichoson, ")
            sql.Append("c.NofuTodofukenCode, c.NofuKozaNumber, c.NofuKanyusha, c.NofuShoriJiko, c.NofuKanriNumber, c.NofuKanriNumberKbn, c.NofudofuHojinzei, ")
            sql.Append("c.NofudofuHojinzeiKbn, c.NofudofuKintowari, c.NofudofuKintowariKbn, c.NofudofuEntaikin, ")
            sql.Append("c.NofudofuTotal, c.NofuJigyoShotokuwari, c.NofuJigyoShotokuwariKbn, c.NofuJigyoFukakatiwari, ")
            sql.Append("c.NofuJigyoFukakatiwariKbn, c.NofuJigyoShihonwari, c.NofuJigyoShihonwariKbn, c.NofuJigyoShunyuwari, ")
            sql.Append("c.NofuJigyoShunyuwariKbn, c.NofuJigyoChihohojintokubetsu, c.NofuJigyoChihohojintokubetsuKbn, ")
            sql.Append("c.NofuJigyoChihohojintokubetsuTotal, c.NofuJigyoEntaikin, c.NofuJigyoKashoshinkokuKasan, ")
            sql.Append("c.NofuJigyoFushinkokuKasan, c.NofuJigyoJukasan, c.NofuJigyoTotal, c.Total, c.KazeiJimusho, c.NofuBankName, ")
            ' RowVersion, LastUpdateUserID and LastUpdateTime close the list, so the stamps
            ' written by InsertInfo are read back with every row.
            sql.Append("c.NofuShitenName, c.NofuTorimatomeZipCode, c.NofuTorimatome, c.RowVersion, c.LastUpdateUserID, c.LastUpdateTime ")
            ' Comma join: c is tied to the derived table a only by the WHERE conditions, so a row
            ' of c with no matching group in a is not returned at all.
            sql.Append("FROM  M_HtsC06x%NENDO% as c, ")
            sql.Append("(")
            sql.Append("SELECT ")
            sql.Append("b.JimushoID, ")
            sql.Append("b.NaibuID, ")
            sql.Append("Substring(b.ShichosonCode,1,2) AS TodofukenCode, ")
            ' With MIN per group, each (JimushoID, NaibuID, code prefix) yields exactly one row,
            ' so a row of c matches at most one row of a and is never duplicated.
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
            ' Narrows the result to the keys bound in SelectInfo; the grouping inside a is written
            ' over the whole JigyoshoInfo table and is limited only through these equalities.
            sql.Append("(c.JimushoID = @JimushoID) AND (c.NaibuID = @NaibuID)")
            ' Rows come back in order of each group's lowest JigyoshoNumber: group 13 with numbers
            ' 5 and 2 (minimum 2) and group 27 with 1 return the 27 row first; groups with equal
            ' minima have no fixed order between them.
            sql.Append("ORDER BY ")
            sql.Append("a.JigyoshoNumber ")

            ' The returned text still holds %NENDO% and both @ placeholders; SelectInfo supplies
            ' their values through the base class.
            Return sql.ToString

        End Function

    End Class

End Namespace
