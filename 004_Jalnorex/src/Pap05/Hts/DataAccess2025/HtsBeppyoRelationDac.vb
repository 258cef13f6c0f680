' Reads, replaces and deletes the M_HtsBeppyoRelation rows of one JimushoID and NaibuID pair for
' the IHtsDac contract driven by HtsBasicInfoMainDac. SelectSQL and InsertInfo each spell out the
' column list by hand, so the two must be kept in step; the INSERT carries every selected column
' except RowVersion. InsertInfo reuses one parameter set for every row. It takes key and setting
' values from each row, and the update stamps from its argument and the clock. Each method runs on
' the base class's own connection when con is Nothing, and on con and trans otherwise.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Library.Util
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient
Imports System.Text

Namespace Pap05.Hts.DataAccess2025

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 別表連動情報テーブル アクセスクラス
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsBeppyoRelationDac : Inherits DacBase : Implements IHtsDac

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' 型データセットIDを取得する
        ''' </summary>
        ''' <value>型データセットID</value>
        ''' <returns>型データセットID</returns>
        ''' --------------------------------------------------------------------------------
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' HtsBasicInfoMainDac finds this table's dataset under this name, so it must match
                ' the dataset name in HtsBasicInfoResultData.
                Return "HtsBeppyoRelationData"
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
            ' These supply the values for the placeholders in the WHERE clause of SelectSQL.
            param.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                ' SELECT実行
                Return ExecSelect(sql, param, AddressOf GetHtsBeppyoRelation, DataVersion)
            Else
                ' SELECT実行
                Return ExecSelect(con, trans, sql, param, AddressOf GetHtsBeppyoRelation, DataVersion)
            End If
        End Function

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' データセットを取得する
        ''' </summary>
        ''' <returns>データセット</returns>
        ''' --------------------------------------------------------------------------------
        Private Function GetHtsBeppyoRelation() As DataSet

            ' データセット生成
            Dim ds As New DataSet
            ' InsertInfo reads this same table name from ds.Tables, which lets a loaded dataset be
            ' saved back unchanged.
            ds.Tables.Add("M_HtsBeppyoRelation")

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

            ' パラメータコレクション生成
            Dim param As New DacBase.ParameterCollection


            'SQL文
            Dim sqlInsert As New StringBuilder

            ' メインテーブルの追加
            sqlInsert.Append("INSERT INTO M_HtsBeppyoRelation%NENDO% ")
            ' There are fifteen columns and fifteen placeholders in matching order. RowVersion,
            ' which SelectSQL reads, is not inserted, so its value in the dataset is never
            ' written.
            sqlInsert.Append("   ( JimushoID, NaibuID, ")
            sqlInsert.Append("HojinKojinRendoKbn, TreePageOrderKbn, ShotokuCalcStyleKbn, ShotokuCalcGskKbn, ")
            sqlInsert.Append("ShotokuCalcNozeiJutoKbn, RiekiTsumitateMinouZeiKbn, RiekiTsumitateKampuTenkiKbn, ")
            sqlInsert.Append("RiekiTsumitateKampuHojinName, RiekiTsumitateKampuDofukenName, RiekiTsumitateKampuShichosonName, ")
            sqlInsert.Append("SozeiKokaJuminzeiSosaiKbn, LastUpdateUserID, LastUpdateTime) ")
            sqlInsert.Append("VALUES    ( @JimushoID, @NaibuID, ")
            sqlInsert.Append("@HojinKojinRendoKbn, @TreePageOrderKbn, @ShotokuCalcStyleKbn, @ShotokuCalcGskKbn, ")
            sqlInsert.Append("@ShotokuCalcNozeiJutoKbn, @RiekiTsumitateMinouZeiKbn, @RiekiTsumitateKampuTenkiKbn, ")
            sqlInsert.Append("@RiekiTsumitateKampuHojinName, @RiekiTsumitateKampuDofukenName, @RiekiTsumitateKampuShichosonName, ")
            sqlInsert.Append("@SozeiKokaJuminzeiSosaiKbn, @LastUpdateUserID, @LastUpdateTime) ")

            'SQL文
            Dim sql As String = sqlInsert.ToString()
            ' パラメータを設定 
            param.Add("@JimushoID")
            ' Every placeholder in the statement needs a parameter registered here under the same
            ' name, or the insert fails for lack of a value.
            param.Add("@NaibuID")
            param.Add("@HojinKojinRendoKbn")
            param.Add("@TreePageOrderKbn")
            param.Add("@ShotokuCalcStyleKbn")
            param.Add("@ShotokuCalcGskKbn")
            param.Add("@ShotokuCalcNozeiJutoKbn")
            param.Add("@RiekiTsumitateMinouZeiKbn")
            param.Add("@RiekiTsumitateKampuTenkiKbn")
            param.Add("@RiekiTsumitateKampuHojinName")
            param.Add("@RiekiTsumitateKampuDofukenName")
            param.Add("@RiekiTsumitateKampuShichosonName")
            param.Add("@SozeiKokaJuminzeiSosaiKbn")
            param.Add("@LastUpdateUserID")
            param.Add("@LastUpdateTime")

            ' 追加実行
            Dim retInsertCount As Integer = 0
            ' An empty table runs no insert and returns 0, while a dataset with no
            ' M_HtsBeppyoRelation table throws here.
            For Each row1 As DataRow In ds.Tables("M_HtsBeppyoRelation").Rows
                ' パラメータ値を設定
                param.Item("@JimushoID").Value = row1("JimushoID")
                param.Item("@NaibuID").Value = row1("NaibuID")
                param.Item("@HojinKojinRendoKbn").Value = row1("HojinKojinRendoKbn")
                param.Item("@TreePageOrderKbn").Value = row1("TreePageOrderKbn")
                param.Item("@ShotokuCalcStyleKbn").Value = row1("ShotokuCalcStyleKbn")
                param.Item("@ShotokuCalcGskKbn").Value = row1("ShotokuCalcGskKbn")
                param.Item("@ShotokuCalcNozeiJutoKbn").Value = row1("ShotokuCalcNozeiJutoKbn")
                param.Item("@RiekiTsumitateMinouZeiKbn").Value = row1("RiekiTsumitateMinouZeiKbn")
                param.Item("@RiekiTsumitateKampuTenkiKbn").Value = row1("RiekiTsumitateKampuTenkiKbn")
                param.Item("@RiekiTsumitateKampuHojinName").Value = row1("RiekiTsumitateKampuHojinName")
                param.Item("@RiekiTsumitateKampuDofukenName").Value = row1("RiekiTsumitateKampuDofukenName")
                param.Item("@RiekiTsumitateKampuShichosonName").Value = row1("RiekiTsumitateKampuShichosonName")
                param.Item("@SozeiKokaJuminzeiSosaiKbn").Value = row1("SozeiKokaJuminzeiSosaiKbn")
                ' The row's own stamp columns are ignored and replaced by the UserID argument and
                ' the current local time; unlike HtsBeppyoAutoTenkiDac, the rows themselves are
                ' left unchanged.
                param.Item("@LastUpdateUserID").Value = UserID
                ' Now is read once per row, so rows inserted in one call can get slightly
                ' different times.
                param.Item("@LastUpdateTime").Value = Now


                ' INSERT実行
                If con Is Nothing Then
                    ' The affected counts are summed, so two rows that each insert one record
                    ' return 2.
                    retInsertCount += ExecInsert(sql, param, DataVersion)
                Else
                    retInsertCount += ExecInsert(con, trans, sql, param, DataVersion)
                End If
            Next
            Return retInsertCount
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
            ' This removes the pair's whole set before the replacement insert.
            sql &= "DELETE FROM M_HtsBeppyoRelation%NENDO% "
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

            ' SQL文を記録する変数を宣言
            Dim sql As New StringBuilder

            ' The columns here and in InsertInfo must change together, because a column added only
            ' here is read but dropped on save.
            sql.Append("SELECT JimushoID, NaibuID, ")
            sql.Append("HojinKojinRendoKbn, TreePageOrderKbn, ShotokuCalcStyleKbn, ShotokuCalcGskKbn, ")
            sql.Append("ShotokuCalcNozeiJutoKbn, RiekiTsumitateMinouZeiKbn, RiekiTsumitateKampuTenkiKbn, ")
            sql.Append("RiekiTsumitateKampuHojinName, RiekiTsumitateKampuDofukenName, RiekiTsumitateKampuShichosonName, ")
            sql.Append("SozeiKokaJuminzeiSosaiKbn, RowVersion, LastUpdateUserID, LastUpdateTime ")
            sql.Append("FROM  M_HtsBeppyoRelation%NENDO% ")
            sql.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
            ' The ORDER BY uses only the filter keys, so the order of rows within one pair is left
            ' to the database.
            sql.Append("ORDER BY JimushoID, NaibuID")

            Return sql.ToString()

        End Function

    End Class

End Namespace
