' Reads, inserts and deletes the M_HtsB16x01 rows for one JimushoID and NaibuID pair. In the
' database they sit under M_HtsB16x01x%NENDO%. SelectSQL builds its text from the typed
' HtsB16x01Data and rewrites the table name to the x-suffixed form. InsertInfo stamps the caller's
' rows and passes that destination name straight to the base ExecInsert, and DeleteInfo writes it
' into a fixed statement. SelectInfo's factory returns a plain DataSet with one empty table named
' after the constant. Each method uses the connection and transaction only when a connection is
' supplied.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

    <ClassVersion("11.3.0")> _
    Public Class HtsB16x01Dac
        Inherits DacBase
        Implements IHtsDac

#Region "定数"
        '===================================================================================================
        ' 定数定義
        '===================================================================================================
        ''' <summary>テーブル名</summary>
        Const TableName = "M_HtsB16x01"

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
                ' The literal names the typed dataset class that SelectSQL builds from; the
                ' factory GetHtsB16x01x returns a plain DataSet instead.
                Return "HtsB16x01Data"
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
            prms.Add("@JimushoID", JimushoID)     '事務所ID
            ' These names must match the ones SelectSQL registers, because the statement binds its
            ' parameters by name.
            prms.Add("@NaibuID", NaibuID)         '内部ID

            ' Without a connection, the base overload runs and any transaction argument is
            ' dropped.
            If con Is Nothing Then
                ' SELECT実行
                Return Me.ExecSelect(sql, prms, AddressOf GetHtsB16x01x, DataVersion)
            Else
                ' SELECT実行
                Return Me.ExecSelect(con, trans, sql, prms, AddressOf GetHtsB16x01x, DataVersion)
            End If

        End Function


        ''' <summary>取得用</summary>
        ''' <returns>データセット</returns>
        ''' <remarks></remarks>
        Private Function GetHtsB16x01x() As DataSet

            ' The plain DataSet holds one column-less table named M_HtsB16x01, and this table name
            ' has to match what ExecSelect fills.
            Dim ds As New DataSet
            ds.Tables.Add(TableName)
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
            '最終更新者ID・最終更新日時をセット
            Dim dr As DataRow
            ' The stamps are written into the caller's rows before any insert, so they stay even
            ' if the insert fails; a dataset without an M_HtsB16x01 table makes ds.Tables return
            ' Nothing here.
            For Each dr In ds.Tables(TableName).Rows
                dr.Item("LastUpdateUserID") = UserId
                ' Now is read on each pass, so times can differ slightly from row to row within
                ' one call.
                dr.Item("LastUpdateTime") = Now
            Next

            ' Rows are read from the dataset table TableName and written to M_HtsB16x01x%NENDO%,
            ' the same name that DeleteInfo and SelectSQL use.
            If con Is Nothing Then
                ' INSERT実行
                Return Me.ExecInsert(ds, TableName, "M_HtsB16x01x%NENDO%", DataVersion)
            Else
                ' INSERT実行
                Return Me.ExecInsert(ds, TableName, "M_HtsB16x01x%NENDO%", con, trans, DataVersion)
            End If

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
            Dim prms As ParameterCollection    ' パラメータコレクション
            Dim sql As String           ' SQL文字列

            ' パラメータコレクションの生成とパラメータ値設定
            sql = ""
            ' The x-suffixed name is written in directly, so this statement needs no Replace to
            ' match InsertInfo and SelectSQL.
            sql += "DELETE FROM M_HtsB16x01x%NENDO% "
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            prms = New ParameterCollection
            ' These bind by name to @JimushoID and @NaibuID in the WHERE text above.
            prms.Add("@JimushoID", JimushoID)     '事務所ID
            prms.Add("@NaibuID", NaibuID)         '内部ID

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
            ' Only the names are registered here; SelectInfo binds the values in its own
            ' collection.
            prms.Add("@NaibuID")       '内部ID

            ' SELECT用SQL生成
            sql.Append(Me.GetSelectSQL(New HtsB16x01Data, prms, TableName))
            ' The clause is appended directly to the generated text and sorts by JimushoID, then
            ' NaibuID.
            sql.Append("ORDER BY JimushoID, NaibuID")

            Dim strSql As String = sql.ToString
            ' An ordinal Replace of every occurrence; it has an effect only if the generated text
            ' contains M_HtsB16x01%NENDO% in exactly this case.
            strSql = strSql.Replace("M_HtsB16x01%NENDO%", "M_HtsB16x01x%NENDO%")
            Return strSql

        End Function
#End Region

    End Class
End Namespace
