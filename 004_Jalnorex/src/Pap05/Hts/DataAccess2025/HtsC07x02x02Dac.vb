' Reads, inserts and deletes the rows of one DataSet table, keyed by JimushoID and NaibuID, for
' the IHtsDac interface. Each SQL statement is built by the DacBase builders. It is then rewritten
' so that the database table becomes M_HtsC07x02x02x%NENDO%, while TableName still names the
' DataSet table. Each public method runs on its own when con is Nothing, and on the caller's con
' and trans otherwise.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' [HtsC07x02x02Dac]DACクラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    <ClassVersion("11.4.0")> _
        Public Class HtsC07x02x02Dac
        Inherits DacBase
        Implements IHtsDac

        '---------------------------------------------------------------------------------
        '   定数宣言
        '---------------------------------------------------------------------------------
#Region "定数宣言"
        ''' <summary>
        ''' Names the table inside the DataSet and is passed to the SQL builders. The database name
        ''' is derived from it by the Replace calls below, so the two must stay in step.
        ''' </summary>
        Private Const TableName As String = "M_HtsC07x02x02"
#End Region

        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsC07x02x02Data"
            End Get
        End Property

        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim p As New ParameterCollection

            p.Add("@JimushoID", JimushoID)
            p.Add("@NaibuID", NaibuID)

            Dim strSql = SelectSQL()

            If con Is Nothing Then
                Return ExecSelect(strSql, p, AddressOf GetHtsC07x02x02xSet, DataVersion)
            Else
                Return ExecSelect(con, trans, strSql, p, AddressOf GetHtsC07x02x02xSet, DataVersion)
            End If
        End Function

        Private Function GetHtsC07x02x02xSet() As DataSet
            Dim ds As New HtsC07x02x02Data
            ' Makes string comparisons in this DataTable case-sensitive, so values that differ
            ' only in case are treated as different.
            ds.M_HtsC07x02x02.CaseSensitive = True
            Return ds
        End Function

        Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim p As New ParameterCollection
            Dim sbInsertSql As String

            sbInsertSql = GetInsertSQL(ds, TableName)
            ' If the built text does not contain exactly M_HtsC07x02x02%NENDO%, Replace changes
            ' nothing.
            sbInsertSql = sbInsertSql.Replace("M_HtsC07x02x02%NENDO%", "M_HtsC07x02x02x%NENDO%")
            ' Entries are parameter names with an @ prefix, and removing the @ gives the DataSet
            ' column. For example, column LastUpdateUserID appears as @LastUpdateUserID.
            Dim ColumnInfos As ArrayList = GetColumnInfos(ds, False, TableName)

            For Each strColumnInfo As String In ColumnInfos
                ' The comparison is done in upper case, so @LastUpdateTime is left out of p in any
                ' casing.
                If strColumnInfo.ToUpper <> "@LASTUPDATETIME" Then
                    p.Add(strColumnInfo)
                End If
            Next

            Dim intResult As Integer = 0
            Dim dr As DataRow
            ' One ExecInsert runs per row, and every row reuses the same parameter objects. Every
            ' bound value is overwritten before each call, so nothing carries over from the
            ' previous row. An empty table returns 0.
            For Each dr In ds.Tables(TableName).Rows
                Dim strColumnInfo As String
                ' The empty @LastUpdateTime branch below matters because that name was never added
                ' to p, so it must not be assigned there.
                For Each strColumnInfo In ColumnInfos
                    If strColumnInfo.ToUpper = "@LASTUPDATEUSERID" Then
                        p(strColumnInfo).Value = UserId
                    ElseIf strColumnInfo.ToUpper = "@LASTUPDATETIME" Then

                    Else
                        ' Replace strips every @ in the name, not only the leading one. The row
                        ' must have a column with the resulting name.
                        p(strColumnInfo).Value = dr(strColumnInfo.Replace("@", ""))
                    End If
                Next
                If con Is Nothing Then
                    intResult += ExecInsert(sbInsertSql, p, DataVersion)
                Else
                    intResult += ExecInsert(con, trans, sbInsertSql, p, DataVersion)
                End If
            Next

            Return intResult
        End Function

        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim p As New ParameterCollection
            p.Add("@JimushoID", JimushoID)
            p.Add("@NaibuID", NaibuID)

            Dim strSql = GetDeleteSQL(TableName, p)
            ' This is the same renaming as in InsertInfo, applied after GetDeleteSQL has used both
            ' parameters to form the statement.
            strSql = strSql.Replace("M_HtsC07x02x02%NENDO%", "M_HtsC07x02x02x%NENDO%")
            If con Is Nothing Then
                Return ExecDelete(strSql, p, DataVersion)
            Else
                Return ExecDelete(con, trans, strSql, p, DataVersion)
            End If
        End Function

        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim p As New ParameterCollection
            ' Names only, with no values, for GetSelectSQL to filter on. SelectInfo binds values
            ' under these same names.
            p.Add("@JimushoID")
            p.Add("@NaibuID")

            Dim strSql As String = GetSelectSQL(New HtsC07x02x02Data, p, TableName)
            strSql = strSql.Replace("M_HtsC07x02x02%NENDO%", "M_HtsC07x02x02x%NENDO%")
            Return strSql
        End Function
    End Class
End Namespace
