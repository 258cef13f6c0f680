' Reads, inserts and deletes the M_HtsB14x06Meisai rows for one JimushoID and NaibuID pair through
' the DacBase helpers. SelectInfo runs the text from SelectSQL with both keys bound and fills a
' new HtsB14x06MeisaiData, sorted down to MeisaiID. InsertInfo writes the last-update columns into
' the caller's rows and hands the whole table to the base ExecInsert under the name
' M_HtsB14x06Meisai%NENDO%. DeleteInfo removes rows by the two keys. Unlike HtsB14x06Dac, no
' statement here rewrites the table name to an x-suffixed form.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

    <ClassVersion("11.4.0")> _
    Public Class HtsB14x06MeisaiDac
        Inherits DacBase
        Implements IHtsDac

#Region "定数"
        '===================================================================================================
        ' 定数定義
        '===================================================================================================
        ''' <summary>テーブル名</summary>
        Const TableName = "M_HtsB14x06Meisai"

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
                ' The name matches the typed dataset class that GetHtsB14x06Meisai and SelectSQL
                ' create, and it has to be kept in step with that class by hand.
                Return "HtsB14x06MeisaiData"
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
        Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet Implements IHtsDac.SelectInfo

            ' 変数宣言
            Dim sql As String          ' SQL文字列
            Dim prms As ParameterCollection      ' パラメータコレクション

            ' SQL文字列生成
            sql = Me.SelectSQL()

            ' パラメータコレクションの生成とパラメータ値設定
            prms = New ParameterCollection
            prms.Add("@JimushoID", jimushoID)     '事務所ID
            ' The names match the two that SelectSQL registers without values; this collection
            ' supplies the values that the statement binds by name.
            prms.Add("@NaibuID", naibuID)         '内部ID

            ' SELECT実行
            If con Is Nothing Then
                ' SELECT実行
                Return Me.ExecSelect(sql, prms, AddressOf GetHtsB14x06Meisai, DataVersion)
            Else
                ' SELECT実行
                Return Me.ExecSelect(con, trans, sql, prms, AddressOf GetHtsB14x06Meisai, DataVersion)
            End If

        End Function


        ''' <summary>取得用</summary>
        ''' <returns>データセット</returns>
        ''' <remarks></remarks>
        Private Function GetHtsB14x06Meisai() As DataSet
            Dim ds As New HtsB14x06MeisaiData
            ' A new dataset is built for every call, and CaseSensitive makes Select, Find and
            ' unique constraints on this table tell string values apart by case.
            ds.M_HtsB14x06Meisai.CaseSensitive = True
            Return ds
        End Function

        ''' <summary>追加</summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="con">コネクションオブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <param name="UserID">ユーザーID</param>
        ''' <returns>整数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
             Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            '最終更新者ID・最終更新日時をセット
            Dim dr As DataRow
            ' The stamps are written into the caller's own DataSet before any insert runs, so the
            ' rows keep them even if the insert later fails; a row that lacks either column throws
            ' before anything is written to the database.
            For Each dr In ds.Tables(TableName).Rows
                dr.Item("LastUpdateUserID") = UserID
                ' Now is read on every pass, so the rows of one call can get slightly different
                ' local times.
                dr.Item("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' INSERT実行
                Return ExecInsert(ds, TableName, "M_HtsB14x06Meisai%NENDO%", DataVersion)
            Else
                ' The second argument names the dataset table that the rows are read from, and the
                ' third gives the destination name with its %NENDO% placeholder left in place.
                Return ExecInsert(ds, TableName, "M_HtsB14x06Meisai%NENDO%", con, trans, DataVersion)
            End If
        End Function

        ''' <summary>削除</summary>
        ''' <param name="jimushoID">事務所ID</param>
        ''' <param name="naibuID">内部ID</param>
        ''' <param name="con">コネクションオブジェクト</param>
        ''' <param name="trans">トランザクションオブジェクト</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>実行行数</returns>
        ''' <remarks>削除するデータが無い場合エラーとならずに更新件数0を返します。</remarks>
        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, _
            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0 _
        ) As Integer Implements IHtsDac.DeleteInfo

            ' 変数宣言
            Dim prms As ParameterCollection      ' パラメータコレクション
            Dim sql As String          ' SQL文字列

            ' パラメータコレクションの生成とパラメータ値設定
            prms = New ParameterCollection
            prms.Add("@JimushoID", jimushoID)     '事務所ID
            prms.Add("@NaibuID", naibuID)         '内部ID

            ' DELETE用SQL文字列生成
            sql = Me.GetDeleteSQL(TableName, prms)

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
            sql.Append(Me.GetSelectSQL(New HtsB14x06MeisaiData, prms, TableName))
            ' MeisaiID, as the third sort key, keeps the detail lines of one NaibuID in order, for
            ' example MeisaiID 1, 2, 3 under NaibuID 5.
            sql.Append("ORDER BY JimushoID, NaibuID, MeisaiID")

            Return sql.ToString()

        End Function
#End Region

    End Class

End Namespace
