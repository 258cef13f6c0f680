' Stand-in for an Excel workbook (Microsoft.Office.Interop.Excel): a ClosedXML workbook of one file.

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>An open workbook file.</summary>
    Public Interface Workbook

        ''' <summary>The worksheets in their order in the workbook.</summary>
        ReadOnly Property Sheets As Sheets

        ''' <summary>Writes the workbook back to its file; a workbook opened read-only can't be.</summary>
        Sub Save()

        ''' <summary>Closes the workbook, saving it first when saveChanges is True.</summary>
        Sub Close(Optional ByVal SaveChanges As Object = Nothing)

    End Interface

    Friend Class WorkbookFile
        Implements Workbook

        Private ReadOnly _application As ApplicationClass
        Private ReadOnly _readOnly As Boolean
        Friend ReadOnly Book As XLWorkbook

        Friend Sub New(ByVal application As ApplicationClass, ByVal fileName As String, ByVal isReadOnly As Boolean)
            _application = application
            _readOnly = isReadOnly
            Book = New XLWorkbook(fileName)
        End Sub

        Friend ReadOnly Property Application As ApplicationClass
            Get
                Return _application
            End Get
        End Property

        Public ReadOnly Property Sheets As Sheets Implements Workbook.Sheets
            Get
                Return New Sheets(Me)
            End Get
        End Property

        Public Sub Save() Implements Workbook.Save
            If _readOnly Then Throw New InvalidOperationException("The workbook was opened read-only.")
            Book.Save()
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing) Implements Workbook.Close
            If TypeOf SaveChanges Is Boolean AndAlso CBool(SaveChanges) Then Save()
            DirectCast(_application.Workbooks, WorkbookList).Remove(Me)
            Book.Dispose()
        End Sub

    End Class

    ''' <summary>The worksheets of a workbook, numbered from 1.</summary>
    Public Class Sheets
        Implements IEnumerable

        Private ReadOnly _workbook As WorkbookFile

        Friend Sub New(ByVal workbook As WorkbookFile)
            _workbook = workbook
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _workbook.Book.Worksheets.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Worksheet
            Get
                Return New Worksheet(_workbook, _workbook.Book.Worksheet(index))
            End Get
        End Property

        ''' <summary>The worksheet of the given name.</summary>
        Default Public ReadOnly Property Item(ByVal name As String) As Worksheet
            Get
                Return New Worksheet(_workbook, _workbook.Book.Worksheet(name))
            End Get
        End Property

        ''' <summary>The worksheets as they were when the loop began, so a loop may delete them.</summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _workbook.Book.Worksheets.Select(Function(sheet) New Worksheet(_workbook, sheet)).ToList().GetEnumerator()
        End Function

    End Class

End Namespace
