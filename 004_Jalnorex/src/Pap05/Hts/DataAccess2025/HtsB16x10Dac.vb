' Works on the HtsB16x10 table through the DacBase SQL generators instead of hand-written
' statements. The typed DataSet Data2025.HtsB16x10Data and the TableName constant feed
' GetSelectSQL, GetInsertSQL and GetColumnInfos, while GetDeleteSQL takes the table name and the
' key parameters. Each generated statement is then rewritten from M_HtsB16x10%NENDO% to
' M_HtsB16x10x%NENDO%, so the SQL names the x-suffixed table while the DataSet side keeps
' TableName. InsertInfo binds values row by row from the generated column list and handles the two
' audit columns apart from the rest.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")>
    Public Class HtsB16x10Dac
        Inherits DacBase

        Implements IHtsDac

        ''' <summary>
        ''' DataSet table name, also passed to the generators; the SQL table name differs from it by
        ''' the x added in the Replace calls.
        ''' </summary>
        Private Const TableName As String = "M_HtsB16x10"

        ''' <summary>
        ''' Equals the class name of the typed DataSet Data2025.HtsB16x10Data used below.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsB16x10Data"
            End Get
        End Property

        ''' <summary>
        ''' Binds the two key names that SelectSQL also declares, so both must keep the same
        ''' spelling.
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Int32, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo

            ' 条件設定
            Dim parameters As ParameterCollection = New ParameterCollection
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            Dim sql As String = SelectSQL()

            If con Is Nothing Then
                Return Me.ExecSelect(sql, parameters, AddressOf GetHtsB16x10Set, DataVersion)
            Else
                Return Me.ExecSelect(con, trans, sql, parameters, AddressOf GetHtsB16x10Set, DataVersion)
            End If
        End Function

        ''' <summary>
        ''' Returns a new typed DataSet for ExecSelect; setting CaseSensitive makes string
        ''' comparisons in that table's sorting, searching and filtering case-sensitive.
        ''' </summary>
        Private Function GetHtsB16x10Set() As System.Data.DataSet
            Dim ds As New Data2025.HtsB16x10Data()

            'M_HtsB16x10テーブル名大文字小文字区別
            ds.M_HtsB16x10.CaseSensitive = True

            Return ds
        End Function

        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim parameters As ParameterCollection = New ParameterCollection()

            ' Replace matches only the exact text M_HtsB16x10%NENDO%; if the generated SQL spells
            ' the table differently, it is left unchanged.
            Dim sql As String = GetInsertSQL(ds, TableName)
            '複数年度処理呼出時に年度を置換する
            sql = sql.Replace("M_HtsB16x10%NENDO%", "M_HtsB16x10x%NENDO%")

            ' The entries are @-prefixed parameter names, which the comparisons and the @
            ' stripping below depend on.
            Dim list As ArrayList = GetColumnInfos(ds, False, TableName)

            For Each Column As String In list
                ' ToUpper makes the test case-insensitive, so "@LastUpdateTime" in any casing gets
                ' no parameter.
                If Column.ToUpper() <> "@LASTUPDATETIME" Then
                    ' LastUpdateTime以外のパラメータを追加する。
                    parameters.Add(Column)
                End If
            Next

            Dim Count As Integer = 0
            ' The table named by TableName must exist in ds; an empty table inserts nothing and
            ' returns 0.
            For Each dr As DataRow In ds.Tables(TableName).Rows
                For Each Column As String In list
                    ' For example, "@LastUpdateUserID" takes the method's UserId, while "@NaibuID"
                    ' falls to the last branch and reads the row.
                    If Column.ToUpper = "@LASTUPDATEUSERID" Then
                        parameters(Column).Value = UserId
                    ElseIf Column.ToUpper = "@LASTUPDATETIME" Then
                        ' Skips only this column; the inner loop goes on with the next name.
                        Continue For
                    Else
                        ' Replace removes every @, so "@NaibuID" reads the row column "NaibuID"; a
                        ' column the row lacks makes the indexer throw.
                        parameters(Column).Value = dr(Column.Replace("@", ""))
                    End If
                Next
                ' Without a connection, trans is not used.
                If con Is Nothing Then
                    Count = Count + Me.ExecInsert(sql, parameters, DataVersion)
                Else
                    Count = Count + Me.ExecInsert(con, trans, sql, parameters, DataVersion)
                End If
            Next
            ' Sum of the per-row helper results.
            Return Count
        End Function

        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Int32, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            ' 条件設定
            Dim parameters As ParameterCollection = New ParameterCollection()
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            ' The generator receives the bound parameters, and its output goes through the same
            ' table-name rewrite as the other statements.
            Dim sql As String = GetDeleteSQL(TableName, parameters)
            '複数年度処理呼出時に年度を置換する
            sql = sql.Replace("M_HtsB16x10%NENDO%", "M_HtsB16x10x%NENDO%")

            If con Is Nothing Then
                Return Me.ExecDelete(sql, parameters, DataVersion)
            Else
                Return Me.ExecDelete(con, trans, sql, parameters, DataVersion)
            End If
        End Function
        ''' <summary>
        ''' Names only, with no values: the generator needs them for the WHERE clause, and
        ''' SelectInfo binds the same two names.
        ''' </summary>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim ds As New Data2025.HtsB16x10Data()
            Dim parameters As ParameterCollection = New ParameterCollection()
            parameters.Add("@JimushoID")
            parameters.Add("@NaibuID")
            ' Uses a fresh typed DataSet only to describe the columns; no data is read here.
            Dim sql As String = GetSelectSQL(ds, parameters, TableName)
            '複数年度処理呼出時に年度を置換する
            sql = sql.Replace("M_HtsB16x10%NENDO%", "M_HtsB16x10x%NENDO%")
            Return sql
        End Function
    End Class
End Namespace
