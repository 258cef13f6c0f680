' Reads, inserts and deletes rows for one JimushoID and NaibuID pair. The DataSet table is called
' M_HtsB06x01, while the database table is M_HtsB06x01x%NENDO%. SelectSQL and InsertInfo start
' from SQL generated by DacBase under the in-memory name and then swap in the x-suffixed token.
' DeleteInfo names the x-suffixed table itself. InsertInfo issues one insert per row through a
' single reused parameter set and adds up the counts. A Nothing con makes each method use its own
' connection; otherwise it uses the caller's connection and transaction.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")>
    Public Class HtsB06x01Dac

        Inherits DacBase
        Implements IHtsDac
        ''' <summary>
        ''' The identifier this class reports through IHtsDac.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements Hts.DataAccess2025.IHtsDac.TypeDataSetId
            Get
                Return "HtsB06x01Data"
            End Get
        End Property

        ''' <summary>
        ''' Loads the pair's rows with the rewritten SelectSQL text into a DataSet from
        ''' GetHtsB06x01x.
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
          ) As DataSet Implements Hts.DataAccess2025.IHtsDac.SelectInfo

            Dim sql As String = SelectSQL()

            Dim parameters As New DacBase.ParameterCollection
            parameters.Add("@JimushoID", JimushoID)
            parameters.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecSelect(sql, parameters, AddressOf GetHtsB06x01x _
                    , DataVersion)
            Else
                Return ExecSelect(con, trans, sql, parameters, AddressOf GetHtsB06x01x _
                    , DataVersion)
            End If

        End Function

        ''' <summary>
        ''' Delegate target for ExecSelect. The table is named without the x suffix and has no
        ''' columns.
        ''' </summary>
        Private Function GetHtsB06x01x() As DataSet

            Dim ds As New DataSet

            ds.Tables.Add("M_HtsB06x01")

            Return ds

        End Function

        ''' <summary>
        ''' Inserts each row separately and returns the summed count. The caller's rows are only
        ''' read.
        ''' </summary>
        Public Function InsertInfo(ByVal ds As DataSet _
                , Optional ByVal con As SqlConnection = Nothing _
                , Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal DataVersion As Integer = 0 _
                , Optional ByVal UserID As String = "" _
                ) As Integer Implements Hts.DataAccess2025.IHtsDac.InsertInfo

            Dim params As New DacBase.ParameterCollection
            ' The generated text refers to M_HtsB06x01%NENDO% until the following Replace turns it
            ' into M_HtsB06x01x%NENDO%.
            Dim sql As String = GetInsertSQL(ds, "M_HtsB06x01")
            Dim colums As ArrayList

            'NENDOテーブルのprefix対応
            sql = sql.Replace("M_HtsB06x01%NENDO%", "M_HtsB06x01x%NENDO%")

            ' Each entry carries an @ prefix, matching the comparisons made below.
            colums = GetColumnInfos(ds, False, "M_HtsB06x01")

            'Parameterの生成
            For Each column As String In colums
                ' LastUpdateTime gets no parameter. The comparison ignores case.
                If column.ToUpper <> "@LASTUPDATETIME" Then
                    params.Add(column)
                End If
            Next

            ' Starts at 0 and stays 0 when the table has no rows.
            Dim Res As Integer = 0

            '各行検索追加処理
            For Each dr As DataRow In ds.Tables("M_HtsB06x01").Rows

                ' Each row overwrites the values of the same parameters. LastUpdateUserID is bound
                ' to UserID. The empty LastUpdateTime branch stops that name from reaching
                ' params.Items, which has no entry for it.
                For Each column As String In colums
                    If column.ToUpper = "@LASTUPDATEUSERID" Then
                        params.Items(column).Value = UserID
                    ElseIf column.ToUpper = "@LASTUPDATETIME" Then
                    Else
                        ' Dropping the @ yields the row's column name; for example, @JimushoID
                        ' reads dr("JimushoID").
                        params.Items(column).Value = dr(column.Replace("@", ""))
                    End If
                Next

                If con Is Nothing Then
                    Res += ExecInsert(sql, params, DataVersion)
                Else
                    ' For example, two rows each returning 1 leave Res at 2.
                    Res += ExecInsert(con, trans, sql, params, DataVersion)
                End If

            Next

            Return Res

        End Function

        Public Function DeleteInfo(ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlConnection = Nothing _
            , Optional ByVal trans As SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
           ) As Integer Implements Hts.DataAccess2025.IHtsDac.DeleteInfo

            Dim peters As New DacBase.ParameterCollection
            Dim sql As String = ""

            ' The x-suffixed name is written directly, the same table that the rewritten select
            ' and insert text use.
            sql += "DELETE FROM M_HtsB06x01x%NENDO% "
            sql += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            peters.Add("@JimushoID", JimushoID)
            peters.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(sql, peters _
                , DataVersion)
            Else
                Return ExecDelete(con, trans, sql, peters _
                , DataVersion)
            End If

        End Function

        ''' <summary>
        ''' Generates the query from the columns of a new HtsB06x01Data. The keys are added by name
        ''' only, because no values are bound here.
        ''' </summary>
        Public Function SelectSQL() As String Implements Hts.DataAccess2025.IHtsDac.SelectSQL

            Dim builder As New StringBuilder
            Dim parameters As New DacBase.ParameterCollection

            parameters.Add("@JimushoID")
            parameters.Add("@NaibuID")
            builder.Append(GetSelectSQL(New Data2025.HtsB06x01Data, parameters, "M_HtsB06x01"))
            ' Sorting ends at NaibuID, so this clause does not set row order within a pair. The
            ' Replace that follows rewrites every occurrence of the token.
            builder.Append("ORDER BY JimushoID, NaibuID")

            'NENDOテーブルのprefix対応
            builder.Replace("M_HtsB06x01%NENDO%", "M_HtsB06x01x%NENDO%")

            Return builder.ToString

        End Function
    End Class
End Namespace
