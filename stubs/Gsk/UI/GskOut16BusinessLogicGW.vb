' Stand-in for the depreciation program's gateways to its schedule 16 forms (Jalnorex.Pap05.Gsk.UI.ServiceGateway GskOut16x*BusinessLogicGW), as other programs cite them.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Gsk.Data

Namespace UI.ServiceGateway

    ' Each gateway gives one form for the client of userContext and the period of holder (see GskSchedules),
    ' and tells holder the client's fiscal year in the depreciation program. isInyo is True when another program
    ' cites the form; the figures are the same either way. inyoStyleKbn: "0" a row per asset, "1"/"4" per
    ' kind, "3" per kind and year of acquisition.

    ''' <summary>Schedule 16(1) in its form before 2019, a row per asset.</summary>
    Public Class GskOut16x1BusinessLogicGW
        Public Function GetData(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal isInyo As Boolean) As GskReportResultData
            Return New GskReportResultData(Teigaku(New C_Gsk16x1Data(), userContext, holder, "0"))
        End Function
    End Class

    ''' <summary>Schedule 16(2) in its form before 2019, a row per asset.</summary>
    Public Class GskOut16x2BusinessLogicGW
        Public Function GetData(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal isInyo As Boolean) As GskReportResultData
            Return New GskReportResultData(Teiritsu(New C_Gsk16x2Data(), userContext, holder, "0"))
        End Function
    End Class

    Public Class GskOut16x1x19BusinessLogicGW
        Public Function GetDataStyleSelect(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal isInyo As Boolean, ByVal inyoStyleKbn As String) As GskReportResultData
            Return New GskReportResultData(Teigaku(New C_Gsk16x1x19Data(), userContext, holder, inyoStyleKbn))
        End Function
    End Class

    Public Class GskOut16x2x19BusinessLogicGW
        Public Function GetDataStyleSelect(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal isInyo As Boolean, ByVal inyoStyleKbn As String) As GskReportResultData
            Return New GskReportResultData(Teiritsu(New C_Gsk16x2x19Data(), userContext, holder, inyoStyleKbn))
        End Function
    End Class

    Public Class GskOut16x4x20BusinessLogicGW
        Public Function GetDataStyleSelect(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal isInyo As Boolean, ByVal inyoStyleKbn As String) As GskReportResultData
            Return New GskReportResultData(Lease(userContext, holder, inyoStyleKbn))
        End Function
    End Class

    Public Class GskOut16x6x19BusinessLogicGW
        Public Function GetDataStyleSelect(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal isInyo As Boolean, ByVal inyoStyleKbn As String) As GskReportResultData
            Return New GskReportResultData(Kurinobe(New C_Gsk16x6x19Data(), userContext, holder, inyoStyleKbn))
        End Function
    End Class

    Public Class GskOut16x6x2021BusinessLogicGW
        Public Function GetDataStyleSelect(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal isInyo As Boolean, ByVal inyoStyleKbn As String) As GskReportResultData
            Return New GskReportResultData(Kurinobe(New C_Gsk16x6x2021Data(), userContext, holder, inyoStyleKbn))
        End Function
    End Class

    Public Class GskOut16x7x19BusinessLogicGW
        Public Function GetData(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal isInyo As Boolean) As GskReportResultData
            Return New GskReportResultData(Shogaku(userContext, holder))
        End Function
    End Class

    Public Class GskOut16x8x19BusinessLogicGW
        Public Function GetData(ByVal userContext As UserContextData, ByVal holder As GskReportDataHolderData, ByVal isInyo As Boolean) As GskReportResultData
            Return New GskReportResultData(Ikkatsu(userContext, holder))
        End Function
    End Class

End Namespace
