Imports ReportEngineStandIn

Namespace Pap05.Framework.Report.Engine

    ''' <summary>
    ''' The forms engine as the edit classes use it: a form is opened by its ID, its objects (texts, lines,
    ''' marks) get values and visibility, and closing it adds its pages to the job. A failure of the engine
    ''' comes out as Pap05ReportCOReportsException.
    ''' </summary>
    Public Class EngineBase

        Private ReadOnly _document As FormDocument

        Friend Sub New(ByVal document As FormDocument)
            _document = document
        End Sub

        ''' <summary>Opens a form; with allLayers it prints every layer until LayerSet names some.</summary>
        Public Sub FormOpen(ByVal formId As String, Optional ByVal allLayers As Boolean = True)
            Run(Sub() _document.OpenForm(formId, allLayers))
        End Sub

        Public Sub FormClose()
            Run(Sub() _document.CloseForm())
        End Sub

        ''' <summary>Prints the named layers of the open form, e.g. "A,B".</summary>
        Public Sub LayerSet(ByVal layers As String)
            Run(Sub() _document.SetLayers(layers))
        End Sub

        ''' <summary>Sets the text of an object; Nothing and DBNull give an empty text.</summary>
        Public Sub Text(ByVal objectName As String, ByVal value As Object)
            Dim shown As String = If(value Is Nothing OrElse IsDBNull(value), String.Empty, Convert.ToString(value))
            Run(Sub() _document.SetText(objectName, shown))
        End Sub

        Public Sub Visible(ByVal objectName As String, ByVal isVisible As Boolean)
            Run(Sub() _document.SetVisible(objectName, isVisible))
        End Sub

        Public Sub TextHAlign(ByVal objectName As String, ByVal align As HAlign)
            Run(Sub() _document.SetAlign(objectName, If(align = HAlign.Center, "Center", align.ToString())))
        End Sub

        ''' <summary>Selects a sheet of a workbook form (0 is the first).</summary>
        Public Sub Sheet(ByVal index As Integer)
            Run(Sub() _document.SelectSheet(index))
        End Sub

        ''' <summary>Deletes count rows of the selected sheet, from startRow on.</summary>
        Public Sub RowDelete(ByVal startRow As Integer, ByVal count As Integer)
            Run(Sub() _document.DeleteRows(startRow, count))
        End Sub

        Friend Sub PositionSet(ByVal positionName As String)
            Run(Sub() _document.SetPosition(positionName))
        End Sub

        Private Shared Sub Run(ByVal action As Action)
            Try
                action()
            Catch ex As Exception When TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is IO.IOException
                Throw New Pap05ReportCOReportsException(ex.Message, ex)
            End Try
        End Sub

    End Class

End Namespace
