' Stand-in for Microsoft Excel's Application object (Microsoft.Office.Interop.Excel): no Excel process, the workbooks are files read and written by ClosedXML.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>The program's Excel: its open workbooks and the range last copied.</summary>
    Public Class Application

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Workbooks As Workbooks

        ''' <summary>Whether Excel would ask before closing or deleting; nothing is ever asked here.</summary>
        Public Property DisplayAlerts As Boolean = True

        ''' <summary>Whether Excel's window shows; there is no window here.</summary>
        Public Property Visible As Boolean

        ''' <summary>The range that Range.Copy put on the clipboard, for Range.Insert.</summary>
        Friend Property CopiedRange As Range

        ''' <summary>Closes every workbook without saving.</summary>
        Public Sub Quit()
            Workbooks.Close()
        End Sub

    End Class

    ''' <summary>The class that Excel.Application names (ProgID Excel.Application).</summary>
    <ProgId("Excel.Application")>
    Public Class ApplicationClass
        Inherits Application
    End Class

End Namespace
