Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>
    ''' Which items of its forms an office prints (M_FwkPrintItemSetting: JimushoID, ClassName, ItemName,
    ''' TeishutsuPrintUmu, HikaePrintUmu).
    ''' </summary>
    Public Class FwkPrintItemSettingLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Hands back the query's first table as it stands: one row per stored item of each listed
        ''' class, for the context's office only.
        ''' </summary>
        Public Function GetPrintItemSetting(ByVal userContext As UserContextData, ByVal classNames As ArrayList) As PrintItemSettingResultData
            Return New PrintItemSettingResultData() With {.PrintItemSetting = New PrintItemSettingDac().SelectByClassNames(userContext.JimushoID, classNames).Tables(0)}
        End Function

        Private Class PrintItemSettingDac
            Inherits DacBase

            Public Function SelectByClassNames(ByVal jimushoID As String, ByVal classNames As ArrayList) As DataSet
                Dim params As New ParameterCollection()
                params.Add("@JimushoID", jimushoID)
                Dim names As New List(Of String)
                ' Each class name gets its own numbered parameter, so {"A", "B"} gives ClassName
                ' IN (@ClassName0, @ClassName1) with the names bound as values, not spliced into
                ' the SQL.
                For i As Integer = 0 To classNames.Count - 1
                    names.Add("@ClassName" & i)
                    params.Add("@ClassName" & i, classNames(i))
                Next
                ' An empty list asks for no class: the condition stays false.
                Dim sql As String = "SELECT ClassName, ItemName, TeishutsuPrintUmu, HikaePrintUmu FROM M_FwkPrintItemSetting " & _
                                    "WHERE JimushoID = @JimushoID AND ClassName IN (" & If(names.Count = 0, "NULL", String.Join(", ", names)) & ")"
                ' A name listed twice only adds a redundant parameter, since IN still matches each
                ' row once.
                Return ExecSelect(sql, params, Function() New DataSet())
            End Function
        End Class

    End Class

End Namespace
