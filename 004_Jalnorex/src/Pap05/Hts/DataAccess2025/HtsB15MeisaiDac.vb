' Reads, inserts and deletes the M_HtsB15Meisai detail rows for one JimushoID and NaibuID pair
' through the DacBase helpers. SelectSQL builds its text from the typed HtsB15MeisaiData, but
' SelectInfo hands ExecSelect a factory that makes a plain DataSet with one empty M_HtsB15Meisai
' table. InsertInfo stamps the last-update columns onto the caller's rows and passes the whole
' table to the base ExecInsert. DeleteInfo runs a fixed statement keyed on the two IDs. None of
' these statements rewrite the table name.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

    <ClassVersion("11.3.0")> _
    Public Class HtsB15MeisaiDac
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
                ' The literal names the typed dataset class that SelectSQL uses; the factory below
                ' returns a plain DataSet instead.
                Return "HtsB15MeisaiData"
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
                    Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            ' 変数宣言
            Dim sql As String                      ' SQL文字列
            Dim prms As ParameterCollection        ' パラメータコレクション

            ' SQL文字列生成
            sql = Me.SelectSQL

            ' パラメータコレクションの生成とパラメータ値設定
            prms = New ParameterCollection
            prms.Add("@JimushoID", JimushoID)     '事務所ID
            ' The names must match the ones SelectSQL registers, because GetSelectSQL builds the
            ' statement from them.
            prms.Add("@NaibuID", NaibuID)         '内部ID

            ' The transaction is used only together with a connection; on its own it is ignored.
            If con Is Nothing Then
                ' SELECT実行
                Return Me.ExecSelect(sql, prms, AddressOf GetHtsB15Meisai, DataVersion)
            Else
                ' SELECT実行
                Return Me.ExecSelect(con, trans, sql, prms, AddressOf GetHtsB15Meisai, DataVersion)
            End If

        End Function


        ''' <summary>取得用</summary>
        ''' <returns>データセット</returns>
        ''' <remarks></remarks>
        Private Function GetHtsB15Meisai() As DataSet
            ' The new DataSet holds a single table named M_HtsB15Meisai with no columns defined
            ' and no CaseSensitive setting, unlike the typed HtsB15MeisaiData that SelectSQL
            ' builds from.
            Dim ds As New DataSet
            ds.Tables.Add("M_HtsB15Meisai")
            Return ds
        End Function

        ''' <summary>追加</summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="con">コネクションオブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>実行行数</returns>
        ''' <remarks>登録されたデータが無い場合エラーとならずに更新件数0を返します。</remarks>
        Public Function InsertInfo(ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "" _
        ) As Integer Implements IHtsDac.InsertInfo


            '最終更新者ID・最終更新日時をセット
            Dim dr As DataRow
            ' The stamps go into the caller's DataSet and stay there whether or not the insert
            ' succeeds; a missing M_HtsB15Meisai table makes ds.Tables return Nothing, and a row
            ' without either column throws before any insert.
            For Each dr In ds.Tables("M_HtsB15Meisai").Rows
                dr.Item("LastUpdateUserID") = UserID
                ' Now is taken again on every pass, so rows stamped in one call can differ by a
                ' few ticks.
                dr.Item("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' INSERT実行
                Return Me.ExecInsert(ds, "M_HtsB15Meisai", "M_HtsB15Meisai%NENDO%", DataVersion)
            Else
                ' INSERT実行
                Return Me.ExecInsert(ds, "M_HtsB15Meisai", "M_HtsB15Meisai%NENDO%", con, trans, DataVersion)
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
            Dim prms As New ParameterCollection        ' パラメータコレクション
            Dim sql As String           ' SQL文字列

            ' パラメータコレクションの生成とパラメータ値設定
            sql = ""
            ' The statement is written out in full, with the table name unsuffixed and the
            ' placeholder kept as it is.
            sql += "DELETE FROM M_HtsB15Meisai%NENDO% "
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' These bind to @JimushoID and @NaibuID in the WHERE clause above by name.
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
            Dim prms As New ParameterCollection       ' パラメータコレクション

            ' パラメータコレクションの生成とパラメータ値設定(設定はしない)
            prms.Add("@JimushoID")     '事務所ID
            ' Only the names are given here; SelectInfo binds the values.
            prms.Add("@NaibuID")         '内部ID

            ' SELECT用SQL生成
            sql.Append(Me.GetSelectSQL(New HtsB15MeisaiData, prms, "M_HtsB15Meisai"))
            ' MeisaiID, the third sort key, orders the detail lines within each JimushoID and
            ' NaibuID pair.
            sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")
            Return sql.ToString

        End Function
#End Region

    End Class
End Namespace
