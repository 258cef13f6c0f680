' Reads, inserts and deletes rows of the M_CmmHomukyoku table as one whole list; no statement
' filters by office. SelectInfo runs SelectSQL's unfiltered query and gives ExecSelect a builder
' for a DataSet holding an empty M_CmmHomukyoku table, the table InsertInfo later reads its rows
' from. Each method uses the caller's connection and transaction when a connection is given, and
' otherwise the overload that takes no connection.
Option Explicit On 
Option Strict On

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports System.Data
Imports System.Data.SqlClient
Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' M_CmmHomukyoku is named in GetCmmHomukyoku, InsertInfo, DeleteInfo and SelectSQL, and the
    ''' name must stay the same in all four for inserted data and selected data to meet.
    ''' </summary>
    <ClassVersion("11.3.0")> _
    Public Class CmmHomukyokuDac
        Inherits DacBase
        Implements IHtsDac


#Region " プロパティ "

        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "CmmHomukyokuData"
            End Get
        End Property

#End Region

#Region " 選択 "

        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Optional con As SqlConnection = Nothing, ByVal Optional trans As SqlTransaction = Nothing, ByVal Optional DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim sql As String = Me.SelectSQL()
            Dim params As New ParameterCollection
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf Me.GetCmmHomukyoku, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, params, AddressOf Me.GetCmmHomukyoku, DataVersion)
            End If
        End Function

        Private Function GetCmmHomukyoku() As DataSet
            Dim ds As New DataSet
            ds.Tables.Add("M_CmmHomukyoku")
            Return ds
        End Function

#End Region

#Region " 挿入 "

        Public Function InsertInfo(ByVal ds As DataSet, ByVal Optional con As SqlConnection = Nothing, ByVal Optional trans As SqlTransaction = Nothing, ByVal Optional DataVersion As Integer = 0, ByVal Optional UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim params As New ParameterCollection
            Dim sql As String = ""
            sql += "INSERT INTO M_CmmHomukyoku "
            sql += "   ( Todofuken, HomukyokuName, "
            sql += "HomukyokuCode, ZipCode, Address, Tel, LastUpdateUserID, LastUpdateTime) "
            sql += "VALUES    ( @Todofuken, @HomukyokuName, "
            sql += "@HomukyokuCode, @ZipCode, @Address, @Tel, @LastUpdateUserID, @LastUpdateTime) "
            ' The six data parameters take their values from same-named columns of each DataRow.
            ' The two audit parameters are filled from the UserID argument and from Now instead.
            params.Add("@Todofuken")
            params.Add("@HomukyokuName")
            params.Add("@HomukyokuCode")
            params.Add("@ZipCode")
            params.Add("@Address")
            params.Add("@Tel")
            params.Add("@LastUpdateUserID")
            params.Add("@LastUpdateTime")
            Dim count As Integer = 0
            ' Values are overwritten on the shared parameter set for each row, and the ExecInsert
            ' results are summed: four rows each reporting 1 return 4, and an empty table returns
            ' 0. Every row needs all six source columns, or the column lookup throws.
            For Each dr As DataRow In ds.Tables("M_CmmHomukyoku").Rows
                params("@Todofuken").Value = dr("Todofuken")
                params("@HomukyokuName").Value = dr("HomukyokuName")
                params("@HomukyokuCode").Value = dr("HomukyokuCode")
                params("@ZipCode").Value = dr("ZipCode")
                params("@Address").Value = dr("Address")
                params("@Tel").Value = dr("Tel")
                params("@LastUpdateUserID").Value = UserID
                params("@LastUpdateTime").Value = Now
                If con Is Nothing Then
                    count += ExecInsert(sql, params, DataVersion)
                Else
                    count += ExecInsert(con, trans, sql, params, DataVersion)
                End If
            Next
            Return count
        End Function

#End Region

#Region " 削除 "

        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Optional con As SqlConnection = Nothing, ByVal Optional trans As SqlTransaction = Nothing, ByVal Optional DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim params As New ParameterCollection
            Dim sql As String = ""
            ' Without a WHERE clause, this clears the entire M_CmmHomukyoku table.
            sql += "DELETE FROM M_CmmHomukyoku "
            If con Is Nothing Then
                Return ExecDelete(sql, params, DataVersion)
            Else
                Return ExecDelete(con, trans, sql, params, DataVersion)
            End If
        End Function

#End Region

#Region " SQL "

        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim sql As String = ""
            sql += "SELECT Todofuken, HomukyokuName, "
            ' RowVersion is selected for reading only; InsertInfo does not write it.
            sql += "HomukyokuCode, ZipCode, Address, Tel, RowVersion, LastUpdateUserID, LastUpdateTime "
            sql += "FROM  M_CmmHomukyoku "
            sql += "ORDER BY Todofuken, HomukyokuName "
            Return sql
        End Function

#End Region

    End Class
End Namespace
