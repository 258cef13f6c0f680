' Stand-in for the commercial forms engine (CO-Reports): a job of forms whose objects are written, in the order they were set, as lines of PDF pages (form layouts are not recreated).
Imports System.Drawing
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf

''' <summary>
''' One print job. A form is opened by its ID, its objects get values, visibility and alignment, and
''' closing the form turns it into pages: a heading (form, sheet, layers, position setting) and one line
''' per object, "name  value", in the order the objects were first set. Hidden objects are left out.
''' </summary>
Public Class FormDocument

    Private Const PageWidth As Double = 595   ' A4 in points
    Private Const PageHeight As Double = 842
    Private Const Margin As Double = 36
    Private Const LineHeight As Double = 11
    Private Const FontSize As Double = 8
    Private Const ValueColumn As Double = 250

    ''' <summary>An object of the open form, or a note (sheet change, deleted rows) between its objects.</summary>
    Private Class FormObject
        Public Name As String
        Public IsNote As Boolean
        Public Text As String = String.Empty
        Public Visible As Boolean = True
        Public Align As XStringFormat = XStringFormats.TopLeft
    End Class

    Private Class FormState
        Public FormId As String
        Public Layers As String
        Public Sheet As Integer = -1
        Public Position As String = String.Empty
        Public ReadOnly Objects As New Dictionary(Of String, FormObject)
        Public ReadOnly Order As New List(Of FormObject)
    End Class

    Private Class FormPage
        Public Heading As String
        Public Lines As List(Of FormObject)
    End Class

    ''' <summary>The written pages: a heading and the objects (or notes) of one form, a line each.</summary>
    Private ReadOnly _pages As New List(Of FormPage)

    Private _form As FormState

    Public ReadOnly Property PageCount As Integer
        Get
            Return _pages.Count
        End Get
    End Property

    ''' <summary>Opens a form. With allLayers the form prints every layer until SetLayers names some.</summary>
    Public Sub OpenForm(ByVal formId As String, ByVal allLayers As Boolean)
        If _form IsNot Nothing Then
            Throw New InvalidOperationException(String.Format("Form {0} is still open; close it before opening {1}.", _form.FormId, formId))
        End If
        If String.IsNullOrEmpty(formId) Then Throw New ArgumentException("No form ID given.", "formId")
        _form = New FormState With {.FormId = formId, .Layers = If(allLayers, "*", String.Empty)}
    End Sub

    Public Sub SetLayers(ByVal layers As String)
        OpenState().Layers = layers
    End Sub

    Public Sub SetPosition(ByVal positionName As String)
        OpenState().Position = positionName
    End Sub

    Public Sub SetText(ByVal objectName As String, ByVal text As String)
        GetObject(objectName).Text = If(text, String.Empty)
    End Sub

    Public Sub SetVisible(ByVal objectName As String, ByVal visible As Boolean)
        GetObject(objectName).Visible = visible
    End Sub

    ''' <summary>Aligns the value of an object: "Left", "Center" or "Right".</summary>
    Public Sub SetAlign(ByVal objectName As String, ByVal align As String)
        Select Case align
            Case "Center"
                GetObject(objectName).Align = XStringFormats.TopCenter
            Case "Right"
                GetObject(objectName).Align = XStringFormats.TopRight
            Case Else
                GetObject(objectName).Align = XStringFormats.TopLeft
        End Select
    End Sub

    ''' <summary>Selects the sheet of a workbook form that the following objects belong to.</summary>
    Public Sub SelectSheet(ByVal index As Integer)
        Dim state As FormState = OpenState()
        If state.Order.Count = 0 Then
            state.Sheet = index
        ElseIf state.Sheet <> index Then
            AddNote(state, String.Format("-- sheet {0}", index))
        End If
    End Sub

    ''' <summary>Deletes rows of the selected sheet of a workbook form.</summary>
    Public Sub DeleteRows(ByVal startRow As Integer, ByVal count As Integer)
        AddNote(OpenState(), String.Format("-- rows {0} to {1} deleted", startRow, startRow + count - 1))
    End Sub

    ''' <summary>Closes the open form and lays its visible objects out into pages; with no form open there is nothing to close.</summary>
    Public Sub CloseForm()
        Dim state As FormState = _form
        If state Is Nothing Then Return
        _form = Nothing

        Dim heading As String = state.FormId
        If state.Layers = "*" Then
            heading &= "  layers: all"
        ElseIf Not String.IsNullOrEmpty(state.Layers) Then
            heading &= "  layers: " & state.Layers
        End If
        If state.Sheet >= 0 Then heading &= "  sheet: " & state.Sheet
        If Not String.IsNullOrEmpty(state.Position) Then heading &= "  position: " & state.Position

        Dim lines As List(Of FormObject) = state.Order.Where(Function(item) item.IsNote OrElse item.Visible).ToList()
        Dim perPage As Integer = CInt(Math.Floor((PageHeight - 2 * Margin) / LineHeight)) - 2
        Dim start As Integer = 0
        Do
            _pages.Add(New FormPage With {.Heading = heading, .Lines = lines.Skip(start).Take(perPage).ToList()})
            start += perPage
        Loop While start < lines.Count
    End Sub

    ''' <summary>Writes the pages into a PDF file.</summary>
    Public Sub SavePdf(ByVal path As String)
        If _form IsNot Nothing Then Throw New InvalidOperationException(String.Format("Form {0} was not closed.", _form.FormId))
        FontFiles.Register()
        Using document As New PdfDocument()
            Dim font As New XFont(FontFiles.FamilyName, FontSize)
            Dim bold As New XFont(FontFiles.FamilyName, FontSize + 2)
            For Each written As FormPage In _pages
                Dim page As PdfPage = document.AddPage()
                page.Width = XUnit.FromPoint(PageWidth)
                page.Height = XUnit.FromPoint(PageHeight)
                Using gfx As XGraphics = XGraphics.FromPdfPage(page)
                    Dim y As Double = Margin
                    gfx.DrawString(written.Heading, bold, XBrushes.Black, New XRect(Margin, y, PageWidth - 2 * Margin, LineHeight * 2), XStringFormats.TopLeft)
                    y += LineHeight * 2
                    For Each item As FormObject In written.Lines
                        gfx.DrawString(item.Name, font, XBrushes.Black, New XRect(Margin, y, ValueColumn - Margin, LineHeight), XStringFormats.TopLeft)
                        If item.Text.Length > 0 Then
                            gfx.DrawString(item.Text, font, XBrushes.Black, New XRect(ValueColumn, y, PageWidth - Margin - ValueColumn, LineHeight), item.Align)
                        End If
                        y += LineHeight
                    Next
                End Using
            Next
            document.Save(path)
        End Using
    End Sub

    ''' <summary>Draws one page as a picture of 96 dots an inch, for the preview.</summary>
    Public Function RenderPage(ByVal index As Integer) As Bitmap
        Dim scale As Single = 96.0F / 72.0F
        Dim picture As New Bitmap(CInt(PageWidth * scale), CInt(PageHeight * scale))
        Using g As Graphics = Graphics.FromImage(picture),
              font As New Font(FontFiles.DrawingFamily, CSng(FontSize), GraphicsUnit.Pixel),
              bold As New Font(FontFiles.DrawingFamily, CSng(FontSize + 2), GraphicsUnit.Pixel)
            g.Clear(Color.White)
            g.ScaleTransform(scale, scale)
            Dim written As FormPage = _pages(index)
            Dim y As Single = CSng(Margin)
            g.DrawString(written.Heading, bold, Brushes.Black, CSng(Margin), y)
            y += CSng(LineHeight * 2)
            For Each item As FormObject In written.Lines
                g.DrawString(item.Name, font, Brushes.Black, CSng(Margin), y)
                g.DrawString(item.Text, font, Brushes.Black, CSng(ValueColumn), y)
                y += CSng(LineHeight)
            Next
        End Using
        Return picture
    End Function

    Private Shared Sub AddNote(ByVal state As FormState, ByVal note As String)
        state.Order.Add(New FormObject With {.Name = note, .IsNote = True})
    End Sub

    Private Function OpenState() As FormState
        If _form Is Nothing Then Throw New InvalidOperationException("No form is open.")
        Return _form
    End Function

    Private Function GetObject(ByVal objectName As String) As FormObject
        Dim state As FormState = OpenState()
        Dim item As FormObject = Nothing
        If Not state.Objects.TryGetValue(objectName, item) Then
            item = New FormObject With {.Name = objectName}
            state.Objects.Add(objectName, item)
            state.Order.Add(item)
        End If
        Return item
    End Function

End Class
