Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.Report.Engine

    ''' <summary>The entries of a job, printed in the order they were added.</summary>
    Public Class OutputInfoCollection

        ''' <summary>
        ''' Entries stay in the order added; ReportController prints them in that order and names
        ''' the file after the first one's class.
        ''' </summary>
        Private ReadOnly _items As New List(Of OutputInfoItem)

        Public Sub Add(ByVal userContext As UserContextData, ByVal className As String, ByVal count As Integer, ByVal reportSyurui As ReportSyurui, ByVal data As DataSet, Optional ByVal customize As Object = Nothing)
            ' Nothing is checked here: an entry with Count 0 is stored but prints no copy, and
            ' FormID stays unset until ReportController fills it.
            _items.Add(New OutputInfoItem With {.UserContext = userContext, .ClassName = className, .Count = count, .ReportSyurui = reportSyurui, .Data = data, .Customize = customize})
        End Sub

        Public ReadOnly Property OutputInfos As OutputInfoItem()
            Get
                ' Each read makes a new array, but its entries are the same objects, so changes to
                ' an entry show here too.
                Return _items.ToArray()
            End Get
        End Property
    End Class

End Namespace
