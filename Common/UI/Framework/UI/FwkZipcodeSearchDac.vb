Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Framework.UI

    ''' <summary>The prefectures (M_CmmTodofukenCode) and postal codes (M_CmmZipCode) frmFwkZipcodeSearch searches.</summary>
    Friend Class FwkZipcodeSearchDac
        Inherits DacBase

        Public Function SelectTodofuken() As DataTable
            Return ExecSelect("SELECT TodofukenCode, TodofukenName FROM M_CmmTodofukenCode ORDER BY TodofukenCode",
                              New ParameterCollection(), Function() NewResult("M_CmmTodofukenCode")).Tables(0)
        End Function

        ''' <summary>
        ''' The postal codes of the prefecture (all when todofuken is empty) whose code begins with
        ''' zipDigits (digits only) and whose address contains address or begins the address given.
        ''' An empty key does not narrow.
        ''' </summary>
        Public Function SelectZipcode(ByVal todofuken As String, ByVal zipDigits As String, ByVal address As String) As DataTable
            Dim sql As String = "SELECT ZipCode, Todofuken, Address FROM M_CmmZipCode WHERE (1 = 1)"
            Dim params As New ParameterCollection()
            If todofuken <> "" Then
                sql &= " AND (Todofuken = @Todofuken)"
                params.Add("@Todofuken", todofuken)
            End If
            If zipDigits <> "" Then
                sql &= " AND (REPLACE(ZipCode, '-', '') LIKE @ZipCode)"
                params.Add("@ZipCode", zipDigits & "%")
            End If
            If address <> "" Then
                ' A full address (street and number) finds the town it begins with.
                sql &= " AND ((Address LIKE @AddressPart) OR (Address <> '' AND @Address LIKE Address + '%'))"
                params.Add("@AddressPart", "%" & address & "%")
                params.Add("@Address", address)
            End If
            sql &= " ORDER BY ZipCode, Renban"
            Return ExecSelect(sql, params, Function() NewResult("M_CmmZipCode")).Tables(0)
        End Function

        Private Shared Function NewResult(ByVal tableName As String) As DataSet
            Dim ds As New DataSet()
            ds.Tables.Add(tableName)
            Return ds
        End Function

    End Class

End Namespace
