' Reads, inserts and deletes one office's Sono2Jiyo prefecture rows in the year-suffixed
' M_HtsYoteiDofukenSono2Jiyo table, whose name is shared by the DataSet table and the database
' table. SelectInfo binds the JimushoID and NaibuID keys to the query from SelectSQL and lets the
' base ExecSelect fill a typed HtsYoteiDofukenSono2JiyoData from GetStrongTypeDataSet. InsertInfo
' stamps update user and time on each row before calling ExecInsert, and DeleteInfo passes the
' base-generated DELETE through unchanged. The output DAC reaches this class only through IHtsDac
' and finds the dataset to merge into by TypeDataSetId.
Imports System.Text
Imports Jalnorex.Pap05.Framework.Exception
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' HTS予定道府県その２事業用データアクセスクラスです。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class HtsYoteiDofukenSono2JiyoDac
        Inherits DacBase
        Implements IHtsDac

#Region "定数宣言"

        ''' <summary>テーブル名称</summary>
        Private Const TableName As String = "M_HtsYoteiDofukenSono2Jiyo"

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
                ' FindDataset in the output DAC is called with this value, so it decides which
                ' result dataset receives the Sono2Jiyo rows.
                TypeDataSetId = "HtsYoteiDofukenSono2JiyoData"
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

            ' The query uses @JimushoID and @NaibuID, both bound below, and leaves %NENDO% in its
            ' table names.
            Dim sql As String = Me.SelectSQL
            Dim param As New ParameterCollection

            'パラメータの設定
            param.Add("@JimushoID", jimushoID)
            param.Add("@NaibuID", naibuID)

            'データの取得
            If con Is Nothing Then
                ' Without a connection, trans is not forwarded, so a transaction only takes part
                ' together with a connection.
                Return ExecSelect(sql, param, AddressOf Me.GetStrongTypeDataSet, dataVersion)
            Else
                ' With a connection, both con and trans reach the base overload and the read runs
                ' on the caller's connection.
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

            ' ds must hold a table named M_HtsYoteiDofukenSono2Jiyo, since a missing name yields
            ' Nothing and .Rows then throws. Each row is stamped with userId, empty when omitted,
            ' and the local time from Now.
            For Each row As DataRow In ds.Tables(TableName).Rows
                '行更新者設定
                row("LastUpdateUserID") = userId
                '行更新日時設定
                row("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' Here the DataSet table and the database table share the base name, and only
                ' %NENDO% is added on the database side.
                Return Me.ExecInsert(ds, TableName, "M_HtsYoteiDofukenSono2Jiyo%NENDO%", dataVersion)
            Else
                ' As in SelectInfo, trans is forwarded only on the branch that also has a
                ' connection.
                Return Me.ExecInsert(ds, TableName, "M_HtsYoteiDofukenSono2Jiyo%NENDO%", con, trans, dataVersion)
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

            ' No table-name rewrite follows, unlike in the Sono2 DAC, because the name given to
            ' GetDeleteSQL is the same base name that InsertInfo writes to.
            strSql = GetDeleteSQL(TableName, params)

            If con Is Nothing Then
                Return MyBase.ExecDelete(strSql, params, dataVersion)
            Else
                ' The params collection used to build the statement is passed for binding,
                ' together with the caller's connection and transaction.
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

            ' This has the same join and ordering shape as the other prefecture DACs, but it reads
            ' the Sono2Jiyo columns, such as the ZennenMeisai group and the D1 and D3 groups.
            Dim sql As New StringBuilder

            ' The column list is spelled out, so a column added to the table is not read until it
            ' is listed here; RowVersion and the update stamp close the list.
            sql.Append("SELECT c.JimushoID, c.NaibuID, ")
            sql.Append("c.TodofukenCode, c.TodofukenName, c.ZennenMeisaiHojinzeiKobetu, c.ZennenMeisaiHojinzeiKobetuKakko, ")
            sql.Append("c.ZennenMeisaiHojinzeiWarigaku, c.ZennenMeisaiTodofukenKifuKojoGaku, c.ZennenMeisaiForeignShotokuKojoGaku, ")
            sql.Append("c.ZennenMeisaiGaikokuHojinKojo, c.ZennenMeisaiKasouKeiri, c.ZennenMeisaiSozeiJoyaku, ")
            sql.Append("c.ZennenMeisaiNoufuHojinzei, c.ZennenMeisaiNoufuHojinzeiKbn, c.ZennenMeisaiTokubetsuTorimodoshiKojoGaku, ")
            sql.Append("c.ZennenMeisaiSashihikiHojinzeigaku, c.D1ZennenShotokuwariTotal, c.D1ZennenShotokuwariShotokuGaku, ")
            sql.Append("c.D1ZennenShotokuwariShotokuZeigaku, c.D1ZennenFukakachiwariTotal, c.D1ZennenFukakachiwariKazei, ")
            sql.Append("c.D1ZennenFukakachiwariZeiritsu, c.D1ZennenFukakachiwariZeigaku, c.D1ZennenFukakachiwariZeigakuKbn, ")
            sql.Append("c.D1ZennenShihonwariTotal, c.D1ZennenShihonwariKazei, c.D1ZennenShihonwariZeiritsu, ")
            sql.Append("c.D1ZennenShihonwariZeigaku, c.D1ZennenShihonwariZeigakuKbn, c.D3ZennenShotokuwariTotal, ")
            sql.Append("c.D3ZennenShotokuwariShotokuGaku, c.D3ZennenShotokuwariZeiritsu, c.D3ZennenShotokuwariShotokuZeigaku, ")
            sql.Append("c.D3ZennenShotokuwariShotokuZeigakuKbn, c.D3ZennenFukakachiwariTotal, c.D3ZennenFukakachiwariKazei, ")
            sql.Append("c.D3ZennenFukakachiwariZeiritsu, c.D3ZennenFukakachiwariZeigaku, c.D3ZennenFukakachiwariZeigakuKbn, ")
            sql.Append("c.D3ZennenShihonwariTotal, c.D3ZennenShihonwariKazei, c.D3ZennenShihonwariZeiritsu, ")
            sql.Append("c.D3ZennenShihonwariZeigaku, c.D3ZennenShihonwariZeigakuKbn, c.D3ZennenShunyuwariTotal, c.D3ZennenShunyuwariKazei, ")
            sql.Append("c.D3ZennenShunyuwariZeiritsu, c.D3ZennenShunyuwariZeigaku, c.D3ZennenShunyuwariZeigakuKbn, c.ZennenTotalJigyozei, ")
            sql.Append("c.ZennenJigyoTokuteiKifuKojoGaku, c.ZennenKasouKeiri, c.ZennenSozeiJoyaku, c.ZennenNofuJigyozei, ")
            sql.Append("c.D1NofuJigyoZeiShotokuwariGaku, c.D1NofuJigyoZeiFukakachiGaku, c.D1NofuJigyoZeiShihonGaku, c.D1NofuJigyoZeiShunyuGaku, ")
            sql.Append("c.D3NofuJigyoZeiShotokuwariGaku, c.D3NofuJigyoZeiFukakachiGaku, c.D3NofuJigyoZeiShihonGaku, c.D3NofuJigyoZeiShunyuGaku, ")
            sql.Append("c.D1ShotokuwariKazei, c.D1ShotokuwariZeiritsu, c.D1ShotokuwariZeigaku, c.D3ShotokuwariKazei, c.D3ShotokuwariZeiritsu, ")
            sql.Append("c.D3ShotokuwariZeigaku, c.TotalChihoHojin, c.KasokeiriKojogaku, c.SozeiKojogaku, c.NofuChihoHojin, ")
            sql.Append("c.RowVersion, c.LastUpdateUserID, c.LastUpdateTime ")

            ' The comma join with conditions in WHERE acts as an inner join, so a row of c without
            ' a matching M_HtsJigyoshoInfo group is left out.
            sql.Append("FROM  M_HtsYoteiDofukenSono2Jiyo%NENDO% as c, ")

            '道府県コードに１事業者しかない場合
            '新ソートのキーになる事業所NOを付加するロジックがあるから
            'SelectSQLのみ対応しておけばOK

            sql.Append("(")
            ' a groups M_HtsJigyoshoInfo by JimushoID, NaibuID and the first two characters of
            ' ShichosonCode across all offices; the join narrows it to the requested pair.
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
            sql.Append("(c.JimushoID = @JimushoID) AND (c.NaibuID = @NaibuID)")


            sql.Append("ORDER BY ")
            ' Rows come back ordered by each prefecture's lowest JigyoshoNumber, ascending; equal
            ' numbers have no further order.
            sql.Append("a.JigyoshoNumber ")

            Return sql.ToString()
        End Function

#End Region

#Region "その他メソッド"

        ''' <summary>
        ''' 強いデータセットにデータを取得します
        ''' </summary>
        ''' <returns>HTS予定道府県その２事業用データセット</returns>
        ''' <remarks></remarks>
        Private Function GetStrongTypeDataSet() As DataSet

            ' The typed HtsYoteiDofukenSono2JiyoData supplies the tables that ExecSelect fills, in
            ' place of an untyped dataset.
            GetStrongTypeDataSet = New HtsYoteiDofukenSono2JiyoData

        End Function

#End Region

    End Class

End Namespace
