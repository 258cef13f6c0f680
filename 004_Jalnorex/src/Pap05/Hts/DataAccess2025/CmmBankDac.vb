' Reads, inserts and deletes rows of the M_CmmBank table through the DacBase execution helpers,
' always working on the whole table. SelectInfo runs the text from SelectSQL and hands ExecSelect
' a builder for a DataSet holding an empty M_CmmBank table. InsertInfo reads its rows back from a
' table of that same name. Every method uses the caller's connection and transaction when a
' connection is passed, and otherwise the helper overload that takes no connection.
Option Explicit On 
Option Strict On

Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports System.Data
Imports System.Data.SqlClient
Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' The table name M_CmmBank is written out in GetCmmBank, InsertInfo, DeleteInfo and SelectSQL,
    ''' so renaming it means changing all four together.
    ''' </summary>
    <ClassVersion("11.3.0")> _
    Public Class CmmBankDac
        Inherits DacBase
        Implements IHtsDac


#Region " プロパティ "

        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "CmmBankData"
            End Get
        End Property

#End Region

#Region " 選択 "

        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal Optional con As SqlConnection = Nothing, ByVal Optional trans As SqlTransaction = Nothing, ByVal Optional DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim sql As String = Me.SelectSQL()
            Dim params As New ParameterCollection
            ' No parameters are added because the query has no WHERE clause, so the result holds
            ' every M_CmmBank row sorted by BankName.
            If con Is Nothing Then
                Return ExecSelect(sql, params, AddressOf Me.GetCmmBank, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, params, AddressOf Me.GetCmmBank, DataVersion)
            End If
        End Function

        Private Function GetCmmBank() As DataSet
            Dim ds As New DataSet
            ds.Tables.Add("M_CmmBank")
            Return ds
        End Function

#End Region

#Region " 挿入 "

        Public Function InsertInfo(ByVal ds As DataSet, ByVal Optional con As SqlConnection = Nothing, ByVal Optional trans As SqlTransaction = Nothing, ByVal Optional DataVersion As Integer = 0, ByVal Optional UserID As String = "") As Integer Implements IHtsDac.InsertInfo
            Dim params As New ParameterCollection
            Dim sql As String = ""
            sql += "INSERT INTO M_CmmBank "
            sql += "   ( BankName, BankKyodoCode, LastUpdateUserID, LastUpdateTime) "
            sql += "VALUES    ( @BankName, @BankKyodoCode, @LastUpdateUserID, @LastUpdateTime) "
            params.Add("@BankName")
            params.Add("@BankKyodoCode")
            params.Add("@LastUpdateUserID")
            params.Add("@LastUpdateTime")
            Dim count As Integer = 0
            ' Parameters are created once above, and only their values change for each row. Each
            ' row's ExecInsert result is added to count: three rows that each report 1 return 3,
            ' and an empty table returns 0 without any insert. A DataSet without an M_CmmBank
            ' table gives Nothing here and the loop throws.
            For Each dr As DataRow In ds.Tables("M_CmmBank").Rows
                params("@BankName").Value = dr("BankName")
                params("@BankKyodoCode").Value = dr("BankKyodoCode")
                params("@LastUpdateUserID").Value = UserID
                ' Now is read again for each row, so rows from one call can carry different
                ' LastUpdateTime values; LastUpdateUserID comes from the UserID argument, not from
                ' the row.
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
            ' With no WHERE clause, this removes every M_CmmBank row.
            sql += "DELETE FROM M_CmmBank "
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
            sql += "SELECT BankName, BankKyodoCode, "
            ' RowVersion is read here but not written by InsertInfo.
            sql += "RowVersion, LastUpdateUserID, LastUpdateTime "
            sql += "FROM  M_CmmBank "
            sql += "ORDER BY BankName "
            Return sql
        End Function

#End Region

    End Class
End Namespace
