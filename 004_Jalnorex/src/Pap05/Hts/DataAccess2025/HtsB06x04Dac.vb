' Moves data between the M_HtsB06x04 DataTable and a database table whose name the code rewrites
' to M_HtsB06x04x%NENDO% in every statement it runs. SelectSQL, InsertInfo and DeleteInfo each
' take the SQL from a DacBase builder and then replace the name, so all three act on the same
' x-suffixed table. InsertInfo builds one reusable parameter set from the column list and runs
' ExecInsert once per row, adding up the counts. The audit user comes from the argument and is
' never written back into the rows. When con is given, every statement runs on it under trans;
' otherwise the base overloads without a connection are used.
Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.DataAccess2025
<ClassVersionAttribute("11.3.0")> Public Class HtsB06x04Dac
    Inherits DacBase
    Implements IHtsDac

#Region " テーブル名の定義 "
    ''' <summary>テーブル名</summary>
    ''' <remarks></remarks>
    Private Const TableName As String = "M_HtsB06x04"
#End Region

#Region " 型付きデータセットID "
    ''' <summary>
    ''' 型付きデータセットのIDを取得する
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsB06x04Data"
        End Get
    End Property
#End Region

#Region " DataSet取得メソッド(抽象メソッド)の実装 "
    ''' <summary>
    ''' SELECT情報を取得する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">接続情報(トランザクション有りの場合)</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

        'SQL文を作成
        Dim sqlSelect As String = SelectSQL()

        'パラメータ設定
        Dim params As New DacBase.ParameterCollection
        ' These are bound under the names SelectSQL registered, so the two lists must match.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        '条件指定有り
        If con Is Nothing Then
            Return MyBase.ExecSelect(sqlSelect, params, AddressOf GetHtsB06x04xSet, DataVersion)

        Else
            Return MyBase.ExecSelect(con, trans, sqlSelect, params, AddressOf GetHtsB06x04xSet, DataVersion)

        End If

    End Function
#End Region

#Region " データセット取得(強い型付けデータセット用) "
    ''' <summary>
    ''' データセット取得(強い型付けデータセット用)
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetHtsB06x04xSet() As DataSet
        Dim dsHtsB06x04 As New HtsB06x04Data
        ' Case-sensitive comparison on this table makes filters and unique keys treat values that
        ' differ only in letter case as different.
        dsHtsB06x04.M_HtsB06x04.CaseSensitive = True

        Return dsHtsB06x04

    End Function
#End Region

    '----------------
    '更新
    '----------------

#Region " データセット設定（Insert）関連の処理 "
    ''' <summary>
    ''' INSERTクエリを実行する
    ''' </summary>
    ''' <param name="ds">データセットオブジェクト</param>
    ''' <param name="con">接続情報(トランザクション有りの場合)</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>登録件数</returns>
    ''' <remarks></remarks>
    Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0, _
                               Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

        'SQL文を作成
        Dim sql As String = GetInsertSQL(ds, TableName)
        ' Redirects the generated INSERT from M_HtsB06x04%NENDO% to M_HtsB06x04x%NENDO%. Replace
        ' is exact and case-sensitive, so the SQL is left unchanged unless the base text contains
        ' that name spelled exactly this way.
        sql = sql.Replace("M_HtsB06x04%NENDO%", "M_HtsB06x04x%NENDO%")

        'カラム情報を取得
        Dim cols As ArrayList = GetColumnInfos(ds, False, TableName)

        'パラメータを設定
        Dim param As New DacBase.ParameterCollection
        For Each col As String In cols
            ' @LastUpdateTime never becomes a parameter, so this method binds no value for it. The
            ' names are upper-cased before comparing, so any casing matches.
            If col.ToUpper <> "@LASTUPDATETIME" Then
                param.Add(col)
            End If
        Next

        '変更のあった行を処理
        Dim ret As Integer = 0
        ' Every row is sent, whatever its RowState, with one ExecInsert per row that reuses the
        ' same parameter objects and overwrites their values. Example: three rows that each report
        ' 1 give ret = 3, and an empty table returns 0 without any call.
        For Each row As DataRow In ds.Tables(TableName).Rows

            '@LastUpdateUserIDと@LastUpdateTime以外はRow内の値を設定
            For Each col As String In cols
                If col.ToUpper = "@LASTUPDATEUSERID" Then
                    ' The user comes from the argument, not from the row, and the row itself is
                    ' left unchanged, unlike HtsB06x04MeisaiDac.InsertInfo.
                    param(col).Value = UserId
                ElseIf "@LASTUPDATETIME" = col.ToUpper Then
                Else
                    ' Removing every "@" gives the column name, so "@NaibuID" reads
                    ' row("NaibuID"); a column missing from the row raises an error.
                    param(col).Value = row(col.Replace("@", ""))
                End If

            Next

            If con Is Nothing Then
                ret += MyBase.ExecInsert(sql, param, DataVersion)
            Else
                ' With con given, all the rows run on the same connection and trans.
                ret += MyBase.ExecInsert(con, trans, sql, param, DataVersion)
            End If

        Next

        Return ret

    End Function
#End Region

    '----------------
    '削除処理
    '----------------
#Region " データセット設定（Delete）関連の処理 "
    ''' <summary>
    ''' DELETEクエリを実行する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">接続情報(トランザクション有りの場合)</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                Optional ByVal con As SqlConnection = Nothing, _
                                Optional ByVal trans As SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
        '条件数値を作成
        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        '(DELETE文の作成)
        Dim DeleteSQL As String = MyBase.GetDeleteSQL(TableName, params)
        ' The same rename as in InsertInfo and SelectSQL, so the delete reaches the table that the
        ' other two methods write and read.
        DeleteSQL = DeleteSQL.Replace("M_HtsB06x04%NENDO%", "M_HtsB06x04x%NENDO%") '変更後テーブルのDELETE処理

        '＜要注意＞
        'テーブル毎のADAPTERを作成しない場合です。
        '１テーブルにつき、１アダプターを生成した場合には、DELETEとINSERT命令はADAPTERからでないと実行できません。

        '入力条件のデータを削除
        If con Is Nothing Then
            'トランザクション無し
            Return MyBase.ExecDelete(DeleteSQL, params, DataVersion)

        Else
            'トランザクション有り
            Return MyBase.ExecDelete(con, trans, DeleteSQL, params, DataVersion)

        End If
    End Function
#End Region

#Region " SQL文を返す処理 "
    ''' <summary>
    ''' SELECT処理のSQL文字列を返す
    ''' </summary>
    ''' <returns>生成したSQL文字列</returns>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        'パラメータオブジェクトの作成
        Dim sql As String
        Dim params As New DacBase.ParameterCollection

        ' Names only; SelectInfo binds the values later under the same names.
        params.Add("@JimushoID")
        params.Add("@NaibuID")

        '取得SQL
        sql = MyBase.GetSelectSQL(New HtsB06x04Data, params, TableName)
        ' No ORDER BY is added after the rename, so the query leaves row order up to the database.
        sql = sql.Replace("M_HtsB06x04%NENDO%", "M_HtsB06x04x%NENDO%")

        Return sql
    End Function
#End Region

End Class
End Namespace
