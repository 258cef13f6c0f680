' Reads, writes and deletes M_HtsB07x01 rows for a JimushoID/NaibuID pair, spelling the logical
' name as literals and sending all SQL to M_HtsB07x01x%NENDO%. SelectSQL builds the SELECT from an
' HtsB07x01Data instance, sorts it by the keys and rewrites the table name. SelectInfo executes
' that SELECT into a plain DataSet produced by GetHtsB07x01x. InsertInfo runs one rewritten INSERT
' per row, with values taken from the row or the UserID argument. DeleteInfo uses a written-out
' DELETE statement rather than a generated one. Each method works either without a connection or
' on the caller's connection and transaction.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' M_HtsB07x01 データアクセスクラス
    ''' </summary>
    ''' <remarks>自動生成されたコードにより</remarks>
    <ClassVersion("11.3.0")>
    Public Class HtsB07x01Dac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' データセット識別文字列の取得
        ''' </summary>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                ' Identifier exposed through IHtsDac; it names the typed class that SelectSQL uses
                ' for its schema.
                Return "HtsB07x01Data"
            End Get
        End Property

        ''' <summary>
        ''' テーブル情報の取得
        ''' </summary>
        ''' <param name="JimushoID"></param>
        ''' <param name="NaibuID"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            ' The returned text already names the x table and is ordered by the keys.
            Dim sql As String = Me.SelectSQL()

            Dim params As New ParameterCollection
            params.Add("@JimushoID", JimushoID)
            params.Add("@NaibuID", NaibuID)

            If (con Is Nothing) Then
                ' The factory here yields an untyped DataSet, not the typed HtsB07x01Data that
                ' SelectSQL was built from.
                Return Me.ExecSelect(sql, params, AddressOf Me.GetHtsB07x01x, DataVersion)
            Else
                Return Me.ExecSelect(con, trans, sql, params, AddressOf Me.GetHtsB07x01x, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' Returns a new DataSet with one empty table named M_HtsB07x01 on each call; column
        ''' definitions are left for ExecSelect to supply.
        ''' </summary>
        Private Function GetHtsB07x01x() As DataSet
            Dim ds As New DataSet
            ds.Tables.Add("M_HtsB07x01")

            Return ds
        End Function

        ''' <summary>
        ''' テーブル情報の追加/更新
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <param name="UserID"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim params As New ParameterCollection

            ' The generator gets the logical name, and the next line rewrites its output to the x
            ' table.
            Dim sql As String = GetInsertSQL(ds, "M_HtsB07x01")
            sql = sql.Replace("M_HtsB07x01%NENDO%", "M_HtsB07x01x%NENDO%")

            '対象カラム
            Dim columns As ArrayList = GetColumnInfos(ds, False, "M_HtsB07x01")

            ' @LASTUPDATETIME in any case is excluded, so it never becomes a parameter; all other
            ' listed columns do.
            For Each columnname As String In columns
                'テーブル定義にないカラムの場合スキップ
                If columnname.ToUpper() <> "@LASTUPDATETIME" Then
                    params.Add(columnname)
                End If
            Next

            ' Sum of the per-row insert results; an empty table returns 0.
            Dim rtn = 0
            ' Uses the same literal table name as the column lookup, so rows and columns come from
            ' one table.
            For Each dr As DataRow In ds.Tables("M_HtsB07x01").Rows

                For Each columnname As String In columns
                    ' Every row gets the UserID argument for this column, not a value from the
                    ' row.
                    If (columnname.ToUpper() = "@LASTUPDATEUSERID") Then
                        'LastUpdateUserIdはDataSetに持っていないので直にセット
                        params.Item(columnname).Value = UserID
                    ElseIf (columnname.ToUpper() = "@LASTUPDATETIME") Then
                        '更新日時は処理日時に設定されるため設定は行わない
                    Else
                        ' Stripping every @ turns @JimushoID into JimushoID, which is then read
                        ' from the current row. A missing column makes the DataRow indexer throw.
                        params.Item(columnname).Value = dr(columnname.Replace("@", ""))
                    End If
                Next

                ' Each row is executed as a separate insert through the chosen overload.
                If (con Is Nothing) Then
                    rtn += ExecInsert(sql, params, DataVersion)
                Else
                    rtn += ExecInsert(con, trans, sql, params, DataVersion)
                End If
            Next

            Return rtn
        End Function

        ''' <summary>
        ''' テーブル情報の削除
        ''' </summary>
        ''' <param name="JimushoID"></param>
        ''' <param name="NaibuID"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim params As New ParameterCollection

            Dim sql As String = ""

            ' The x table name is written directly into the statement, so no rename step is
            ' needed. The trailing space keeps the two fragments apart once they are joined.
            sql += "DELETE FROM M_HtsB07x01x%NENDO% "
            ' The @JimushoID and @NaibuID placeholders must match the names added to params just
            ' below.
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            params.Add("@JimushoID", JimushoID)
            params.Add("@NaibuID", NaibuID)

            ' Without a connection, the base class executes the statement on its own; otherwise
            ' the caller's con and trans are forwarded.
            If (con Is Nothing) Then
                Return ExecDelete(sql, params, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, params, DataVersion)
            End If
        End Function

#Region " SQL文取得 "
        ''' <summary>
        ''' SELECT文の取得
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            ' This builder is created without a capacity hint, unlike in the other classes.
            Dim sql As New System.Text.StringBuilder()

            Dim params As New ParameterCollection

            ' Only names are registered here; SelectInfo supplies the values under these names.
            params.Add("@JimushoID")
            params.Add("@NaibuID")

            ' The schema comes from a new typed HtsB07x01Data, while the table name is the logical
            ' literal that gets rewritten below.
            sql.Append(GetSelectSQL(New HtsB07x01Data, params, "M_HtsB07x01"))

            ' Sorts the result rows by JimushoID, then NaibuID.
            sql.Append("ORDER BY JimushoID, NaibuID")

            '部分的にテーブル名の名称を修正する
            sql.Replace("M_HtsB07x01%NENDO%", "M_HtsB07x01x%NENDO%")

            ' StringBuilder.Replace edits the builder in place, so discarding its return value
            ' loses nothing, and the text returned here already names the x table.
            Return sql.ToString()
        End Function
#End Region

    End Class
End Namespace
