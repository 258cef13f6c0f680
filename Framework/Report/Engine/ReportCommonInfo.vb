Namespace Pap05.Framework.Report.Engine

    ''' <summary>What the running job prints: set by ReportController when a job starts, read by the edit classes.</summary>
    Public NotInheritable Class ReportCommonInfo

        Public Shared ReadOnly Property Instance As New ReportCommonInfo()

        Private Sub New()
        End Sub

        Public Property OutputSyurui As OutputSyurui
        Public Property PrintSyurui As PrintSyurui
        ''' <summary>The job edits the data of the e-filing program (the DEN- objects) rather than paper forms.</summary>
        Public Property Etax As Boolean
        ''' <summary>The job prints in colour.</summary>
        Public Property Color As Boolean
    End Class

End Namespace
