' Reads, inserts and deletes rows of the database table M_HtsB08x01x for one JimushoID/NaibuID
' pair, while the DataTable in memory keeps the name M_HtsB08x01 without the x. SelectSQL and
' InsertInfo build SQL from the shorter name through DacBase helpers and then rewrite
' "M_HtsB08x01%NENDO%" to "M_HtsB08x01x%NENDO%". DeleteInfo names the table with the x directly,
' so all three statements meet on one table. InsertInfo runs one parameterised INSERT per row and
' sums the results. Every public method uses the DacBase overload without a connection when con is
' Nothing, and otherwise the caller's con and trans.
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' B08x01テーブルDAC
    ''' </summary>
    ''' <remarks>B08x01テーブルの参照処理を提供します。</remarks>
    <ClassVersion("11.3.0")>
    Public Class HtsB08x01Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' b08000データセット のテーブル名を取得します。
        ''' </summary>
        ''' <value>テーブル名を返します。</value>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                ' Constant required by IHtsDac; it matches the typed DataSet class that SelectSQL
                ' uses for its column layout.
                Return "HtsB08x01Data"
            End Get
        End Property

        ''' <summary>
        ''' データエリア情報を返します。
        ''' </summary>
        ''' <param name="JimushoID">排他キー引数(事務所ID)</param>
        ''' <param name="NaibuID">排他キー引数(内部ID)</param>
        ''' <param name="con">コネクション(デフォルトnull)</param>
        ''' <param name="trans">トランザクション(デフォルトnull)</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>b08000データセットを返します。</returns>
        Public Function SelectInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim selectSql As String = Me.SelectSQL()
            Dim env As New ParameterCollection

            env.Add("@JimushoID", JimushoID)
            env.Add("@NaibuID", NaibuID)

            ' When con is present, trans goes along as it is, even if it is Nothing; DataVersion
            ' is forwarded unchanged.
            If con Is Nothing Then
                Return ExecSelect(selectSql, env, AddressOf GetHtsB08x01x, DataVersion)
            Else
                Return ExecSelect(con, trans, selectSql, env,
                    AddressOf GetHtsB08x01x, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' b08000 DataSetの参照を返します。
        ''' </summary>
        ''' <returns>b08000 DataSetを返します。</returns>
        Private Function GetHtsB08x01x() As DataSet
            ' One empty untyped table without the x, the name InsertInfo also reads its rows from.
            Dim ds As New DataSet()
            ds.Tables.Add("M_HtsB08x01")
            Return ds
        End Function

        ''' <summary>
        ''' データを保存します。
        ''' </summary>
        ''' <param name="ds">保存するデータが格納されたb08000 DataSet</param>
        ''' <param name="con">コネクション(デフォルトnull)</param>
        ''' <param name="trans">トランザクション(デフォルトnull)</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>設定された行数</returns>
        Public Function InsertInfo(ds As DataSet, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0, Optional UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim sql As String
            Dim env As New ParameterCollection
            Dim list As ArrayList
            Dim col As String
            Dim dr As DataRow
            Dim d_col As String
            Dim i As Integer

            ' The statement comes from the DataTable name. Only the exact text
            ' "M_HtsB08x01%NENDO%" becomes "M_HtsB08x01x%NENDO%", and %NENDO% stays as written.
            sql = GetInsertSQL(ds, "M_HtsB08x01")
            sql = sql.Replace("M_HtsB08x01%NENDO%", "M_HtsB08x01x%NENDO%")
            ' Entries are parameter names with a leading "@". LastUpdateTime, matched in any
            ' casing through ToUpper, is kept out of env, and the value loop skips it too.
            list = GetColumnInfos(ds, False, "M_HtsB08x01")
            For Each col In list
                If col.ToUpper <> "@LASTUPDATETIME" Then
                    env.Add(col)
                End If
            Next
            ' env is created once and reused, and each row overwrites every bound value before its
            ' own INSERT.
            i = 0
            For Each dr In ds.Tables("M_HtsB08x01").Rows
                For Each d_col In list
                    If d_col.ToUpper = "@LASTUPDATEUSERID" Then
                        ' The user ID comes from the UserID argument for every row, never from the
                        ' row itself.
                        env(d_col).Value = UserID
                    ElseIf d_col.ToUpper = "@LASTUPDATETIME" Then
                        'Daoでは行いません
                    Else
                        ' Stripping "@" yields the column name; for example, "@NaibuID" reads
                        ' dr("NaibuID"). Every column GetColumnInfos lists must exist in the
                        ' table.
                        env(d_col).Value = dr(d_col.Replace("@", ""))
                    End If
                Next

                ' Rows are inserted one statement at a time, and with con given they all share
                ' that connection and trans.
                If con Is Nothing Then
                    i += ExecInsert(sql, env, DataVersion)
                Else
                    i += ExecInsert(con, trans, sql, env, DataVersion)
                End If
            Next

            ' The sum of the ExecInsert results; with no rows the result is 0 and no ExecInsert
            ' call is made.
            Return i
        End Function

        ''' <summary>
        ''' データを削除します。
        ''' </summary>
        ''' <param name="JimushoID">排他キー引数(事務所ID)</param>
        ''' <param name="NaibuID">排他キー引数(内部ID)</param>
        ''' <param name="con">コネクション(デフォルトnull)</param>
        ''' <param name="trans">トランザクション(デフォルトnull)</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>削除された行数</returns>
        Public Function DeleteInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim env As New ParameterCollection
            Dim delSql As String = ""
            ' Uses the name with the x directly, the one InsertInfo and SelectSQL rewrite to; all
            ' rows for the key pair are deleted.
            delSql += "DELETE FROM M_HtsB08x01x%NENDO% "
            delSql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            env.Add("@JimushoID", JimushoID)
            env.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(delSql, env, DataVersion)
            Else
                Return ExecDelete(con, trans, delSql, env, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' SELECT文を返します。
        ''' </summary>
        ''' <returns>b08000SELECT文を返します。</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim buf As New StringBuilder
            Dim dsHtsB08x01 As DataSet
            Dim env As New ParameterCollection()

            ' Names only; SelectInfo attaches values under these same names.
            env.Add("@JimushoID")
            env.Add("@NaibuID")
            ' The typed HtsB08x01Data set gives the column layout, while SelectInfo receives
            ' GetHtsB08x01x as its DataSet source.
            dsHtsB08x01 = New HtsB08x01Data

            buf.Append(GetSelectSQL(dsHtsB08x01, env, "M_HtsB08x01"))
            ' The clause has no leading space, so it is joined directly to the text GetSelectSQL
            ' returns.
            buf.Append("ORDER BY JimushoID, NaibuID")

            ' Covers the whole builder after ORDER BY is added, and changes only the exact name
            ' without the x that is followed by %NENDO%.
            buf.Replace("M_HtsB08x01%NENDO%", "M_HtsB08x01x%NENDO%")

            Return buf.ToString
        End Function

    End Class
End Namespace
