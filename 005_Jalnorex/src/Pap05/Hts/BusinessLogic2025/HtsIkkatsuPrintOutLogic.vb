' Batch-print lookups in which each method creates a fresh HtsIkkatsuPrintOutDac and returns its
' result unchanged. The methods share no state and can be called in either order.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersionAttribute("1.1.1")> _
    Public Class HtsIkkatsuPrintOutLogic
        Inherits BusinessLogicBase

        Public Function GetGroupData(ByVal userContext As UserContextData) As HtsIkkatsuPrintOutData

            Dim GetDac As New HtsIkkatsuPrintOutDac
            Return GetDac.SelectGroupData(userContext)

        End Function

        ''' <summary>
        ''' Returns HtsReportResultData rather than HtsIkkatsuPrintOutData, taken from the DAC's
        ''' SelectData instead of SelectGroupData.
        ''' </summary>
        Public Function GetData(ByVal userContext As UserContextData) As HtsReportResultData

            Dim GetDac As New HtsIkkatsuPrintOutDac
            Return GetDac.SelectData(userContext)

        End Function


    End Class
End Namespace
