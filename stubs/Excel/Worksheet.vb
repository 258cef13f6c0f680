' Stand-in for an Excel worksheet and its ranges (Microsoft.Office.Interop.Excel), over ClosedXML's sheets and ranges.

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>A worksheet of an open workbook.</summary>
    Public Class Worksheet

        Private ReadOnly _workbook As WorkbookFile
        Private ReadOnly _sheet As IXLWorksheet

        Friend Sub New(ByVal workbook As WorkbookFile, ByVal sheet As IXLWorksheet)
            _workbook = workbook
            _sheet = sheet
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _sheet.Name
            End Get
        End Property

        ''' <summary>True unless the sheet is hidden.</summary>
        Public ReadOnly Property Visible As Boolean
            Get
                Return _sheet.Visibility = XLWorksheetVisibility.Visible
            End Get
        End Property

        ''' <summary>The cell at a row and column, both from 1.</summary>
        Public ReadOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As Range
            Get
                Return New Range(_workbook.Application, _sheet.Cell(row, column).AsRange())
            End Get
        End Property

        ''' <summary>A whole row, from 1.</summary>
        Public ReadOnly Property Rows(ByVal row As Integer) As Range
            Get
                Return New Range(_workbook.Application, _sheet.Row(row).AsRange())
            End Get
        End Property

        ''' <summary>The range of an address: cells ("A1:C3") or whole rows ("9:10").</summary>
        Public ReadOnly Property Range(ByVal address As String) As Range
            Get
                Dim rows = address.Split(":"c)
                Dim first, last As Integer
                If rows.Length = 2 AndAlso Integer.TryParse(rows(0), first) AndAlso Integer.TryParse(rows(1), last) Then
                    Return New Range(_workbook.Application, _sheet.Range(first, 1, last, XLHelper.MaxColumnNumber))
                End If
                Return New Range(_workbook.Application, _sheet.Range(address))
            End Get
        End Property

        Public Sub Delete()
            _sheet.Delete()
        End Sub

    End Class

    ''' <summary>A range of cells of a worksheet.</summary>
    Public Class Range

        Private ReadOnly _application As ApplicationClass
        Private ReadOnly _range As IXLRange

        Friend Sub New(ByVal application As ApplicationClass, ByVal range As IXLRange)
            _application = application
            _range = range
        End Sub

        ''' <summary>
        ''' The value of the range's first cell as Excel gives it: Nothing when empty, Double for a number,
        ''' String, Boolean, Date or TimeSpan; an error as its text (#N/A). Setting Nothing empties the cells.
        ''' </summary>
        Public Property Value As Object
            Get
                Dim v = _range.FirstCell().Value
                Select Case v.Type
                    Case XLDataType.Blank : Return Nothing
                    Case XLDataType.Boolean : Return v.GetBoolean()
                    Case XLDataType.Number : Return v.GetNumber()
                    Case XLDataType.Text : Return v.GetText()
                    Case XLDataType.DateTime : Return v.GetDateTime()
                    Case XLDataType.TimeSpan : Return v.GetTimeSpan()
                    Case Else : Return v.ToString()
                End Select
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    _range.Value = Blank.Value
                Else
                    _range.Value = XLCellValue.FromObject(value, Globalization.CultureInfo.InvariantCulture)
                End If
            End Set
        End Property

        ''' <summary>Puts the range on the clipboard for Insert.</summary>
        Public Sub Copy()
            _application.CopiedRange = Me
        End Sub

        ''' <summary>
        ''' Inserts as many rows as the range has above it, shifting the cells below down, and fills them with
        ''' the copied range (values and formats, repeated row by row) when one is on the clipboard.
        ''' </summary>
        Public Sub Insert()
            Dim count = _range.RowCount()
            Dim firstRow = _range.FirstRow().RowNumber()
            Dim sheet = _range.Worksheet
            sheet.Row(firstRow).InsertRowsAbove(count)
            Dim copied = _application.CopiedRange
            If copied Is Nothing Then Return
            Dim height = copied._range.RowCount()
            For offset As Integer = 0 To count - 1 Step height
                copied._range.CopyTo(sheet.Cell(firstRow + offset, copied._range.FirstColumn().ColumnNumber()))
            Next
        End Sub

    End Class

End Namespace
