' Reads, inserts and deletes the M_HtsBasicInfo rows of one JimushoID and NaibuID pair through the
' IHtsDac contract, and also updates a single flag column on that pair. Each operation builds its
' SQL text and a DacBase.ParameterCollection, then hands both to a DacBase Exec method. When con
' is Nothing it uses the overload that runs on its own connection; otherwise it uses the overload
' bound to con and trans. SelectInfo fills a dataset shaped by GetHtsBasicInfo, and InsertInfo
' reads rows from a table of that same name, so a dataset read here can be written back as it is.
' The %NENDO% token in table names stays in the SQL text given to the base methods, which also
' receive DataVersion.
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
    ''' 申告基本情報テーブル アクセスクラス
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsBasicInfoDac : Inherits DacBase : Implements IHtsDac

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' 型データセットIDを取得する
        ''' </summary>
        ''' <value>型データセットID</value>
        ''' <returns>型データセットID</returns>
        ''' --------------------------------------------------------------------------------
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' HtsBasicInfoMainDac passes this key to FindDataset to find the dataset this
                ' class reads into and writes from, so it must match the dataset name held by the
                ' result data.
                Return "HtsBasicInfoData"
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
            ' These names match the @JimushoID and @NaibuID placeholders that SelectSQL registers
            ' with GetSelectSQL; this method supplies only their values.
            param.Add("@NaibuID", NaibuID)

            ' With no connection the base class runs the query by itself; with one, trans may
            ' still be Nothing, and both are passed on unchanged.
            If con Is Nothing Then
                ' SELECT実行
                Return ExecSelect(sql, param, AddressOf GetHtsBasicInfo, DataVersion)
            Else
                ' SELECT実行
                Return ExecSelect(con, trans, sql, param, AddressOf GetHtsBasicInfo, DataVersion)
            End If
        End Function

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' データセットを取得する
        ''' </summary>
        ''' <returns>データセット</returns>
        ''' --------------------------------------------------------------------------------
        Private Function GetHtsBasicInfo() As DataSet

            ' データセット生成
            Dim ds As New DataSet
            ' ExecSelect receives this method as the factory for the dataset it returns.
            ' InsertInfo later looks up the table name M_HtsBasicInfo in ds.Tables, so renaming it
            ' on one side breaks the read-then-save round trip.
            ds.Tables.Add("M_HtsBasicInfo")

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
        ''' <param name="UserId">ユーザーID</param>
        ''' --------------------------------------------------------------------------------
        Public Function InsertInfo(ByVal ds As DataSet, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0, _
                                   Optional ByVal UserId As String = "") _
                                                                            As Integer Implements IHtsDac.InsertInfo

            ' パラメータコレクション生成
            Dim param As New DacBase.ParameterCollection
            '対象SQL文
            Dim sql As String = GetInsertSQL(ds, "M_HtsBasicInfo")
            'カラム情報取得
            Dim columns As ArrayList = GetColumnInfos(ds, False, "M_HtsBasicInfo")
            ' Column names come back with an @ prefix, for example @JimushoID. One parameter is
            ' registered per column except @LastUpdateTime, and the upper-cased comparison makes
            ' that check ignore case.
            For Each columnName As String In columns
                If columnName.ToUpper() <> "@LASTUPDATETIME" Then
                    param.Add(columnName)
                End If
            Next
            Dim retInsertCount As Integer = 0
            ' The same parameter collection is reused for every row, and each pass overwrites the
            ' values before its insert; an empty table runs no insert and returns 0.
            For Each row1 As DataRow In ds.Tables("M_HtsBasicInfo").Rows
                For Each columnName As String In columns
                    ' LastUpdateUserID always comes from the UserId argument rather than the row,
                    ' so any old stamp held in the dataset is ignored.
                    If columnName.ToUpper() = "@LASTUPDATEUSERID" Then
                        param.Item(columnName).Value = UserId
                    ElseIf columnName.ToUpper() = "@LASTUPDATETIME" Then
                        '何もしない
                    Else
                        ' The row column is the parameter name without @, so @NaibuID reads
                        ' row1("NaibuID"); a listed column that the table lacks raises an error
                        ' here.
                        param.Item(columnName).Value = row1(columnName.Replace("@", ""))
                    End If

                Next
                ' 追加実行
                If con Is Nothing Then
                    ' The affected counts are summed, so three rows that each insert one record
                    ' return 3.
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
            ' This removes every row of the pair, not one record; HtsBasicInfoMainDac runs it just
            ' before InsertInfo to replace the pair's data.
            sql &= "DELETE FROM M_HtsBasicInfo%NENDO% "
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

            'パラメータコレクション生成
            Dim param As New DacBase.ParameterCollection
            'パラメータを設定
            param.Add("@JimushoID")
            ' These parameters carry no values; they only tell GetSelectSQL which key columns to
            ' filter on, and SelectInfo fills them in later under the same names.
            param.Add("@NaibuID")

            ' 対象SQL文
            sql.Append(GetSelectSQL(New HtsBasicInfoData, param, "M_HtsBasicInfo"))
            sql.Append("ORDER BY JimushoID, NaibuID")

            Return sql.ToString()
        End Function

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        ''' 行政区エラーフラグUPDATE処理
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' <param name="gyoseikuErrorFlg">行政区エラーフラグ</param>
        ''' <param name="con">SqlConnection オブジェクト</param>
        ''' <param name="trans">SqlTransaction オブジェクト</param>
        ''' <returns>更新件数</returns>
        ''' --------------------------------------------------------------------------------
        Public Function UpdateGyoseikuErrorFlg(ByVal userContext As UserContextData, _
                                               ByVal gyoseikuErrorFlg As Boolean, _
                                               Optional ByVal con As SqlConnection = Nothing, _
                                               Optional ByVal trans As SqlTransaction = Nothing) As Integer

            ' SQL文を記録する変数を宣言
            Dim sql As New StringBuilder(200)
            ' 更新数を記録する変数を宣言
            Dim codeCount As Integer

            ' Unlike the IHtsDac methods, this one takes its keys from userContext rather than
            ' from arguments, so it always targets the Komonsaki currently held in the context.
            sql.Append("UPDATE M_HtsBasicInfo%NENDO% ")
            sql.Append("SET ")
            sql.Append("GyoseikuErrorFlg = @GyoseikuErrorFlg ")
            sql.Append(", LastUpdateUserID = @UserID ")
            ' The update time is the database server's getdate(), while the user stamp arrives as
            ' a parameter.
            sql.Append(", LastUpdateTime = getdate() ")
            sql.Append("WHERE (JimushoID = @JimushoID) ")
            sql.Append("  AND (NaibuID = @NaibuID) ")

            ' パラメータコレクション生成
            Dim param As New ParameterCollection
            ' パラメータを設定
            param.Add("@JimushoID", userContext.JimushoID)
            param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
            ' The flag is the only column-specific input; the other three parameters identify the
            ' row and the updating user.
            param.Add("@GyoseikuErrorFlg", gyoseikuErrorFlg)
            param.Add("@UserID", userContext.User.UserID)

            ' SubSystemVersion fills the DataVersion role here, just as HtsBasicInfoMainDac passes
            ' it to the other methods.
            If con Is Nothing Then
                ' UPDATE実行
                codeCount = MyBase.ExecUpdate(sql.ToString(), param, userContext.SubSystemVersion)
            Else
                ' UPDATE実行
                codeCount = MyBase.ExecUpdate(con, trans, sql.ToString(), param, userContext.SubSystemVersion)
            End If

            ' This is the number of rows updated, so 0 means no basic-info row exists for the
            ' pair.
            Return codeCount

        End Function

    End Class

End Namespace
