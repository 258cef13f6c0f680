' Reads, replaces and deletes the M_HtsBeppyoAutoTenki rows of one JimushoID and NaibuID pair for
' the IHtsDac contract driven by HtsBasicInfoMainDac. Reads use a hand-written SELECT ordered by
' MeisaiID and fill a dataset whose single table GetHtsBeppyoAutoTenki creates. Inserts first
' stamp the update columns onto the caller's own rows. They then hand the whole table to the
' dataset-based ExecInsert instead of binding parameters row by row. Each method uses the
' self-connecting base overload when con is Nothing, and the con/trans overload otherwise.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.Util
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 別表連動マスターテーブル アクセスクラス
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsBeppyoAutoTenkiDac : Inherits DacBase : Implements IHtsDac

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' 型データセットIDを取得する
        ''' </summary>
        ''' <value>型データセットID</value>
        ''' <returns>型データセットID</returns>
        ''' --------------------------------------------------------------------------------
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' HtsBasicInfoMainDac uses this key to find this table's dataset in
                ' HtsBasicInfoResultData.
                Return "HtsBeppyoAutoTenkiData"
            End Get
        End Property

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' 情報を検索する
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">データベース接続オブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>検索結果データセット</returns>
        ''' --------------------------------------------------------------------------------
        Public Function SelectInfo(ByVal JimushoID As String, _
                                   ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) _
                                                                            As DataSet Implements IHtsDac.SelectInfo

            ' 対象SQL生成
            Dim sql As String = SelectSQL()

            ' パラメータコレクション生成
            Dim param As New DacBase.ParameterCollection
            ' パラメータを設定
            param.Add("@JimushoID", JimushoID)
            ' These values bind to the @JimushoID and @NaibuID placeholders written into
            ' SelectSQL.
            param.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                ' SELECT実行
                Return ExecSelect(sql, param, AddressOf GetHtsBeppyoAutoTenki, DataVersion)
            Else
                ' SELECT実行
                Return ExecSelect(con, trans, sql, param, AddressOf GetHtsBeppyoAutoTenki, DataVersion)
            End If
        End Function

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' データセットを取得する
        ''' </summary>
        ''' <returns>データセット</returns>
        ''' --------------------------------------------------------------------------------
        Private Function GetHtsBeppyoAutoTenki() As DataSet

            ' データセット生成
            Dim ds As New DataSet
            ' This table name matches the source table InsertInfo passes to ExecInsert, so a
            ' dataset read here can be saved back directly.
            ds.Tables.Add("M_HtsBeppyoAutoTenki")

            Return ds

        End Function

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' 情報を追加する
        ''' </summary>
        ''' <param name="ds">追加データセット</param>
        ''' <param name="con">データベース接続オブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' --------------------------------------------------------------------------------
        Public Function InsertInfo(ByVal ds As DataSet, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0, _
                                   Optional ByVal UserID As String = "") _
                                                                            As Integer Implements IHtsDac.InsertInfo

            ' 変更履歴の更新
            For Each updateRow As DataRow In ds.Tables("M_HtsBeppyoAutoTenki").Rows
                ' These writes change the caller's DataRows themselves, so after a save the
                ' dataset in HtsBasicInfoResultData carries the new user ID and time. The table
                ' must contain both columns, which SelectSQL provides.
                updateRow("LastUpdateUserID") = UserID
                ' Now is this process's local clock, not the database server's time, and it is
                ' read separately for each row.
                updateRow("LastUpdateTime") = Now
            Next
            ' The first table name picks the rows out of ds; the second, which contains %NENDO%,
            ' is the target table text given to the base class.
            If con Is Nothing Then
                ' 追加実行
                Return ExecInsert(ds, "M_HtsBeppyoAutoTenki", "M_HtsBeppyoAutoTenki%NENDO%", DataVersion)
            Else
                ' 追加実行
                Return ExecInsert(ds, "M_HtsBeppyoAutoTenki", "M_HtsBeppyoAutoTenki%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' 情報を削除する
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">データベース接続オブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' --------------------------------------------------------------------------------
        Public Function DeleteInfo(ByVal JimushoID As String, _
                                   ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) _
                                                                                   As Integer Implements IHtsDac.DeleteInfo


            ' パラメータコレクション生成
            Dim param As New DacBase.ParameterCollection
            ' 対象SQL文
            Dim sql As String = ""
            ' This clears every row of the pair, so the InsertInfo that follows replaces the whole
            ' set.
            sql &= "DELETE FROM M_HtsBeppyoAutoTenki%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            ' パラメータを設定
            param.Add("@JimushoID", JimushoID)
            param.Add("@NaibuID", NaibuID)

            ' 削除実行
            If con Is Nothing Then
                Return ExecDelete(sql, param, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, param, DataVersion)
            End If
        End Function

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' selectSQLを生成する
        ''' </summary>
        ''' <returns>select文</returns>
        ''' --------------------------------------------------------------------------------
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' 対象SQL文
            Dim sql As String = ""

            ' The column list is fixed in this text, so a new table column must be added here
            ' before it can reach the dataset.
            sql &= "SELECT JimushoID, NaibuID, "
            sql &= "MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, RowVersion, "
            sql &= "LastUpdateUserID, LastUpdateTime "
            sql &= "FROM  M_HtsBeppyoAutoTenki%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' MeisaiID follows the filter keys, so the rows come back in MeisaiID order within the
            ' pair.
            sql &= "ORDER BY JimushoID, NaibuID, MeisaiID"

            Return sql
        End Function

    End Class

End Namespace
