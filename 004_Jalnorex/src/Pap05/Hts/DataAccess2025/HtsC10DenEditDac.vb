' Runs lookup queries on M_CmmShikuchosonCode and M_CmmTodofukenCode using hand-written SQL. The
' class inherits DacBase but does not implement IHtsDac. Every query uses the connectionless
' ExecSelect with DataVersion 0 and fills an untyped DataSet from GetC10DataSet.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' [HtsC10DenEditDac]DACクラス
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Class HtsC10DenEditDac
        Inherits DacBase

        Public Function SelectTodofukenSeireiInfo(ByVal TodofukenCode As String) As DataSet
            Dim sql As String = _
                "SELECT * FROM " & _
                "(SELECT T1.Todofuken, T1.ShikuchosonName, T1.ShikuchosonCode, " & _
                "COUNT(T2.ShikuchosonName) AS SpecialCount, " & _
                "MAX(T2.ShikuchosonCode) AS MaxCode, " & _
                "MIN(T2.ShikuchosonCode) AS MinCode " & _
                "FROM M_CmmShikuchosonCode AS T1, M_CmmShikuchosonCode AS T2 " & _
                "WHERE SUBSTRING(T1.ShikuchosonCode, 1, 2) = @TodofukenCode AND " & _
                "SUBSTRING(T1.ShikuchosonCode, 3, 1) = @SeireiCode AND " & _
                "T2.ShikuchosonName LIKE T1.ShikuchosonName + '%' " & _
                "GROUP BY T1.Todofuken, T1.ShikuchosonName,T1.ShikuchosonCode) AS T3 " & _
                "WHERE T3.SpecialCount > 1"

            Dim pc As New ParameterCollection
            pc.Add("@TodofukenCode", TodofukenCode)
            pc.Add("@SeireiCode", "1") '政令検索は１に確定
            Return Me.ExecSelect(sql, pc, AddressOf GetC10DataSet, 0)
        End Function

        Public Function GetSameSeireiCount(ByVal ShikuchosonCode As String) As Integer
            Dim sql As String = _
                "SELECT * FROM M_CmmShikuchosonCode " & _
                "WHERE SUBSTRING(ShikuchosonCode, 1, 4) = @SeireiCode"

            Dim pc As New ParameterCollection
            ' Substring(0, 4) in .NET matches SUBSTRING(..., 1, 4) in SQL, so code 123456 is
            ' compared on 1234. A code that is Nothing or shorter than four characters throws
            ' before the query runs.
            pc.Add("@SeireiCode", ShikuchosonCode.Substring(0, 4))
            Dim ds As DataSet = Me.ExecSelect(sql, pc, AddressOf GetC10DataSet, 0)

            ' Returns 0 when ExecSelect returns Nothing. Otherwise the result counts every row
            ' sharing the first four characters, including the given code's own row if it exists.
            If ds Is Nothing Then Return 0

            Return ds.Tables(0).Rows.Count
        End Function

        Public Function GetShikuchosonName(ByVal ShikuchosonCode As String) As DataSet
            Dim sql As String = _
                "SELECT ShikuchosonName FROM M_CmmShikuchosonCode " & _
                "WHERE ShikuchosonCode = @ShikuchosonCode"

            Dim pc As New ParameterCollection
            pc.Add("@ShikuchosonCode", ShikuchosonCode)
            Return Me.ExecSelect(sql, pc, AddressOf GetC10DataSet, 0)
        End Function

        Public Function GetTodofukenName(ByVal TodofukenCode As String) As DataSet
            Dim sql As String = _
                "SELECT TodofukenName FROM M_CmmTodofukenCode " & _
                "WHERE TodofukenCode = @TodofukenCode"

            Dim pc As New ParameterCollection
            pc.Add("@TodofukenCode", TodofukenCode)
            Return Me.ExecSelect(sql, pc, AddressOf GetC10DataSet, 0)
        End Function

        Private Function GetC10DataSet() As DataSet
            Dim ds As New DataSet
            ds.Tables.Add("C10DataSet")
            Return ds
        End Function
    End Class
End Namespace
