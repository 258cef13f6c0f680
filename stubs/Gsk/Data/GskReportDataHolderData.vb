' Stand-in for the depreciation program's report request and result (Jalnorex.Pap05.Gsk.Data): the period a schedule is asked for, and the schedule's data.
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Data

    ''' <summary>What a schedule is asked for, and what the depreciation program tells back about the client.</summary>
    Public Class GskReportDataHolderData

        ''' <summary>The start of the fiscal year whose schedules are asked for.</summary>
        Public Property kikanFrom As Date

        ''' <summary>The end of the range whose months count: the fiscal year's end or a month within it.</summary>
        Public Property kikanTo As Date

        ''' <summary>The client's fiscal year in the depreciation program, filled by the gateways.</summary>
        Public Property CmmKomonsakiShoriKbnData As New CmmKomonsakiShoriKbnData

    End Class

    ''' <summary>A schedule as a gateway gives it.</summary>
    Public Class GskReportResultData

        Private ReadOnly _data As DataSet

        Friend Sub New(ByVal data As DataSet)
            _data = data
        End Sub

        Public Function ReportData() As DataSet
            Return _data
        End Function

    End Class

End Namespace
