' Handles the M_HtsB06x04Meisai rows of one JimushoID and NaibuID pair: it selects them into a
' typed HtsB06x04MeisaiData, inserts a caller's dataset and deletes by key. SelectInfo joins
' SelectSQL's statement with bound key values and gives ExecSelect the GetHtsB06x04MeisaiSet
' factory. InsertInfo stamps user and time into the caller's rows in place and passes the whole
' dataset to ExecInsert. Unlike HtsB06x04Dac, no method here rewrites the table name, so its
' statements keep the names the base builders produce. Every public method accepts an optional
' connection and transaction so that it can run inside the caller's transaction.
Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.DataAccess2025
<ClassVersionAttribute("11.3.0")> Public Class HtsB06x04MeisaiDac
    Inherits DacBase
    Implements IHtsDac

#Region " テーブル名の定義 "
    ''' <summary>テーブル名</summary>
    ''' <remarks></remarks>
    Private Const TableName As String = "M_HtsB06x04Meisai"
#End Region

#Region " 型付きデータセットID "
    ''' <summary>
    ''' 型付きデータセットのIDを取得する
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            ' Must name the same typed dataset that GetHtsB06x04MeisaiSet creates.
            Return "HtsB06x04MeisaiData"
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
        params.Add("@JimushoID", JimushoID)
        ' These names must agree with those registered in SelectSQL, because the values are
        ' attached only at this point.
        params.Add("@NaibuID", NaibuID)

        '条件指定有り
        If con Is Nothing Then
            Return MyBase.ExecSelect(sqlSelect, params, AddressOf GetHtsB06x04MeisaiSet, DataVersion)

        Else
            ' This branch runs on the caller's connection under trans; the other uses the base
            ' overload without them.
            Return MyBase.ExecSelect(con, trans, sqlSelect, params, AddressOf GetHtsB06x04MeisaiSet, DataVersion)

        End If

    End Function
#End Region

#Region " データセット取得(強い型付けデータセット用) "
    ''' <summary>
    ''' データセット取得(強い型付けデータセット用)
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetHtsB06x04MeisaiSet() As DataSet
        Dim dsHtsB06x04Meisai As New HtsB06x04MeisaiData
        ' Makes string matching in this table case-sensitive, so filters and unique keys see "A"
        ' and "a" as different.
        dsHtsB06x04Meisai.M_HtsB06x04Meisai.CaseSensitive = True

        Return dsHtsB06x04Meisai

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

        Dim row As DataRow
        ' The table lookup needs a DataTable named M_HtsB06x04Meisai in ds; without it the lookup
        ' yields Nothing and the loop throws. Each row is stamped whatever its RowState.
        For Each row In ds.Tables(TableName).Rows
            ' By default an empty string is stored as the user. The caller's rows keep both stamps
            ' after the call.
            row("LastUpdateUserID") = UserId
            row("LastUpdateTime") = Now
        Next

        If con Is Nothing Then
            ' The name given with the %NENDO% token has no "x" suffix, unlike the name
            ' HtsB06x04Dac uses; the result is the row count that ExecInsert reports.
            Return MyBase.ExecInsert(ds, TableName, "M_HtsB06x04Meisai%NENDO%", DataVersion)
        Else
            Return MyBase.ExecInsert(ds, TableName, "M_HtsB06x04Meisai%NENDO%", con, trans, DataVersion)
        End If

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
        '（削除処理）

        'パラメータを設定
        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", JimushoID)
        ' Only the two keys are given, with no MeisaiID, so the delete takes every MeisaiID under
        ' the pair.
        params.Add("@NaibuID", NaibuID)

        '＜要注意＞
        'テーブル毎のADAPTERを作成しない場合です。
        '１テーブルにつき、１アダプターを生成した場合には、DELETEとINSERT命令はADAPTERからでないと実行できません。

        'SQL文の作成
        Dim DeleteSQL As String = MyBase.GetDeleteSQL(TableName, params)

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
        Dim params As New DacBase.ParameterCollection
        Dim sql As String

        params.Add("@JimushoID")
        ' Names without values; SelectInfo binds the values later under these same names.
        params.Add("@NaibuID")

        '取得SQL
        sql = MyBase.GetSelectSQL(New HtsB06x04MeisaiData, params, TableName)

        ' The leading space separates the clause from the generated text, and MeisaiID gives a
        ' stable order within each JimushoID and NaibuID pair.
        sql += " ORDER BY JimushoID, NaibuID, MeisaiID"


        Return sql
    End Function
#End Region

End Class
End Namespace
