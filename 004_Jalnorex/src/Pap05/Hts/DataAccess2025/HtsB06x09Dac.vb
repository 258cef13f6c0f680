' Gives select, insert and delete for M_HtsB06x09 data keyed by JimushoID and NaibuID, with the
' table name written as a literal in each method instead of a constant. SelectSQL and InsertInfo
' get their SQL from the DacBase builders and rename M_HtsB06x09%NENDO% to M_HtsB06x09x%NENDO%.
' DeleteInfo targets that x-suffixed name directly, so the three methods act on one table.
' InsertInfo sends each row by itself, taking every value from the row except the user, which
' comes from its argument. Each method runs on the caller's connection and transaction when given,
' or through the base overloads without them.
Imports System.Data.SqlClient
Imports System.Text

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' Follows the same pattern as the other form classes. The difference is that DeleteInfo writes
''' its SQL by hand.
''' </summary>
<ClassVersionAttribute("11.3.0")> Public Class HtsB06x09Dac
    Inherits DacBase
    Implements IHtsDac

#Region " 型付きデータセットID "
    ''' <summary>
    ''' 型付きデータセットのIDを取得する
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsB06x09Data"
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
        ' Bound under the names that SelectSQL registered without values; the two lists must
        ' agree.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        '条件指定有り
        If con Is Nothing Then
            ' The factory is passed as a delegate, so each call of it produces a new typed
            ' dataset.
            Return MyBase.ExecSelect(sqlSelect, params, AddressOf GetStrongTypeDataSet, DataVersion)

        Else
            Return MyBase.ExecSelect(con, trans, sqlSelect, params, AddressOf GetStrongTypeDataSet, DataVersion)

        End If

    End Function
#End Region

#Region " データセット取得(強い型付けデータセット用) "
    ''' <summary>
    ''' データセット取得(強い型付けデータセット用)
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetStrongTypeDataSet() As DataSet
        ' This is the typed HtsB06x09Data with CaseSensitive set to True. Its table is named
        ' "M_HtsB06x09", the same name that InsertInfo reads.
        Dim dsStrongTypeHts As New HtsB06x09Data
        dsStrongTypeHts.CaseSensitive = True

        Return dsStrongTypeHts

    End Function
#End Region

#Region " INSERT関連の処理 "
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
                               Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, _
                               Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        'SQL文を作成
        Dim sql As String = GetInsertSQL(ds, "M_HtsB06x09")
        ' Exact, case-sensitive replacement that retargets the INSERT at the same x-suffixed table
        ' that DeleteInfo names by hand; the SQL is unchanged if the base spells the name
        ' differently.
        sql = sql.Replace("M_HtsB06x09%NENDO%", "M_HtsB06x09x%NENDO%")

        'カラム情報を取得
        Dim cols As ArrayList = GetColumnInfos(ds, False, "M_HtsB06x09")

        'パラメータを設定
        Dim param As New DacBase.ParameterCollection

        ' Entries carry the "@" prefix. @LastUpdateTime gets no parameter, so this method binds no
        ' value for it.
        For Each str As String In cols
            If str.ToUpper <> "@LASTUPDATETIME" Then
                param.Add(str)
            End If
        Next

        '変更のあった行を処理
        Dim count As Integer = 0
        ' The caller's dataset needs a table with this literal name; otherwise the lookup yields
        ' Nothing and the loop throws. Every row is sent, regardless of RowState.
        For Each row As DataRow In ds.Tables("M_HtsB06x09").Rows

            '@LastUpdateUserIDと@LastUpdateTime以外はRow内の値を設定
            For Each str As String In cols
                If str.ToUpper = "@LASTUPDATEUSERID" Then
                    ' The row itself is left unchanged; with the default argument, an empty string
                    ' is bound.
                    param(str).Value = UserID
                ElseIf "@LASTUPDATETIME" = str.ToUpper Then
                Else
                    ' Removing every "@" gives the column name, so "@NaibuID" reads
                    ' row("NaibuID").
                    param(str).Value = row(str.Replace("@", ""))
                End If
            Next

            If con Is Nothing Then
                count += MyBase.ExecInsert(sql, param, DataVersion)
            Else
                count += MyBase.ExecInsert(con, trans, sql, param, DataVersion)
            End If
        Next

        ' This is the sum of the per-row counts, for example 4 rows reporting 1 each return 4, and
        ' an empty table returns 0 with no database call.
        Return count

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
        'SQL文を作成
        Dim sqlDelete As String = ""
        ' The %NENDO% token and the "x" suffix match the name that InsertInfo and SelectSQL
        ' produce by replacement, so all three methods reach the same table.
        sqlDelete += "DELETE FROM M_HtsB06x09x%NENDO% "
        ' The placeholders must match the parameter names added below, character for character.
        sqlDelete += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        'パラメータを設定
        Dim params As New DacBase.ParameterCollection
        ' Only the two keys are bound, so every row under this JimushoID and NaibuID pair is
        ' deleted by one statement.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        '条件指定有り
        If con Is Nothing Then
            Return MyBase.ExecDelete(sqlDelete, params, DataVersion)

        Else
            Return MyBase.ExecDelete(con, trans, sqlDelete, params, DataVersion)

        End If
    End Function
#End Region

#Region " SQL文を返す処理 "
    ''' <summary>
    ''' SELECT処理のSQL文字列を返す
    ''' </summary>
    ''' <returns>生成したSQL文字列</returns>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

        Dim sql As New StringBuilder
        Dim params As New DacBase.ParameterCollection

        ' Names only; SelectInfo binds the values later under these same names.
        params.Add("@JimushoID")
        params.Add("@NaibuID")

        '画面表示項目の設定
        sql.Append(MyBase.GetSelectSQL(New HtsB06x09Data, params, "M_HtsB06x09"))
        '取得SQL
        sql.Append("ORDER BY JimushoID, NaibuID")

        'SQL文字取得
        sql.Replace("M_HtsB06x09%NENDO%", "M_HtsB06x09x%NENDO%")

        ' The order covers JimushoID and NaibuID only, and the text returned already has the
        ' x-suffixed table name.
        Return sql.ToString
    End Function
#End Region

End Class
End Namespace
