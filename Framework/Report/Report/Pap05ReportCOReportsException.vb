Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.Report

    ''' <summary>A failure of the forms engine while a job was edited or written (the screens show its message).</summary>
    <Serializable()>
    Public Class Pap05ReportCOReportsException
        Inherits Pap05Exception

        Public Sub New(ByVal message As String, ByVal innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

End Namespace
