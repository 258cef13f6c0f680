' Reads, inserts and deletes rows for one JimushoID and NaibuID pair, where the in-memory table is
' named M_HtsB05x02 but the database table is M_HtsB05x02x%NENDO%. SelectSQL and InsertInfo both
' take SQL that DacBase generates from the in-memory name, then rewrite the table token.
' DeleteInfo writes the x-suffixed name directly. InsertInfo binds one parameter set per column,
' runs one insert per row reusing that set, and sums the results. Each public method runs on its
' own connection when con is Nothing, and on the caller's connection and transaction otherwise.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    <ClassVersion("11.3.0")>
    Public Class HtsB05x02Dac

        Inherits DacBase
        Implements IHtsDac
        ''' <summary>
        ''' A constant identifier exposed through IHtsDac for the data set this class serves.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements Hts.DataAccess2025.IHtsDac.TypeDataSetId
            Get
                Return "HtsB05x02Data"
            End Get
        End Property

        ''' <summary>
        ''' Fetches the pair's rows using the rewritten text from SelectSQL. GetHtsB05x02x supplies
        ''' a DataSet whose table keeps the in-memory name M_HtsB05x02.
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
                Return ExecSelect(sql, parameters, AddressOf GetHtsB05x02x _
                    , DataVersion)
            Else
                Return ExecSelect(con, trans, sql, parameters, AddressOf GetHtsB05x02x _
                    , DataVersion)
            End If

        End Function

        ''' <summary>
        ''' Handed to ExecSelect by delegate. It names the table without the x suffix and defines no
        ''' columns.
        ''' </summary>
        Private Function GetHtsB05x02x() As DataSet

            Dim ds As New DataSet

            ds.Tables.Add("M_HtsB05x02")

            Return ds

        End Function

        ''' <summary>
        ''' Unlike the detail classes, this inserts row by row, and it never stamps or modifies the
        ''' caller's rows.
        ''' </summary>
        Public Function InsertInfo(ByVal ds As DataSet _
                , Optional ByVal con As SqlConnection = Nothing _
                , Optional ByVal trans As SqlTransaction = Nothing _
                , Optional ByVal DataVersion As Integer = 0 _
                , Optional ByVal UserID As String = "" _
                ) As Integer Implements Hts.DataAccess2025.IHtsDac.InsertInfo

            Dim params As New DacBase.ParameterCollection
            ' The text is generated from the in-memory name, so it reads M_HtsB05x02%NENDO% until
            ' the next step rewrites it to M_HtsB05x02x%NENDO%.
            Dim sql As String = GetInsertSQL(ds, "M_HtsB05x02")
            Dim colums As ArrayList

            'NENDOテーブルのprefix対応
            sql = sql.Replace("M_HtsB05x02%NENDO%", "M_HtsB05x02x%NENDO%")

            ' The names come back with an @ prefix, which is why the checks below compare against
            ' @LASTUPDATETIME and @LASTUPDATEUSERID.
            colums = GetColumnInfos(ds, False, "M_HtsB05x02")

            'Parameterの生成
            For Each column As String In colums
                ' No parameter is created for LastUpdateTime. ToUpper makes the match ignore case.
                If column.ToUpper <> "@LASTUPDATETIME" Then
                    params.Add(column)
                End If
            Next

            ' A running total of ExecInsert results. An empty table runs no insert and returns 0.
            Dim Res As Integer = 0

            '各行検索追加処理
            For Each dr As DataRow In ds.Tables("M_HtsB05x02").Rows

                ' The same parameter objects are overwritten for each row. LastUpdateUserID takes
                ' UserID instead of the row's value. The empty LastUpdateTime branch keeps that
                ' name out of the Else, where params.Items holds no entry for it.
                For Each column As String In colums
                    If column.ToUpper = "@LASTUPDATEUSERID" Then
                        params.Items(column).Value = UserID
                    ElseIf column.ToUpper = "@LASTUPDATETIME" Then
                    Else
                        ' Removing the @ gives the DataRow column name; for example, @NaibuID
                        ' reads dr("NaibuID").
                        params.Items(column).Value = dr(column.Replace("@", ""))
                    End If
                Next

                If con Is Nothing Then
                    Res += ExecInsert(sql, params, DataVersion)
                Else
                    ' For example, three rows each reported as 1 give a Res of 3.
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

            ' This writes the x-suffixed name directly, matching the rewrite done in SelectSQL and
            ' InsertInfo.
            sql += "DELETE FROM M_HtsB05x02x%NENDO% "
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
        ''' The key parameters are added by name only, because only the query text is built here.
        ''' </summary>
        Public Function SelectSQL() As String Implements Hts.DataAccess2025.IHtsDac.SelectSQL

            Dim builder As New StringBuilder
            Dim parameters As New DacBase.ParameterCollection

            parameters.Add("@JimushoID")
            parameters.Add("@NaibuID")
            builder.Append(GetSelectSQL(New Data2025.HtsB05x02Data, parameters, "M_HtsB05x02"))
            ' Ordering stops at NaibuID, so this clause leaves row order within a pair unset. The
            ' following Replace rewrites every occurrence of the in-memory token in the built
            ' text.
            builder.Append("ORDER BY JimushoID, NaibuID")

            'NENDOテーブルのprefix対応
            builder.Replace("M_HtsB05x02%NENDO%", "M_HtsB05x02x%NENDO%")

            Return builder.ToString

        End Function
    End Class
End Namespace
