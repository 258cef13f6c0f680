' Reads, inserts and deletes one office's Sono2 prefecture rows, which are stored in the
' year-suffixed M_HtsYoteiDofukenSono2x table. On the DataSet side, the TableName constant names
' that table M_HtsYoteiDofukenSono2, without the x. SelectInfo binds the JimushoID and NaibuID
' keys to the query from SelectSQL and lets the base ExecSelect fill a typed
' HtsYoteiDofukenSono2Data made by GetStrongTypeDataSet. InsertInfo stamps update user and time on
' the rows and maps the DataSet table onto the x-suffixed database table. DeleteInfo takes the
' base-generated DELETE and rewrites its table name to that same database table.
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' HTS予定道府県その２データアクセスクラスです。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class HtsYoteiDofukenSono2Dac
        Inherits DacBase
        Implements IHtsDac

#Region "定数宣言"

        ''' <summary>テーブル名称</summary>
        Private Const TableName As String = "M_HtsYoteiDofukenSono2"

#End Region

#Region "IHtsDac Members"

        ''' <summary>
        ''' IHtsDac.TypeDataSetId
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' The output DAC passes this value to FindDataset, so it names the result dataset
                ' that the Sono2 rows are merged into.
                TypeDataSetId = "HtsYoteiDofukenSono2Data"
            End Get
        End Property

        ''' <summary>
        ''' IHtsDac.SelectInfo
        ''' </summary>
        ''' <param name="jimushoID">事務所ID</param>
        ''' <param name="naibuID">内部管理者ID</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="dataVersion">データバージョン</param>
        ''' <returns>選択データセット</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal jimushoID As String, _
                                   ByVal naibuID As Integer, _
                                   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                   Optional ByVal dataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            ' The query refers to @JimushoID and @NaibuID, both added below, and keeps %NENDO% in
            ' its table names for the execute call that also receives dataVersion.
            Dim sql As String = Me.SelectSQL
            Dim param As New ParameterCollection

            'パラメータの設定
            param.Add("@JimushoID", jimushoID)
            param.Add("@NaibuID", naibuID)

            'データの取得
            If con Is Nothing Then
                ' Without a connection, trans is not forwarded; it only takes part when con is
                ' supplied as well.
                Return ExecSelect(sql, param, AddressOf Me.GetStrongTypeDataSet, dataVersion)
            Else
                ' With a connection, both con and trans go to the base overload, so the read uses
                ' the caller's connection.
                Return ExecSelect(con, trans, sql, param, AddressOf Me.GetStrongTypeDataSet, dataVersion)
            End If

        End Function

        ''' <summary>
        ''' IHtsDac.InsertInfo
        ''' </summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="dataVersion">データバージョン</param>
        ''' <param name="userId">ユーザーID</param>
        ''' <returns>処理結果件数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, _
                   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                   Optional ByVal dataVersion As Integer = 0, _
                   Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo

            ' ds must contain a table named by TableName (M_HtsYoteiDofukenSono2, without the x),
            ' otherwise the indexer yields Nothing and .Rows throws. Every row there is stamped
            ' with userId, empty when omitted, and the local time from Now.
            For Each row As DataRow In ds.Tables(TableName).Rows
                '行更新者設定
                row("LastUpdateUserID") = userId
                '行更新日時設定
                row("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' TableName picks the rows out of ds, while the third argument names the database
                ' table M_HtsYoteiDofukenSono2x%NENDO%, so the two names differ by the x.
                Return Me.ExecInsert(ds, TableName, "M_HtsYoteiDofukenSono2x%NENDO%", dataVersion)
            Else
                ' trans is forwarded only on this branch, together with the caller's connection.
                Return Me.ExecInsert(ds, TableName, "M_HtsYoteiDofukenSono2x%NENDO%", con, trans, dataVersion)
            End If

        End Function

        ''' <summary>
        ''' IHtsDac.DeleteInfo
        ''' </summary>
        ''' <param name="jimushoID">事務所ID</param>
        ''' <param name="naibuID">内部管理者ID</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <param name="dataVersion">データバージョン</param>
        ''' <returns>処理結果件数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal jimushoID As String, _
                                   ByVal naibuID As Integer, _
                                   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                   Optional ByVal dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim params As New ParameterCollection
            Dim strSql As String

            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            ' GetDeleteSQL receives the DataSet-side name, without the x, and the two key
            ' parameters that the statement is expected to use.
            strSql = GetDeleteSQL(TableName, params)
            ' Replace rewrites every occurrence of M_HtsYoteiDofukenSono2%NENDO% to the x-suffixed
            ' name, so the delete targets the same table InsertInfo writes and SelectSQL reads; if
            ' the generated text spells the name any other way, Replace leaves it as it is.
            strSql = strSql.Replace("M_HtsYoteiDofukenSono2%NENDO%", "M_HtsYoteiDofukenSono2x%NENDO%")

            If con Is Nothing Then
                Return MyBase.ExecDelete(strSql, params, dataVersion)
            Else
                ' The same params collection used to build the statement is passed for binding,
                ' with the caller's connection and transaction.
                Return MyBase.ExecDelete(con, trans, strSql, params, dataVersion)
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

            ' This has the same join and ordering shape as the main prefecture DAC's SelectSQL,
            ' but the column list is that of the Sono2 table, including the D1 and D3 column
            ' groups and ChoshuYuyoZeiGaku.
            Dim sql As New StringBuilder

            ' The columns are listed one by one, so a column added to the table is not read until
            ' it appears here; the last three feed RowVersion and the update stamp back to the
            ' caller.
            sql.Append("SELECT c.JimushoID, c.NaibuID, ")
            sql.Append("c.TodofukenCode, c.TodofukenName, c.SeiriNumber, c.JimushoNumber, c.HojinNumber, c.ShinokuKbn, c.TeishutsuKenzeiName, c.TeishutsuKenzeiNameKbn, ")
            sql.Append("c.EltaxChihoKokyoCode, c.EltaxZeimuJimushoCode, c.SheitenAddress, c.SheitenAddressJigyosyoRendo, c.ShitenAddressKbn, c.HontenAddress, ")
            sql.Append("c.HontenAddressJigyosyoRendo, c.HontenAddressKbn, c.NozeichiTelShigai, c.NozeichiTelShinai, c.NozeichiTelBango, c.NozeichiTelKbn, ")
            sql.Append("c.NozeichiTelShigaiRendo, c.NozeichiTelShinaiRendo, c.NozeichiTelBangoRendo, c.HojinName, c.HojinNameKbn, c.HojinFurigana, c.HojinFuriganaKbn, ")
            sql.Append("c.DaihyoshaName, c.DaihyoshaNameKbn, c.DaihyoshaFurigana, c.DaihyoshaFuriganaKbn, c.KeiriSekininshaName, c.KeiriSekininshaNameKbn, ")
            sql.Append("c.KeiriSekininshaFurigana, c.KeiriSekininshaFuriganaKbn, c.JigyoShumoku, c.JigyoShumokuKbn, c.TominzeiZennenHojinwari, ")
            sql.Append("c.TominzeiYoteiShinkoku, c.TominzeiYoteiShinkokuKbn, c.TominzeiShuseiToukiHojinzei, c.TominzeiNoufuHojinzei, c.TominzeiKintowariTsukisu, ")
            sql.Append("c.TominzeiKintowariCalc, c.TominzeiKintowariCalcKbn, c.TominzeiKintowariKingaku, c.TominzeiNoufuGaku, c.JigyoZeigaku, c.ZenTsukisu, c.D1ShotokuWarigaku, ")
            sql.Append("c.D1ShotokuWarigakuKbn, c.D1FukakachiWarigaku, c.D1FukakachiWarigakuKbn, c.D1ShihonWarigaku, c.D1ShihonWarigakuKbn, c.D1ShunyuWarigaku, c.D1ShunyuWarigakuKbn, ")
            sql.Append("c.D3ShotokuWarigaku, c.D3ShotokuWarigakuKbn, c.D3FukakachiWarigaku, c.D3FukakachiWarigakuKbn, c.D3ShihonWarigaku, c.D3ShihonWarigakuKbn, ")
            sql.Append("c.D3ShunyuWarigaku, c.D3ShunyuWarigakuKbn, c.ZenJigyonendoChihozeiTokubetsu, c.Tokubetsuzeigaku, c.TokubetsuzeigakuKbn, ")
            sql.Append("c.YoteiShinkokuZeigaku, c.ShuseiJigyozeigaku, c.NoufuJigyozeigaku, c.ChoshuYuyoZeiGaku, c.ZennendoFrom, c.ZennendoTo, c.Bikou, ")
            sql.Append("c.HtsJimushoName, c.HtsJimushoNameKbn, c.KanyoZeirishiName, c.KanyoZeirishiNameKbn, c.KanyoZeirishiTel, c.KanyoZeirishiTelKbn, ")
            sql.Append("c.NofuTodofukenNumber, c.NofuKozaNumber, c.NofuKanyusha, c.NofuShoriJiko, c.NofuKanriNumber, c.NofuKanriNumberKbn, ")
            sql.Append("c.NofudofuHojinzei, c.NofudofuHojinzeiKbn, c.NofudofuKintowari, c.NofudofuKintowariKbn, c.NofudofuEntaikin, c.NofudofuTotal, ")
            sql.Append("c.NofuJigyoShotokuwari, c.NofuJigyoShotokuwariKbn, c.NofuJigyoFukakatiwari, c.NofuJigyoFukakatiwariKbn, c.NofuJigyoShihonwari, c.NofuJigyoShihonwariKbn, ")
            sql.Append("c.NofuJigyoShunyuwari, c.NofuJigyoShunyuwariKbn, c.NofuJigyoChihohojintokubetsu, c.NofuJigyoChihohojintokubetsuKbn, c.NofuJigyoChihohojintokubetsuTotal, ")
            sql.Append("c.NofuJigyoEntaikin, c.NofuJigyoKashoshinkokuKasan, c.NofuJigyoFushinkokuKasan, c.NofuJigyoJukasan, c.NofuJigyoTotal, c.Total, c.KazeiJimusho, ")
            sql.Append("c.NofuBankName, c.NofuShitenName, c.NofuTorimatomeZipCode, c.NofuTorimatome, c.RowVersion, c.LastUpdateUserID, c.LastUpdateTime ")
            ' Reading the x-suffixed table keeps this query consistent with InsertInfo and
            ' DeleteInfo. Through the comma (inner) join, a row of c with no M_HtsJigyoshoInfo row
            ' for its IDs and prefecture prefix is dropped.
            sql.Append("FROM  M_HtsYoteiDofukenSono2x%NENDO% as c, ")

            '道府県コードに１事業者しかない場合
            '新ソートのキーになる事業所NOを付加するロジックがあるから
            'SelectSQLのみ対応しておけばOK
            sql.Append("(")
            ' a reduces M_HtsJigyoshoInfo to one row per JimushoID, NaibuID and first two
            ' characters of ShichosonCode. Because these three columns are unique in a, the join
            ' never duplicates a row of c.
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
            ' Only these two placeholders are used, and SelectInfo binds both of them.
            sql.Append("(c.JimushoID = @JimushoID) AND (c.NaibuID = @NaibuID)")


            sql.Append("ORDER BY ")
            ' Rows come back in ascending order of each prefecture's lowest JigyoshoNumber; ties
            ' are not ordered any further.
            sql.Append("a.JigyoshoNumber ")

            Return sql.ToString()
        End Function

#End Region

#Region "その他メソッド"

        ''' <summary>
        ''' 強いデータセットにデータを取得します
        ''' </summary>
        ''' <returns>HTS予定道府県その２データセット</returns>
        ''' <remarks></remarks>
        Private Function GetStrongTypeDataSet() As DataSet

            ' Returning the typed HtsYoteiDofukenSono2Data gives ExecSelect a dataset with that
            ' type's tables, unlike the untyped dataset of the main prefecture DAC.
            GetStrongTypeDataSet = New HtsYoteiDofukenSono2Data

        End Function

#End Region

    End Class

End Namespace
