Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.Report.Engine

    ''' <summary>One entry of a job: which edit class fills its forms, how many copies, which copy kind, and from what data.</summary>
    Public Class OutputInfoItem
        Public Property UserContext As UserContextData
        ''' <summary>The name of the edit class (a class that inherits EditBase), e.g. "HtsB07x01Edit".</summary>
        Public Property ClassName As String
        ''' <summary>Number of copies; an entry with no copies prints nothing.</summary>
        Public Property Count As Integer
        Public Property ReportSyurui As ReportSyurui
        Public Property Data As DataSet
        ''' <summary>Further settings of the caller for the edit class (e.g. the holder of header data).</summary>
        Public Property Customize As Object
        ''' <summary>The name of the screen that started the job (its print-item settings apply).</summary>
        Public Property FormID As String
    End Class

End Namespace
