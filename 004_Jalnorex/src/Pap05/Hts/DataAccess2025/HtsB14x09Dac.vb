' Reads, inserts and deletes the M_HtsB14x09 rows for one JimushoID and NaibuID pair through the
' DacBase helpers. SelectSQL and DeleteInfo build key-filtered statements from the @JimushoID and
' @NaibuID names. InsertInfo derives one parameter per dataset column and inserts row by row,
' returning the summed counts. Every statement has M_HtsB14x09%NENDO% rewritten to
' M_HtsB14x09x%NENDO%, so reads, writes and deletes share the x-suffixed name. An optional
' connection and transaction are used only when the connection is supplied.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025


    <ClassVersion("11.4.0")> _
    Public Class HtsB14x09Dac
        Inherits DacBase
        Implements IHtsDac

#Region "定数"
        '===================================================================================================
        ' 定数定義
        '===================================================================================================
        ''' <summary>テーブル名</summary>
        Const TableName = "M_HtsB14x09"
#End Region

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
                ' The literal must match the typed dataset class HtsB14x09Data that GetHtsB14x09x
                ' and SelectSQL create, because no code links the two.
                Return "HtsB14x09Data"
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
            Dim sql As String          ' SQL文字列
            Dim prms As ParameterCollection   ' パラメータコレクション

            ' SQL文字列生成
            sql = Me.SelectSQL

            ' パラメータコレクションの生成とパラメータ値設定
            prms = New ParameterCollection
            prms.Add("@JimushoID", JimushoID)     '事務所ID
            ' These names must be the ones that SelectSQL passes to GetSelectSQL, since the
            ' statement binds its parameters by name.
            prms.Add("@NaibuID", NaibuID)         '内部ID

            ' With no connection, the base overload runs without the transaction as well, so a
            ' lone trans argument is ignored.
            If con Is Nothing Then
                ' SELECT実行
                Return Me.ExecSelect(sql, prms, AddressOf GetHtsB14x09x, DataVersion)
            Else
                ' SELECT実行
                Return Me.ExecSelect(con, trans, sql, prms, AddressOf GetHtsB14x09x, DataVersion)
            End If

        End Function

        ''' <summary>取得用（年度対策用）</summary>
        ''' <returns>データセット</returns>
        ''' <remarks></remarks>
        Private Function GetHtsB14x09x() As DataSet
            Dim ds As New HtsB14x09Data
            ' CaseSensitive on the new table makes its string comparisons (Select, Find, unique
            ' constraints) tell "x" and "X" apart.
            ds.M_HtsB14x09.CaseSensitive = True
            Return ds
        End Function

        ''' <summary>追加</summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="con">コネクションオブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <param name="UserId">ユーザーID</param>
        ''' <returns>実行行数</returns>
        ''' <remarks>登録されたデータが無い場合エラーとならずに更新件数0を返します。</remarks>
        Public Function InsertInfo(ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserId As String = "" _
        ) As Integer Implements IHtsDac.InsertInfo

            ' 変数宣言
            Dim sql As String          ' SQL文字列
            Dim prms As New ParameterCollection 'パラメータコレクション
            Dim cols As ArrayList      ' カラム情報コレクション
            Dim count As Integer       ' カウンタ
            Dim col As String          ' カラム情報

            ' INSERT用SQL文字列生成
            sql = Me.GetInsertSQL(ds, TableName)
            ' An ordinal Replace of every occurrence, which does nothing if the generated text
            ' lacks this exact case; DeleteInfo and SelectSQL make the same rewrite and must
            ' change along with it.
            sql = sql.Replace("M_HtsB14x09%NENDO%", "M_HtsB14x09x%NENDO%")
            'パラメータコレクションの生成とパラメータ値設定
            cols = Me.GetColumnInfos(ds, False, TableName)
            For Each col In cols
                ' @LastUpdateTime in any casing gets no parameter; the row loop below also skips
                ' it, so it never takes a value from the row.
                If col.ToUpper <> "@LASTUPDATETIME" Then
                    prms.Add(col)
                End If
            Next

            'INSERT実行
            count = 0
            ' The parameter objects are reused and overwritten for each row; an empty table
            ' returns 0, and a dataset without an M_HtsB14x09 table makes ds.Tables return
            ' Nothing, which fails here.
            For Each row As DataRow In ds.Tables(TableName).Rows
                For Each col In cols
                    If col.ToUpper = "@LASTUPDATEUSERID" Then
                        ' The row's own value for this column is ignored; the caller's UserId, or
                        ' the optional default when it is left out, is bound for every row.
                        prms(col).Value = UserId
                    ElseIf col.ToUpper = "@LASTUPDATETIME" Then
                        'なにもしない
                    Else
                        ' The row column is the parameter name with "@" removed: @JimushoID reads
                        ' row("JimushoID"), so a row holding "A01" binds "A01".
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
            ' Each ExecInsert result is added in, so two rows that report 1 each return 2.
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
            Dim prms As ParameterCollection   ' パラメータコレクション
            Dim sql As String          ' SQL文字列

            ' パラメータコレクションの生成とパラメータ値設定
            prms = New ParameterCollection
            prms.Add("@JimushoID", JimushoID)     '事務所ID
            prms.Add("@NaibuID", NaibuID)         '内部ID

            ' DELETE用SQL文字列生成
            sql = Me.GetDeleteSQL(TableName, prms)
            ' This is the rewrite that InsertInfo and SelectSQL also make, so all three target
            ' M_HtsB14x09x%NENDO% whenever the generated text holds the unsuffixed name.
            sql = sql.Replace("M_HtsB14x09%NENDO%", "M_HtsB14x09x%NENDO%")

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
            Dim prms As ParameterCollection

            ' パラメータコレクションの生成とパラメータ値設定(設定はしない)
            prms = New ParameterCollection
            prms.Add("@JimushoID")     '事務所ID
            ' The names are registered without values; SelectInfo supplies the values in a
            ' separate collection.
            prms.Add("@NaibuID")       '内部ID

            ' SELECT用SQL生成
            sql.Append(Me.GetSelectSQL(New HtsB14x09Data, prms, TableName))
            ' The ORDER BY is added straight after the GetSelectSQL text and sorts the result by
            ' JimushoID, then NaibuID.
            sql.Append("ORDER BY JimushoID, NaibuID")

            Dim strSql As String = sql.ToString
            strSql = strSql.Replace("M_HtsB14x09%NENDO%", "M_HtsB14x09x%NENDO%")
            Return strSql

        End Function
#End Region

    End Class

End Namespace
