' Reads, inserts and deletes rows of the database table M_HtsB07x03x for one JimushoID/NaibuID
' pair, while the in-memory DataTable keeps the name M_HtsB07x03 without the trailing x. SelectSQL
' and InsertInfo generate their SQL from the shorter name through DacBase helpers and then rewrite
' "M_HtsB07x03%NENDO%" to "M_HtsB07x03x%NENDO%". DeleteInfo writes the longer name directly, so
' all three statements reach the same table. InsertInfo runs one parameterised INSERT per row and
' adds up the results. Every public method uses the DacBase overload without a connection when con
' is Nothing, and otherwise the caller's con and trans.
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' B07x03テーブルDAC
    ''' </summary>
    ''' <remarks>B07x03テーブルの参照処理を提供します。</remarks>
    <ClassVersion("11.3.0")>
    Public Class HtsB07x03Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' b07600データセット のテーブル名を取得します。
        ''' </summary>
        ''' <value>テーブル名を返します。</value>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                ' Constant required by IHtsDac; it matches the typed DataSet class that SelectSQL
                ' uses for its column layout.
                Return "HtsB07x03Data"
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
        ''' <returns>b07600データセットを返します。</returns>
        Public Function SelectInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim selectSql As String = Me.SelectSQL()
            Dim env As New ParameterCollection

            env.Add("@JimushoID", JimushoID)
            env.Add("@NaibuID", NaibuID)

            ' When con is given, trans is passed on as it is, even if it is Nothing; DataVersion
            ' is forwarded unchanged.
            If con Is Nothing Then
                Return ExecSelect(selectSql, env, AddressOf GetHtsB07x03x, DataVersion)
            Else
                Return ExecSelect(con, trans, selectSql, env,
                    AddressOf GetHtsB07x03x, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' b07600 DataSetの参照を返します。
        ''' </summary>
        ''' <returns>b07600 DataSetを返します。</returns>
        Private Function GetHtsB07x03x() As DataSet
            ' One empty untyped table with the name without the x, the same name InsertInfo reads
            ' its rows from.
            Dim ds As New DataSet()
            ds.Tables.Add("M_HtsB07x03")
            Return ds
        End Function

        ''' <summary>
        ''' データを保存します。
        ''' </summary>
        ''' <param name="ds">保存するデータが格納されたb07600 DataSet</param>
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

            ' The INSERT is generated from the DataTable name without the x. Only the exact text
            ' "M_HtsB07x03%NENDO%" is rewritten, so the target becomes M_HtsB07x03x%NENDO% and
            ' %NENDO% stays in place.
            sql = GetInsertSQL(ds, "M_HtsB07x03")
            sql = sql.Replace("M_HtsB07x03%NENDO%", "M_HtsB07x03x%NENDO%")
            ' Each entry is a parameter name with a leading "@". The comparison uses ToUpper, so
            ' "@LastUpdateTime" in any casing is kept out of env, and the value loop below must
            ' skip the same name.
            list = GetColumnInfos(ds, False, "M_HtsB07x03")
            For Each col In list
                If col.ToUpper <> "@LASTUPDATETIME" Then
                    env.Add(col)
                End If
            Next
            ' env is built once and reused, and each row overwrites every bound value before its
            ' own INSERT runs.
            i = 0
            For Each dr In ds.Tables("M_HtsB07x03").Rows
                For Each d_col In list
                    If d_col.ToUpper = "@LASTUPDATEUSERID" Then
                        ' The user ID comes from the UserID argument for every row, never from the
                        ' row itself.
                        env(d_col).Value = UserID
                    ElseIf d_col.ToUpper = "@LASTUPDATETIME" Then
                        'Daoでは行いません
                    Else
                        ' Removing "@" gives the column name; for example, "@NaibuID" reads
                        ' dr("NaibuID"). The table must therefore hold every column that
                        ' GetColumnInfos lists.
                        env(d_col).Value = dr(d_col.Replace("@", ""))
                    End If
                Next

                ' Rows are inserted one statement at a time; with con given, all of them share
                ' that connection and trans.
                If con Is Nothing Then
                    i += ExecInsert(sql, env, DataVersion)
                Else
                    i += ExecInsert(con, trans, sql, env, DataVersion)
                End If
            Next

            ' The sum of the ExecInsert results; an empty table returns 0 without any ExecInsert
            ' call.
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
            ' Uses the name with the x directly, the same name that InsertInfo and SelectSQL
            ' rewrite to; every row for the key pair is removed.
            delSql += "DELETE FROM M_HtsB07x03x%NENDO% "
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
        ''' <returns>b07600SELECT文を返します。</returns>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim buf As New StringBuilder
            Dim dsHtsB07x03 As DataSet
            Dim env As New ParameterCollection()

            ' Names only; SelectInfo binds values to these same names.
            env.Add("@JimushoID")
            env.Add("@NaibuID")
            ' The typed HtsB07x03Data set supplies the column layout here, while SelectInfo
            ' receives GetHtsB07x03x as its DataSet source.
            dsHtsB07x03 = New HtsB07x03Data

            buf.Append(GetSelectSQL(dsHtsB07x03, env, "M_HtsB07x03"))
            ' The clause has no leading space, so it is joined directly to the text GetSelectSQL
            ' returns.
            buf.Append("ORDER BY JimushoID, NaibuID")

            ' Runs over the whole builder after ORDER BY is added, and changes only the exact name
            ' without the x that is followed by %NENDO%.
            buf.Replace("M_HtsB07x03%NENDO%", "M_HtsB07x03x%NENDO%")

            Return buf.ToString
        End Function

    End Class
End Namespace
