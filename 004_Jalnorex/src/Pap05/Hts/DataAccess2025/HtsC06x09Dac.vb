' Reads, inserts and deletes M_HtsC06x09 rows for one JimushoID and NaibuID pair. SelectSQL and
' InsertInfo rewrite M_HtsC06x09%NENDO% in the generated SQL to M_HtsC06x09x%NENDO%, and
' DeleteInfo names that x-suffixed table directly, while the DataSet table stays M_HtsC06x09.
' InsertInfo binds parameters row by row and runs one insert per row. It stamps the user ID itself
' and leaves LastUpdateTime out of the parameters. Passing con runs each operation on the caller's
' connection and transaction.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")> Public Class HtsC06x09Dac : Inherits DacBase : Implements IHtsDac

#Region " プロパティー "
    ''' <summary>
    ''' IHtsDac identifier naming the typed DataSet that SelectSQL uses for its column list.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x09Data"
        End Get
    End Property
#End Region

#Region " 照会処理 "

    ''' <summary>
    ''' 照会処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [SelectInfo](ByVal JimushoID As String, _
                                 ByVal NaibuID As Integer, _
                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0 _
                               ) As DataSet Implements IHtsDac.SelectInfo

        '照会SQL生成
        Dim SelectSQLValue As String = [SelectSQL]()

        'パラメータ変数初期化
        Dim [Parameter] As New DacBase.ParameterCollection
        ' These names must match those SelectSQL registers for the key columns.
        [Parameter].Add("@JimushoID", JimushoID)
        [Parameter].Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            ' GetHtsC06x09x supplies the result container, so results arrive in a plain DataSet
            ' whose one table is named M_HtsC06x09.
            Return MyBase.ExecSelect(SelectSQLValue, [Parameter], AddressOf GetHtsC06x09x, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, SelectSQLValue, [Parameter], AddressOf GetHtsC06x09x, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' スキーマー取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetHtsC06x09x() As System.Data.DataSet
        ' Creates a new untyped DataSet on each call; its single table starts with no columns.
        Dim Ds As New DataSet
        Ds.Tables.Add("M_HtsC06x09")
        Return Ds
    End Function
#End Region

#Region " 登録処理 "

    ''' <summary>
    ''' 新規登録処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [InsertInfo](ByVal ds As DataSet, _
                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0, _
                                 Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

        'パラメータクラス
        Dim Parameter As New DacBase.ParameterCollection
        'INSERTSQL作成（テーブル名を変更する前にINSERTSQLを取得しておく）
        Dim InsertSQL As String = GetInsertSQL(ds, "M_HtsC06x09")

        '暫定領域への対応
        InsertSQL = InsertSQL.Replace("M_HtsC06x09%NENDO%", "M_HtsC06x09x%NENDO%")

        'データセットスキーマーの取得
        Dim ColInfos As System.Collections.ArrayList = GetColumnInfos(ds, False, "M_HtsC06x09")

        'パラメータへ格納
        '-- Parameterへカラム情報を格納する。
        '-- ただし登録日時と更新日時は更新用SP内で登録時点のシステム日付を設定する為、格納は行わないものとする。
        '-- 但し、INSERT、UPDATEを同時に行うＳＰの場合、カラム情報は共有化されている為、FIXはどちらかのSPに対応している必要がある。
        For Each colInfo As String In ColInfos
            ' Column names arrive prefixed with @ and are compared upper-cased, so @LastUpdateTime
            ' in any casing gets no parameter. Every other column, including @LastUpdateUserID,
            ' gets one.
            Select Case colInfo.ToUpper()
                Case "@LASTUPDATETIME"
                    Continue For
                Case Else
                    Parameter.Add(colInfo)
            End Select
        Next colInfo

        '新規登録処理実行
        Dim ExecCount As Integer = 0
        '-- データの件数分ループする
        For Each dr As DataRow In ds.Tables("M_HtsC06x09").Rows
            '-- パラメータ変数にデータを設定する
            For Each colInfo As String In ColInfos
                ' Refills the shared parameter collection for each row before running the insert;
                ' the previous row's values are overwritten, not cleared.
                Select Case colInfo.ToUpper
                    Case "@LASTUPDATEUSERID"
                        ' Every row gets the caller's UserID, ignoring any value stored in the
                        ' row; the row itself is not changed.
                        Parameter.Items(colInfo).Value = UserID
                    ' Left empty on purpose: no parameter of this name was added above, so this
                    ' column is skipped here too.
                    Case "@LASTUPDATETIME"
                    Case Else
                        ' Strips the @ to find the row column, e.g. @JimushoID reads
                        ' dr("JimushoID").
                        Parameter.Items(colInfo).Value = dr(colInfo.Replace("@", ""))
                End Select
            Next colInfo

            'SQL実行
            If con Is Nothing Then
                ' Adds up each ExecInsert result, so two rows each inserting one record return 2;
                ' an empty table runs no statement and returns 0.
                ExecCount += ExecInsert(InsertSQL, Parameter, DataVersion)
            Else
                ExecCount += ExecInsert(con, trans, InsertSQL, Parameter, DataVersion)
            End If
        Next dr

        Return ExecCount

    End Function

#End Region

#Region " 削除処理 "

    ''' <summary>
    ''' 削除メソッド
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [DeleteInfo](ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0 _
                               ) As Integer Implements IHtsDac.DeleteInfo

        'パラメータ変数
        Dim Parameter As New DacBase.ParameterCollection

        '削除SQL生成
        Dim strSQL As String = ""

        ' Written by hand against the x-suffixed name, so it hits the same table that SelectSQL
        ' and InsertInfo are rewritten to.
        strSQL &= "DELETE FROM M_HtsC06x09x%NENDO% "
        strSQL &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

        'パラメータ変数初期化
        Parameter.Add("@JimushoID", JimushoID)
        ' Every row for the key pair is removed; the return value is the count ExecDelete reports.
        Parameter.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(strSQL, Parameter, DataVersion)
        Else
            Return ExecDelete(con, trans, strSQL, Parameter, DataVersion)
        End If

    End Function
#End Region

#Region " 照会のSQL文を取得処理 "

    ''' <summary>
    ''' 照会のSQL文を取得処理
    ''' </summary>
    ''' <returns>SQL文</returns>
    ''' <remarks></remarks>
    Public Function [SelectSQL]() As String Implements IHtsDac.SelectSQL
        Dim strSQL As New System.Text.StringBuilder
        Dim Parameter As New DacBase.ParameterCollection
        Parameter.Add("@JimushoID")
        Parameter.Add("@NaibuID")

        ' GetSelectSQL gets the typed HtsC06x09Data for its columns and the two key names without
        ' values; SelectInfo binds the values under the same names.
        strSQL.Append(MyBase.GetSelectSQL(New Data2025.HtsC06x09Data, Parameter, "M_HtsC06x09"))

        '主キーでの絞込み(ソート）を行う
        strSQL.Append("ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn")

        '暫定領域への対応
        strSQL.Replace("M_HtsC06x09%NENDO%", "M_HtsC06x09x%NENDO%")

        ' StringBuilder.Replace above changes the builder in place, so the returned text already
        ' carries the x-suffixed table name, with sorting on JimushoID, NaibuID and
        ' JigyoYoshikiKbn.
        Return strSQL.ToString

    End Function

#End Region

End Class
End Namespace
