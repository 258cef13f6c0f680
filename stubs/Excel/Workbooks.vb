' Stand-in for Excel's Workbooks collection (Microsoft.Office.Interop.Excel): opens .xlsx files with ClosedXML.

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>The workbooks open in the application.</summary>
    Public Class Workbooks

        Private ReadOnly _application As Application
        Private ReadOnly _open As New List(Of Workbook)

        Friend Sub New(ByVal application As Application)
            _application = application
        End Sub

        ''' <summary>Opens the workbook of a file; one opened read-only can't be saved to it.</summary>
        Public Function Open(ByVal Filename As String, Optional ByVal UpdateLinks As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing,
                             Optional ByVal Format As Object = Nothing) As Workbook
            Dim book As New Workbook(_application, Filename, TypeOf [ReadOnly] Is Boolean AndAlso CBool([ReadOnly]))
            _open.Add(book)
            Return book
        End Function

        ''' <summary>Closes every open workbook without saving.</summary>
        Public Sub Close()
            For Each book In _open.ToArray()
                book.Close(False)
            Next
        End Sub

        Friend Sub Remove(ByVal book As Workbook)
            _open.Remove(book)
        End Sub

    End Class

End Namespace
