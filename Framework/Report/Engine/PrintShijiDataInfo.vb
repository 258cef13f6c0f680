Namespace Pap05.Framework.Report.Engine

    ''' <summary>The data of one form of a print order: its edit class, the data and the caller's further settings.</summary>
    Public Class PrintShijiData
        Public Property ClassName As String
        Public Property Data As DataSet
        Public Property Customize As Object
    End Class

    ''' <summary>
    ''' A print order's data, per edit class. The print-order screen turns each entry, with the copies
    ''' chosen on its sheet, into entries of an OutputInfoCollection.
    ''' </summary>
    Public Class PrintShijiDataInfo
        Inherits List(Of PrintShijiData)

        Public Overloads Sub Add(ByVal className As String, ByVal data As DataSet, Optional ByVal customize As Object = Nothing)
            Add(New PrintShijiData With {.ClassName = className, .Data = data, .Customize = customize})
        End Sub
    End Class

End Namespace
