' Stand-in for Microsoft Excel's Application object (Microsoft.Office.Interop.Excel): no Excel process, the workbooks are files read and written by ClosedXML.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>The program's Excel: its open workbooks (an interface, as in Excel's interop, made by ApplicationClass).</summary>
    Public Interface Application

        ReadOnly Property Workbooks As Workbooks

        ''' <summary>Whether Excel would ask before closing or deleting; nothing is ever asked here.</summary>
        Property DisplayAlerts As Boolean

        ''' <summary>Whether Excel's window shows; there is no window here.</summary>
        Property Visible As Boolean

        ''' <summary>Closes every workbook without saving.</summary>
        Sub Quit()

    End Interface

    ''' <summary>The class that Excel.Application names (ProgID Excel.Application): the workbooks and the range last copied.</summary>
    <ProgId("Excel.Application")>
    Public Class ApplicationClass
        Implements Application

        Private ReadOnly _workbooks As WorkbookList

        Public Sub New()
            _workbooks = New WorkbookList(Me)
        End Sub

        Public ReadOnly Property Workbooks As Workbooks Implements Application.Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        Public Property DisplayAlerts As Boolean = True Implements Application.DisplayAlerts

        Public Property Visible As Boolean Implements Application.Visible

        ''' <summary>The range that Range.Copy put on the clipboard, for Range.Insert.</summary>
        Friend Property CopiedRange As Range

        Public Sub Quit() Implements Application.Quit
            _workbooks.Close()
        End Sub

    End Class

End Namespace
