' Reads, inserts and deletes the rows of one JimushoID and NaibuID pair; the dataset table is
' named M_HtsB15 and the database name is M_HtsB15x%NENDO%. SelectSQL and InsertInfo get their
' text from the DacBase generators and rewrite M_HtsB15%NENDO% to the x-suffixed form. DeleteInfo
' writes its statement out in full with that name already in place. InsertInfo binds one parameter
' per column and inserts row by row, and SelectInfo fills a new HtsB15Data. The table name is
' written as a literal at each use, with no shared constant.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

    <ClassVersion("11.3.0")> _
    Public Class HtsB15Dac
        Inherits DacBase
        Implements IHtsDac

#Region "プロパティ"
        '===================================================================================================
        ' プロパティ
        '===================================================================================================
        ''' <summary>データセットタイプ</summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' This is a literal string. GetHtsB15x creates the typed dataset of this name.
                Return "HtsB15Data"
            End Get
        End Property
#End Region

#Region "既定メソッド"
        '===================================================================================================
        ' データアクセス クラス 既定メソッド
        '===================================================================================================
        ''' <summary>データ抽出</summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">コネクションオブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>データセット</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet Implements IHtsDac.SelectInfo

            ' 変数宣言
            Dim sql As String           ' SQL文字列
            Dim prms As ParameterCollection    ' パラメータコレクション

            ' SQL文字列生成
            sql = Me.SelectSQL

            ' パラメータコレクションの生成とパラメータ値設定
            prms = New ParameterCollection
            ' These names must match the two that SelectSQL registers, because GetSelectSQL builds
            ' the statement from those names.
            prms.Add("@JimushoID", JimushoID)     '事務所ID
            prms.Add("@NaibuID", NaibuID)         '内部ID

            ' The connection alone chooses the overload, so a transaction given without one is not
            ' used.
            If con Is Nothing Then
                ' SELECT実行
                Return Me.ExecSelect(sql, prms, AddressOf GetHtsB15x, DataVersion)
            Else
                ' SELECT実行
                Return Me.ExecSelect(con, trans, sql, prms, AddressOf GetHtsB15x, DataVersion)
            End If

        End Function


        ''' <summary>取得用</summary>
        ''' <returns>データセット</returns>
        ''' <remarks></remarks>
        Private Function GetHtsB15x() As DataSet
            ' This is the typed dataset HtsB15Data, with its schema, as reported by TypeDataSetId.
            Dim ds As New HtsB15Data
            ' The dataset is returned as constructed, without the CaseSensitive change that some
            ' sibling classes apply, so its string comparisons follow the dataset's own settings.
            Return ds
        End Function

        ''' <summary>追加</summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="con">コネクションオブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <param name="UserID">ユーザーID</param>
        ''' <returns>実行行数</returns>
        ''' <remarks>登録されたデータが無い場合エラーとならずに更新件数0を返します。</remarks>
        Public Function InsertInfo(ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "" _
        ) As Integer Implements IHtsDac.InsertInfo

            ' 変数宣言
            Dim sql As String          ' SQL文字列
            Dim prms As New ParameterCollection     ' パラメータコレクション
            Dim cols As ArrayList      ' カラム情報コレクション
            Dim count As Integer       ' カウンタ
            Dim col As String          ' カラム情報

            ' INSERT用SQL文字列生成
            sql = Me.GetInsertSQL(ds, "M_HtsB15")
            ' Replace is ordinal and changes every occurrence, so it only applies if GetInsertSQL
            ' emits this exact text; the result then names the same table as the literal in
            ' DeleteInfo.
            sql = sql.Replace("M_HtsB15%NENDO%", "M_HtsB15x%NENDO%")

            'パラメータコレクションの生成とパラメータ値設定
            cols = Me.GetColumnInfos(ds, False, "M_HtsB15")
            For Each col In cols
                ' @LastUpdateTime in any casing is left out of the parameters, and the row loop
                ' below also skips it.
                If col.ToUpper <> "@LASTUPDATETIME" Then
                    prms.Add(col)
                End If
            Next

            'INSERT実行
            count = 0
            ' The parameter values are overwritten for every row before its insert; no rows means
            ' a return of 0, and a missing M_HtsB15 table makes ds.Tables return Nothing and fails
            ' here.
            For Each row As DataRow In ds.Tables("M_HtsB15").Rows
                For Each col In cols
                    If col.ToUpper = "@LASTUPDATEUSERID" Then
                        ' The caller's UserID overrides the row's value for every row, and the
                        ' optional default is bound when it is left out.
                        prms(col).Value = UserID
                    ElseIf col.ToUpper = "@LASTUPDATETIME" Then
                        'なにもしない
                    Else
                        ' Removing "@" gives the column: @NaibuID binds row("NaibuID"), so a row
                        ' holding 3 binds 3, and a DBNull is bound as it is.
                        prms(col).Value = row(col.Replace("@", ""))
                    End If
                Next
                If con Is Nothing Then
                    ' INSERT実行
                    count += Me.ExecInsert(sql, prms, DataVersion)
                Else
                    ' INSERT実行
                    count += Me.ExecInsert(con, trans, sql, prms, DataVersion)
                End If
            Next
            ' The sum of the per-row ExecInsert counts, for example 4 for four rows that each
            ' report 1.
            Return count

        End Function

        ''' <summary>削除</summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">コネクションオブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>実行行数</returns>
        ''' <remarks>削除するデータが無い場合エラーとならずに更新件数0を返します。</remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0 _
        ) As Integer Implements IHtsDac.DeleteInfo


            ' 変数宣言
            Dim prms As New ParameterCollection   ' パラメータコレクション
            Dim sql As String          ' SQL文字列

            ' パラメータコレクションの生成とパラメータ値設定
            sql = ""
            ' The table name is written here already x-suffixed, so no Replace is needed; it
            ' matches the rewritten names in InsertInfo and SelectSQL.
            sql += "DELETE FROM M_HtsB15x%NENDO% "
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            prms.Add("@JimushoID", JimushoID)     '事務所ID
            ' The names must match the @JimushoID and @NaibuID in the WHERE text above, because
            ' binding is by name.
            prms.Add("@NaibuID", NaibuID)         '内部ID

            ' As in the other methods, a trans passed without a con has no effect.
            If con Is Nothing Then
                ' DELETE実行
                Return Me.ExecDelete(sql, prms, DataVersion)
            Else
                ' DELETE実行
                Return Me.ExecDelete(con, trans, sql, prms, DataVersion)
            End If

        End Function
#End Region

#Region "SQL文生成メソッド"
        '===================================================================================================
        ' SQL文生成メソッド
        '===================================================================================================
        ''' <summary>SELECT用SQL文生成</summary>
        ''' <returns>SQL文</returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' 変数宣言
            Dim sql As New System.Text.StringBuilder
            Dim prms As New ParameterCollection       ' パラメータコレクション

            ' パラメータコレクションの生成とパラメータ値設定(設定はしない)
            prms.Add("@JimushoID")     '事務所ID
            ' Names only; SelectInfo adds the values in its own collection.
            prms.Add("@NaibuID")         '内部ID

            ' SELECT用SQL生成
            sql.Append(Me.GetSelectSQL(New HtsB15Data, prms, "M_HtsB15"))
            ' The sort clause goes directly after the generated text: JimushoID first, then
            ' NaibuID.
            sql.Append("ORDER BY JimushoID, NaibuID")

            Dim strSql As String = sql.ToString
            ' The rewrite runs on the finished text, ORDER BY included; only the exact text
            ' M_HtsB15%NENDO% changes.
            strSql = strSql.Replace("M_HtsB15%NENDO%", "M_HtsB15x%NENDO%")
            Return strSql

        End Function
#End Region

    End Class
End Namespace
