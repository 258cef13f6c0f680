Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report.Engine

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>
    ''' The print-order master (M_FwkPrintShijiManualSetting: GroupCode, SortOrder, FormName, ClassNameOmote,
    ''' ClassNameUra, the six copy-kind flags, IsActiveReports): the forms each print-order group lists.
    ''' </summary>
    Public Class FwkPrintShijiLogic
        Inherits BusinessLogicBase

        ''' <summary>The forms of the groups groupCodes in SortOrder; an unknown or empty code lists nothing.</summary>
        Public Function GetPrintShijiManualSettingInfo(ByVal userContext As UserContextData, ByVal groupCodes As String()) As PrintShijiManualSettingInfo()
            Dim infos As New List(Of PrintShijiManualSettingInfo)
            ' Rows arrive in SortOrder and are added in that order, so the array keeps the
            ' master's sequence even though SortOrder itself is not copied; a group with several
            ' rows gives one info per row.
            For Each row As DataRow In New PrintShijiManualSettingDac().SelectByGroupCodes(groupCodes).Tables(0).Rows
                ' Each of the seven flag columns goes through CBool, so it must hold a value
                ' convertible to Boolean; the four text columns go through NullReplace.NStr.
                infos.Add(New PrintShijiManualSettingInfo With {
                    .GroupCode = NullReplace.NStr(row("GroupCode")),
                    .FormName = NullReplace.NStr(row("FormName")),
                    .ClassNameOmote = NullReplace.NStr(row("ClassNameOmote")),
                    .ClassNameUra = NullReplace.NStr(row("ClassNameUra")),
                    .TeishutsuUse = CBool(row("TeishutsuUse")),
                    .JumenUse = CBool(row("JumenUse")),
                    .Etc1Use = CBool(row("Etc1Use")),
                    .Etc2Use = CBool(row("Etc2Use")),
                    .HikaeUse = CBool(row("HikaeUse")),
                    .JimushoHikaeUse = CBool(row("JimushoHikaeUse")),
                    .IsActiveReports = CBool(row("IsActiveReports"))})
            Next
            ' When no row matches, the result is an empty array rather than Nothing.
            Return infos.ToArray()
        End Function

        Private Class PrintShijiManualSettingDac
            Inherits DacBase

            ''' <summary>
            ''' A code listed twice still returns each of its rows once, because IN matches a row at
            ''' most once.
            ''' </summary>
            Public Function SelectByGroupCodes(ByVal groupCodes As String()) As DataSet
                Dim params As New ParameterCollection()
                Dim names As New List(Of String)
                ' Each code becomes its own numbered parameter rather than text in the SQL: codes
                ' {"A","B"} give @GroupCode0 = "A", @GroupCode1 = "B" and the condition IN
                ' (@GroupCode0, @GroupCode1). groupCodes must not be Nothing, since its Length is
                ' read.
                For i As Integer = 0 To groupCodes.Length - 1
                    names.Add("@GroupCode" & i)
                    params.Add("@GroupCode" & i, groupCodes(i))
                Next
                ' An empty list asks for no group: the condition stays false.
                Dim sql As String = "SELECT GroupCode, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports " & _
                                    "FROM M_FwkPrintShijiManualSetting WHERE GroupCode IN (" & If(names.Count = 0, "NULL", String.Join(", ", names)) & ") ORDER BY SortOrder"
                Return ExecSelect(sql, params, Function() New DataSet())
            End Function
        End Class

    End Class

End Namespace
