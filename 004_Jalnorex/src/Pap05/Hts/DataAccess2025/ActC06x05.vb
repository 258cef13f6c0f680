' Two data-access classes read, insert and delete rows of two tables keyed by a JimushoID/NaibuID
' pair, and they share one pattern. SQL is built under a logical table name and then renamed to a
' physical name that adds an "x" before the %NENDO% placeholder. SelectInfo gets its text from
' SelectSQL, binds the key values and hands ExecSelect a factory for an empty DataSet. InsertInfo
' binds each DataRow column by column, and DeleteInfo removes every row for a key pair. Each
' method uses the base-class overload with the caller's connection and transaction when one is
' passed, and otherwise the overload without them.
Imports System.Text

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>【C06-05】障害児支援利用計画別施設入退所情報のデータアクセスクラス</summary>
    <ClassVersion("11.3.0")>
    Public Class HtsC06x05Dac
        Inherits DacBase
        Implements IHtsDac


        ''' <summary>データセットID</summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' The returned identifier names the data set type this accessor serves.
                Return "HtsC06x05Data"
            End Get
        End Property


        ''' <summary>障害児支援利用計画別施設入退所情報を取得する</summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">SQL接続</param>
        ''' <param name="trans">SQLトランザクション</param>
        ''' <param name="DataVersion">データのバージョン</param>
        ''' <returns>データセット</returns>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet Implements IHtsDac.SelectInfo

            '(1) パラメータ設定
            Dim SelectSQL As String = Me.SelectSQL()
            Dim Params As New DacBase.ParameterCollection
            ' These names must match the placeholders that SelectSQL declares, because the SQL
            ' text and the values are prepared in separate methods.
            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)

            'SELECT文の実行
            If con Is Nothing Then
                ' GetHtsC06x05x is passed as a delegate so that ExecSelect receives a DataSet
                ' already holding a table named M_HtsC06x05.
                Return ExecSelect(SelectSQL, Params, AddressOf GetHtsC06x05x, DataVersion)
            Else
                Return ExecSelect(con, trans, SelectSQL, Params, AddressOf GetHtsC06x05x, DataVersion)
            End If

        End Function


        ''' <summary>データテーブルを作成する</summary>
        ''' <returns>データセット</returns>
        Private Function GetHtsC06x05x() As DataSet

            '(1) データテーブル作成
            Dim ds As New DataSet
            ds.Tables.Add("M_HtsC06x05")
            ' The table gets only its name here; it has no columns yet.
            Return ds

        End Function


        ''' <summary>障害児支援利用計画別施設入退所情報を登録する</summary>
        ''' <param name="ds">データセット</param>
        ''' <param name="con">SQL接続</param>
        ''' <param name="trans">SQLトランザクション</param>
        ''' <param name="DataVersion">データのバージョン</param>
        ''' <param name="UserId">ログインユーザーID</param>
        Public Function InsertInfo(ByVal ds As DataSet, _
        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0, _
        Optional ByVal UserId As String = "" _
        ) As Integer Implements IHtsDac.InsertInfo

            '(1) パラメータの設定
            Dim Params As New DacBase.ParameterCollection
            ' String.Replace is case-sensitive and matches exactly, so the rename only happens if
            ' the generated text contains "M_HtsC06x05%NENDO%" with this spelling. The inserted
            ' table then differs from the DataSet table name by the extra "x".
            Dim SQL As String = GetInsertSQL(ds, "M_HtsC06x05")
            'テーブル名の置換を行う
            SQL = SQL.Replace("M_HtsC06x05%NENDO%", "M_HtsC06x05x%NENDO%")

            Dim columnInfos As ArrayList = GetColumnInfos(ds, False, "M_HtsC06x05")
            For Each colmnInfo As String In columnInfos
                ' The comparison is on upper case, so "@LastUpdateTime" in any casing gets no
                ' parameter. The loop below must skip it with the same test, or Params.Items would
                ' have no entry for it.
                If colmnInfo.ToUpper <> "@LASTUPDATETIME" Then Params.Add(colmnInfo)
            Next

            '(2) 各テーブルへの登録
            Dim RecordCount As Integer = 0 'レコード数
            ' One parameter collection is reused for all rows, and each pass overwrites every
            ' value. An empty table runs no INSERT and returns 0.
            For Each dr As DataRow In ds.Tables("M_HtsC06x05").Rows

                'パラメータ設定
                For Each colmnInfo As String In columnInfos
                    If colmnInfo.ToUpper = "@LASTUPDATEUSERID" Then
                        ' Every row is stamped with the caller's UserId whatever the row holds.
                        ' When UserId is left at its default, that is an empty string.
                        Params.Items(colmnInfo).Value = UserId
                    ElseIf colmnInfo.ToUpper = "@LASTUPDATETIME" Then
                        'DbAccessで現在の日時をセットするので、無視
                    Else
                        ' The column name comes from removing every "@", e.g. "@NaibuID" reads
                        ' dr.Item("NaibuID"). If the DataRow lacks that column, DataRow.Item
                        ' throws.
                        Params.Items(colmnInfo).Value = dr.Item(colmnInfo.Replace("@", ""))
                    End If
                Next

                'INSERT文の実行
                If con Is Nothing Then
                    RecordCount += ExecInsert(SQL, Params, DataVersion)
                Else
                    RecordCount += ExecInsert(con, trans, SQL, Params, DataVersion)
                End If
            Next

            ' The result is the sum of what ExecInsert returned for each row, not a count of the
            ' rows in the table.
            Return RecordCount

        End Function


        ''' <summary>障害児支援利用計画別施設入退所情報を削除する</summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">SQL接続</param>
        ''' <param name="trans">SQLトランザクション</param>
        ''' <param name="DataVersion">データのバージョン</param>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
        ) As Integer Implements IHtsDac.DeleteInfo

            '(1) パラメータ設定
            Dim Params As New DacBase.ParameterCollection
            Dim DeleteSQL As String = ""

            'SQL文作成
            DeleteSQL += "DELETE FROM M_HtsC06x05x%NENDO% "
            ' Unlike select and insert, this statement names the physical table directly, so a
            ' rename must be made here as well as in the Replace calls.
            DeleteSQL += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            Params.Add("@JimushoID", JimushoID)
            ' Only JimushoID and NaibuID filter the delete, so every row for the pair is removed,
            ' whatever its JigyoYoshikiKbn.
            Params.Add("@NaibuID", NaibuID)

            'DELETE文の実行
            If con Is Nothing Then
                ' With no connection given, the delete runs through the overload without a
                ' transaction, so it cannot be rolled back together with a later insert.
                Return ExecDelete(DeleteSQL, Params, DataVersion)
            Else
                Return ExecDelete(con, trans, DeleteSQL, Params, DataVersion)
            End If

        End Function


        ''' <summary>SELECT文を作成する</summary>
        ''' <returns>SQL文</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            '(1) select文の作成
            Dim SQL As New StringBuilder
            ' These parameters hold names only and are used just to build the text. SelectInfo
            ' binds the values under the same names.
            Dim Params As New DacBase.ParameterCollection
            'パラメータの追加
            Params.Add("@JimushoID")
            Params.Add("@NaibuID")

            'SQL作成
            SQL.Append(GetSelectSQL(New HtsC06x05Data, Params, "M_HtsC06x05"))
            ' The clause is appended with no leading space, so the text from GetSelectSQL must end
            ' in whitespace for this to parse. The ordering makes rows with equal keys come out
            ' sorted by JigyoYoshikiKbn.
            SQL.Append("ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn")
            ' The rename runs after ORDER BY is appended, which is harmless because the ORDER BY
            ' text does not contain the table name.
            SQL.Replace("M_HtsC06x05%NENDO%", "M_HtsC06x05x%NENDO%")

            Return SQL.ToString

        End Function

    End Class

    ''' <summary>
    ''' This class repeats the first one for the M_HtsC06x05x02 table, with physical table
    ''' M_HtsC06x05x02x%NENDO%. A change to one class's logic usually needs the same change in the
    ''' other.
    ''' </summary>
    <ClassVersion("11.3.0")>
    Public Class HtsC06x05x02Dac
        Inherits DacBase
        Implements IHtsDac


        ''' <summary>データセットID</summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsC06x05x02Data"
            End Get
        End Property


        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">SQL接続</param>
        ''' <param name="trans">SQLトランザクション</param>
        ''' <param name="DataVersion">データのバージョン</param>
        ''' <returns>データセット</returns>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
        ) As DataSet Implements IHtsDac.SelectInfo

            '(1) パラメータ設定
            Dim SelectSQL As String = Me.SelectSQL()
            Dim Params As New DacBase.ParameterCollection
            ' As in the first class, these names must agree with the placeholders built in this
            ' class's SelectSQL.
            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)

            'SELECT文の実行
            If con Is Nothing Then
                ' The factory gives ExecSelect a DataSet holding a table named M_HtsC06x05x02.
                Return ExecSelect(SelectSQL, Params, AddressOf GetHtsC06x05x02x, DataVersion)
            Else
                Return ExecSelect(con, trans, SelectSQL, Params, AddressOf GetHtsC06x05x02x, DataVersion)
            End If

        End Function


        ''' <summary>データテーブルを作成する</summary>
        ''' <returns>データセット</returns>
        Private Function GetHtsC06x05x02x() As DataSet

            '(1) データテーブル作成
            Dim ds As New DataSet
            ds.Tables.Add("M_HtsC06x05x02")
            Return ds

        End Function


        ''' <param name="ds">データセット</param>
        ''' <param name="con">SQL接続</param>
        ''' <param name="trans">SQLトランザクション</param>
        ''' <param name="DataVersion">データのバージョン</param>
        ''' <param name="UserId">ログインユーザーID</param>
        Public Function InsertInfo(ByVal ds As DataSet, _
        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0, _
        Optional ByVal UserId As String = "" _
        ) As Integer Implements IHtsDac.InsertInfo

            '(1) パラメータの設定
            Dim Params As New DacBase.ParameterCollection
            ' The search string includes "x02", so the first class's rename pattern,
            ' "M_HtsC06x05%NENDO%", cannot match here.
            Dim SQL As String = GetInsertSQL(ds, "M_HtsC06x05x02")
            'テーブル名の置換を行う
            SQL = SQL.Replace("M_HtsC06x05x02%NENDO%", "M_HtsC06x05x02x%NENDO%")

            Dim columnInfos As ArrayList = GetColumnInfos(ds, False, "M_HtsC06x05x02")
            For Each colmnInfo As String In columnInfos
                ' This drops the last-update time parameter on the same upper-case test that the
                ' row loop uses to skip it.
                If colmnInfo.ToUpper <> "@LASTUPDATETIME" Then Params.Add(colmnInfo)
            Next

            '(2) 各テーブルへの登録
            Dim RecordCount As Integer = 0 'レコード数
            ' An empty table returns 0 without touching the database.
            For Each dr As DataRow In ds.Tables("M_HtsC06x05x02").Rows

                'パラメータ設定
                For Each colmnInfo As String In columnInfos
                    If colmnInfo.ToUpper = "@LASTUPDATEUSERID" Then
                        ' The caller's UserId replaces whatever value the row holds for this
                        ' column.
                        Params.Items(colmnInfo).Value = UserId
                    ElseIf colmnInfo.ToUpper = "@LASTUPDATETIME" Then
                        'DbAccessで現在の日時をセットするので、無視
                    Else
                        ' Stripping "@" gives the DataRow column name, e.g. "@JimushoID" becomes
                        ' "JimushoID".
                        Params.Items(colmnInfo).Value = dr.Item(colmnInfo.Replace("@", ""))
                    End If
                Next

                'INSERT文の実行
                If con Is Nothing Then
                    RecordCount += ExecInsert(SQL, Params, DataVersion)
                Else
                    RecordCount += ExecInsert(con, trans, SQL, Params, DataVersion)
                End If
            Next

            ' This is the summed result of each ExecInsert call.
            Return RecordCount

        End Function


        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">SQL接続</param>
        ''' <param name="trans">SQLトランザクション</param>
        ''' <param name="DataVersion">データのバージョン</param>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
        ) As Integer Implements IHtsDac.DeleteInfo

            '(1) パラメータ設定
            Dim Params As New DacBase.ParameterCollection
            Dim DeleteSQL As String = ""

            'SQL文作成
            DeleteSQL += "DELETE FROM M_HtsC06x05x02x%NENDO% "
            ' All rows for the JimushoID/NaibuID pair are removed from the physical table.
            DeleteSQL += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)

            'DELETE文の実行
            If con Is Nothing Then
                Return ExecDelete(DeleteSQL, Params, DataVersion)
            Else
                Return ExecDelete(con, trans, DeleteSQL, Params, DataVersion)
            End If

        End Function


        ''' <summary>SELECT文を作成する</summary>
        ''' <returns>SQL文</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            '(1) select文の作成
            Dim SQL As New StringBuilder
            Dim Params As New DacBase.ParameterCollection
            'パラメータの追加
            Params.Add("@JimushoID")
            Params.Add("@NaibuID")

            'SQL作成
            SQL.Append(GetSelectSQL(New HtsC06x05x02Data, Params, "M_HtsC06x05x02"))
            SQL.Append("ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn")
            ' The rename only changes text that matches "M_HtsC06x05x02%NENDO%" exactly, case
            ' included.
            SQL.Replace("M_HtsC06x05x02%NENDO%", "M_HtsC06x05x02x%NENDO%")

            Return SQL.ToString

        End Function

    End Class

End Namespace
