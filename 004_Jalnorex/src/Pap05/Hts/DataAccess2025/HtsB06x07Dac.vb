' Reads, inserts and deletes M_HtsB06x07 data by JimushoID and NaibuID, and redirects every
' statement to the M_HtsB06x07x%NENDO% table by replacing the name the DacBase builders produce.
' SelectInfo pairs SelectSQL's text with bound key values and fills an HtsB06x07Data from
' GetHtsData. InsertInfo runs ExecInsert once per row with a parameter set built from the column
' list and takes the user from its argument rather than from the row. DeleteInfo clears the key's
' rows in the same x-suffixed table. An optional connection and transaction let each call join the
' caller's transaction; without them the base overloads that take no connection are used.
Imports System.Data.SqlClient
Imports System.Text

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.DataAccess2025
Public Class HtsB06x07Dac

    Inherits DacBase
    Implements IHtsDac

#Region " テーブル名の定義 "
    ''' <summary>テーブル名</summary>
    ''' <remarks></remarks>
    Private Const TableName As String = "M_HtsB06x07"
#End Region

#Region " 型付きデータセットID "
    ''' <summary>
    ''' 型付きデータセットのIDを取得する
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsB06x07Data"
        End Get
    End Property
#End Region

#Region " DataSet取得メソッド(抽象メソッド)の実装 "
    ''' <summary>
    ''' SELECT情報を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">接続情報(トランザクション有りの場合)</param>
    ''' <param name="trans">トランザクション情報</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

        ' SelectSQL registers the same two names without values; they are bound just below.
        Dim sqlSelect As String = SelectSQL()

        'パラメータ設定
        Dim params As New DacBase.ParameterCollection

        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)

        '条件指定有り
        If con Is Nothing Then

            ' GetHtsData is passed as a delegate, so each call of it creates a new typed dataset.
            Return MyBase.ExecSelect(sqlSelect, params, AddressOf GetHtsData, dataVersion)
        Else

            Return MyBase.ExecSelect(con, trans, sqlSelect, params, AddressOf GetHtsData, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' データセット取得(強い型付けデータセット用)
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetHtsData() As DataSet

        Dim dsHts As New HtsB06x07Data
        ' Set on the whole DataSet rather than on one table, so it applies to each table that does
        ' not set CaseSensitive itself; values differing only in letter case count as different.
        dsHts.CaseSensitive = True

        Return dsHts

    End Function
#End Region

#Region " Insert情報の設定 "

    ''' <summary>
    ''' INSERTクエリを実行する
    ''' </summary>
    ''' <param name="ds">データセットオブジェクト</param>
    ''' <param name="con">接続情報(トランザクション有りの場合)</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>登録件数</returns>
    ''' <remarks></remarks>
    Public Function InsertInfo(ByVal ds As DataSet, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0, _
                               Optional ByVal userId As String = "") As Integer Implements IHtsDac.InsertInfo

        'SQL文を作成
        Dim insertSql As String = MyBase.GetInsertSQL(ds, TableName)
        ' This rename must stay in step with the ones in DeleteInfo and SelectSQL so that all
        ' three statements act on one table; Replace matches the exact, case-sensitive name.
        insertSql = insertSql.Replace("M_HtsB06x07%NENDO%", "M_HtsB06x07x%NENDO%")

        ' Each entry carries the "@" prefix, as the comparisons and the "@" removal below show.
        Dim columns As ArrayList = MyBase.GetColumnInfos(ds, False, TableName)

        Dim param As New DacBase.ParameterCollection
        Dim columnName As String

        For Each columnName In columns

            ' @LastUpdateTime is left out of the parameter set, so this method binds no value for
            ' it.
            If columnName.ToUpper <> "@LASTUPDATETIME" Then

                param.Add(columnName)
            End If
        Next columnName

        '変更のあった行を処理
        Dim count As Integer = 0
        Dim row As DataRow
        Dim str As String
        ' Every row is sent regardless of RowState, one ExecInsert each, reusing the same
        ' parameter objects.
        For Each row In ds.Tables(TableName).Rows

            '@LastUpdateUserIDと@LastUpdateTime以外はRow内の値を設定
            For Each str In columns
                If str.ToUpper = "@LASTUPDATEUSERID" Then

                    ' The user comes from the argument, not the row, and the row is not changed;
                    ' by default this is an empty string.
                    param(str).Value = userId
                ElseIf str.ToUpper = "@LASTUPDATETIME" Then

                Else
                    ' For example, "@JimushoID" becomes row("JimushoID"); each "@" in the name is
                    ' removed.
                    param(str).Value = row(str.Replace("@", ""))
                End If
            Next str

            If con Is Nothing Then

                count += MyBase.ExecInsert(insertSql, param, dataVersion)
            Else

                count += MyBase.ExecInsert(con, trans, insertSql, param, dataVersion)
            End If
        Next

        ' This is the sum of the per-row results, for example 2 rows reporting 1 each return 2,
        ' and an empty table returns 0.
        Return count

    End Function
#End Region

#Region " Delete情報の設定 "
    ''' <summary>
    ''' DELETEクエリを実行する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">接続情報(トランザクション有りの場合)</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

        '条件オブジェクトを作成
        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)

        'SQL文字列を作成
        Dim deleteSql As String = MyBase.GetDeleteSQL(TableName, params)
        ' Points the generated DELETE at the same x-suffixed table that InsertInfo writes to.
        deleteSql = deleteSql.Replace("M_HtsB06x07%NENDO%", "M_HtsB06x07x%NENDO%")

        '入力条件のデータを削除
        If con Is Nothing Then

            Return MyBase.ExecDelete(deleteSql, params, dataVersion)
        Else

            Return MyBase.ExecDelete(con, trans, deleteSql, params, dataVersion)
        End If

    End Function
#End Region

#Region " パラメータ設定情報"
    ''' <summary>
    ''' データ取得用SQLを作成する
    ''' </summary>
    ''' <returns>データ取得用SQL</returns>
    ''' <remarks></remarks>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

        ' A StringBuilder lets the rename below apply to the select text and the appended clause
        ' together.
        Dim sql As New StringBuilder
        Dim params As New DacBase.ParameterCollection
        '条件設定
        params.Add("@JimushoID")
        params.Add("@NaibuID")

        'SQL作成
        sql.Append(MyBase.GetSelectSQL(New HtsB06x07Data, params, TableName))
        ' The order uses only JimushoID and NaibuID, with no further key, so order within one pair
        ' is up to the database.
        sql.Append("ORDER BY JimushoID, NaibuID")

        'SQL文字取得
        sql.Replace("M_HtsB06x07%NENDO%", "M_HtsB06x07x%NENDO%")

        ' The returned text already carries the x-suffixed table name.
        Return sql.ToString

    End Function
#End Region

End Class
End Namespace
