' Reads, inserts and deletes the rows for one JimushoID/NaibuID pair. The DataSet table is named
' M_HtsB14x02, while the SQL targets M_HtsB14x02x%NENDO%. SelectSQL and InsertInfo take generated
' statements and replace the table name with the x-suffixed one, whereas DeleteInfo writes the x
' name itself. InsertInfo binds each DataSet row to one shared parameterised INSERT, runs it per
' row and sums the counts, filling the user column from UserId and creating no LastUpdateTime
' parameter. Every operation uses the caller's con and trans when a connection is given.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' HtsB14x02(贈与内訳)テーブルのデータアクセスオブジェクトです。
    ''' </summary>
    <ClassVersion("11.3.0")> _
    Public Class HtsB14x02Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' データセットのクラスIDを取得します。
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Matches the name of the data class that SelectSQL passes to GetSelectSQL.
                Return "HtsB14x02Data"
            End Get
        End Property

        ''' <summary>
        ''' 指定番号内部番号に一致するデータを検索します。
        ''' </summary>
        ''' <param name="JimushoID">事務所コード</param>
        ''' <param name="NaibuID">内部番号</param>
        ''' <param name="con">使用するコネクション</param>
        ''' <param name="trans">使用するトランザクション</param>
        ''' <param name="DataVersion">取得するデータのバージョン。0を指定すると、通常データが検索されます。</param>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As DataSet _
                                   Implements IHtsDac.SelectInfo
            ' The parameter names bound below must match those SelectSQL declares to the
            ' generator.
            Dim sql As String
            Dim prms As DacBase.ParameterCollection

            ' パラメータをセット
            sql = SelectSQL()
            prms = New DacBase.ParameterCollection
            prms.Add("@JimushoID", JimushoID)
            prms.Add("@NaibuID", NaibuID)

            ' SQLを実行
            If con Is Nothing Then

                ' The connection-less overload gets no trans, so a transaction passed alone is
                ' ignored.
                Return ExecSelect(sql, prms, AddressOf GetHtsB14x02x, DataVersion)

            Else

                ' trans is forwarded unchanged, Nothing included.
                Return ExecSelect(con, trans, sql, prms, AddressOf GetHtsB14x02x, DataVersion)

            End If

        End Function

        ''' <summary>
        ''' データセットにテーブル名を設定します。
        ''' </summary>
        Private Function GetHtsB14x02x() As DataSet

            ' データセットを生成
            Dim ds As New DataSet
            ' The name without the x is what InsertInfo and GetColumnInfos look up in the DataSet.
            ds.Tables.Add("M_HtsB14x02")

            Return ds

        End Function

        ''' <summary>
        ''' HtsB14x02(贈与内訳)テーブルにデータを追加します。
        ''' </summary>
        ''' <param name="ds">追加するデータ</param>
        ''' <param name="con">使用するコネクション</param>
        ''' <param name="trans">使用するトランザクション</param>
        ''' <param name="DataVersion">追加するデータのバージョン。0を指定すると、通常データに追加されます。</param>
        ''' <returns>追加件数</returns>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0, _
                                   Optional ByVal UserId As String = "") As Integer _
                                   Implements IHtsDac.InsertInfo
            ' Returns the summed row count; an empty table runs no statement and yields 0.
            Dim sql As String
            Dim prms As New DacBase.ParameterCollection
            Dim cols As ArrayList
            Dim count As Integer

            '-----------------------------------------------------
            ' INSERT文を生成してパラメータ項目を作成
            '-----------------------------------------------------

            ' INSERT文を取得
            sql = GetInsertSQL(ds, "M_HtsB14x02")
            ' Swaps the DataSet-derived table name in the generated INSERT for the x-suffixed
            ' database name and keeps %NENDO%.
            sql = sql.Replace("M_HtsB14x02%NENDO%", "M_HtsB14x02x%NENDO%")


            ' パラメータ設定
            cols = GetColumnInfos(ds, False, "M_HtsB14x02")
            ' Parameter names arrive with an @ prefix; the upper-cased comparison excludes
            ' LastUpdateTime in any casing.
            For Each col As String In cols
                If col.ToUpper <> "@LASTUPDATETIME" Then
                    prms.Add(col)
                End If
            Next

            '-----------------------------------------------------
            ' データ行からパラメータ値を設定してSQLを実行
            '-----------------------------------------------------
            count = 0
            ' The parameter collection is built once and reused, and each row only overwrites its
            ' values.
            For Each dr As DataRow In ds.Tables("M_HtsB14x02").Rows

                For Each col As String In cols
                    ' UserId replaces whatever the row holds in the user column; the default is an
                    ' empty string.
                    If col.ToUpper = "@LASTUPDATEUSERID" Then
                        prms(col).Value = UserId
                    ElseIf col.ToUpper = "@LASTUPDATETIME" Then
                    Else
                        ' Removing the @ gives the DataRow column name, for example @NaibuID reads
                        ' NaibuID; DBNull is assigned unchanged.
                        prms(col).Value = dr(col.Replace("@", ""))
                    End If
                Next

                ' SQLを実行
                If con Is Nothing Then

                    ' One call per row; this method does not undo earlier rows if a later one
                    ' fails.
                    count += ExecInsert(sql, prms, DataVersion)

                Else

                    count += ExecInsert(con, trans, sql, prms, DataVersion)

                End If

            Next

            ' The sum covers every row inserted through either path.
            Return count

        End Function

        ''' <summary>
        ''' 指定番号内部番号に一致するデータを削除します。
        ''' </summary>
        ''' <param name="JimushoID">事務所コード</param>
        ''' <param name="NaibuID">内部番号</param>
        ''' <param name="con">使用するコネクション</param>
        ''' <param name="trans">使用するトランザクション</param>
        ''' <param name="DataVersion">削除するデータのバージョン。0を指定すると、通常データが削除されます。</param>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As Integer _
                                   Implements IHtsDac.DeleteInfo

            Dim sql As String
            Dim prms As New DacBase.ParameterCollection()

            ' SQL文を生成
            sql = ""
            ' All rows of the pair are deleted from the x-suffixed table, whose name is written
            ' out because no generated SQL is used here.
            sql &= "DELETE FROM M_HtsB14x02x%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            ' パラメータ設定
            prms.Add("@JimushoID", JimushoID)
            prms.Add("@NaibuID", NaibuID)

            ' SQLを実行
            If con Is Nothing Then

                Return ExecDelete(sql, prms, DataVersion)

            Else

                Return ExecDelete(con, trans, sql, prms, DataVersion)

            End If

        End Function

        ''' <summary>
        ''' このオブジェクトの機能(検索・更新・追加など)で使用するSQL文を取得します。
        ''' </summary>
        ''' <returns>SQL文</returns>
        ''' <remarks>検索するSQL文の場合、データセットに生成されるすべてのフィールドが取得されます。</remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            ' The parameters below carry names only, and SelectInfo supplies the values.
            Dim sql As New System.Text.StringBuilder
            Dim prms As New DacBase.ParameterCollection()

            ' パラメータ設定
            prms.Add("@JimushoID")
            prms.Add("@NaibuID")

            ' 自動生成されたSELECT文をベースにSQL文を生成
            sql.Append(GetSelectSQL(New HtsB14x02Data(), prms, "M_HtsB14x02"))
            ' Sorts by the two key columns only.
            sql.Append("ORDER BY JimushoID, NaibuID")

            ' Replaces every occurrence of the name without the x across the whole assembled
            ' statement.
            sql.Replace("M_HtsB14x02%NENDO%", "M_HtsB14x02x%NENDO%")

            ' %NENDO% is still in the text and reaches ExecSelect with DataVersion.
            Return sql.ToString()

        End Function

    End Class

End Namespace
