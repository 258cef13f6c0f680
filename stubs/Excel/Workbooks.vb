' Stand-in for Excel's Workbooks collection (Microsoft.Office.Interop.Excel): opens .xlsx files with ClosedXML.

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>The workbooks open in the application.</summary>
    Public Interface Workbooks

        ''' <summary>Opens the workbook of a file; one opened read-only can't be saved to it.</summary>
        Function Open(ByVal Filename As String, Optional ByVal UpdateLinks As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing,
                      Optional ByVal Format As Object = Nothing) As Workbook

        ''' <summary>Closes every open workbook without saving.</summary>
        Sub Close()

    End Interface

    Friend Class WorkbookList
        Implements Workbooks

        Private ReadOnly _application As ApplicationClass
        Private ReadOnly _open As New List(Of WorkbookFile)

        Friend Sub New(ByVal application As ApplicationClass)
            _application = application
        End Sub

        Public Function Open(ByVal Filename As String, Optional ByVal UpdateLinks As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing,
                             Optional ByVal Format As Object = Nothing) As Workbook Implements Workbooks.Open
            Dim book As New WorkbookFile(_application, Filename, TypeOf [ReadOnly] Is Boolean AndAlso CBool([ReadOnly]))
            _open.Add(book)
            Return book
        End Function

        Public Sub Close() Implements Workbooks.Close
            For Each book In _open.ToArray()
                book.Close(False)
            Next
        End Sub

        Friend Sub Remove(ByVal book As WorkbookFile)
            _open.Remove(book)
        End Sub

    End Class

End Namespace
