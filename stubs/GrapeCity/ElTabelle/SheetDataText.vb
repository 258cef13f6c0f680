' Stand-in for the GrapeCity ElTabelle sheet library (GrapeCity.Win.ElTabelle): a sheet's layout (SheetData) read from the
' text the screens' resource sets hold, through a TypeConverter, so that CType(resources.GetObject("x.Data"), SheetData) gets it.

Namespace GrapeCity.Win.ElTabelle

    ''' <summary>Layout of one column: width, hidden, lock, caption and the cell type its cells get.</summary>
    <Serializable()>
    Friend Class ColumnData
        Public Width As Integer = -1
        Public Hidden As Boolean
        Public Lock As Boolean
        Public Caption As String
        Public AlignHorizontal As String
        Public Editor As Editors.Editor

        ''' <summary>Gives a sheet's column this layout's width, hidden, lock, caption and alignment.</summary>
        Friend Sub ApplyTo(col As Column)
            If Width >= 0 Then col.Width = Width
            col.Hidden = Hidden : col.Lock = Lock
            If Caption IsNot Nothing Then col.Caption = Caption.Replace("|", vbCrLf) ' "a|b": a caption of two lines (a|b|c three)
            If AlignHorizontal IsNot Nothing Then col.AlignHorizontal = CType([Enum].Parse(GetType(AlignHorizontal), AlignHorizontal, True), AlignHorizontal)
        End Sub
    End Class

    ''' <summary>
    ''' Reads a sheet's layout, one statement a line (blank lines and lines starting with ' are skipped):
    ''' <code>
    ''' Size columns rows
    ''' Headers Column|Row[=w,w...]|None (which header bands show; none unless named; Row=w,w gives the row header columns'
    '''                                  widths, a fixed band of headings left of column 0)
    ''' Column c  [Width=n] [Hidden] [Lock] [Caption=text|text... (one line each)] [Align=Left|Center|Right] [cell settings]
    ''' Row r     [Height=n] [Lock] [Caption=text|text...] [cell settings]   (one caption a row header column)
    ''' Cell c r  [cell settings]
    ''' </code>
    ''' c and r are an index or a span "a-b", "a-b/step" taking every step-th. Cell settings: [Value=text] [Lock] [NoActivate] [Span=n]
    ''' (the cell covers n columns from its own on; a layout locks the ones it covers)
    ''' [Editor=Text|Number|Mask|Date|CheckBox|Combo|Label] and the editor's own: MaxLength=n, ReadOnly; Number: Format=digits,
    ''' DisplayFormat=digits, Min=n, Max=n, Negative=prefix, Zero=text; Mask: Format=text with "_" at each place
    ''' to type (an empty cell shows it); Date: Format=date pattern (yyyy/MM/dd unless given), the value a Date;
    ''' Combo: Items=value:text|value:text, Editable. Values with blanks go in double quotes.
    ''' A column's editor is also the one of the rows a page adds. Every cell a statement names gets an editor of its own; a statement that names an editor sets the cell anew (open to
    ''' typing unless it says Lock or NoActivate), so a layout may first lock a block and then open its input cells.
    ''' A multi-row sheet's layout (TemplateData) is one record's: every record gets its columns, its rows' heights and its cells'
    ''' editors, values, Lock, NoActivate and Span (a Row's Lock and Caption and Headers Row's widths it does not take).
    ''' </summary>
    Public Class SheetDataConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As CultureInfo, value As Object) As Object
            If TypeOf value Is String Then Return Parse(CStr(value))
            Return MyBase.ConvertFrom(context, culture, value)
        End Function

        Public Shared Function Parse(text As String) As SheetData
            Dim d As New SheetData()
            Dim n = 0
            For Each rawLine In text.Split({vbLf}, StringSplitOptions.None)
                n += 1
                Dim line = rawLine.Trim()
                If line = "" OrElse line.StartsWith("'") Then Continue For
                Dim t = Tokens(line)
                Try
                    Select Case t(0).ToLowerInvariant()
                        Case "size"
                            d.MaxColumns = CInt(t(1)) : d.MaxRows = CInt(t(2))
                        Case "headers"
                            For Each h In t.Skip(1)
                                Dim p = h.Split("="c)
                                If p(0).Equals("Column", StringComparison.OrdinalIgnoreCase) Then d.ColumnHeadersVisible = True
                                If p(0).Equals("Row", StringComparison.OrdinalIgnoreCase) Then
                                    d.RowHeadersVisible = True
                                    If p.Length > 1 Then d.RowHeaderWidths = p(1).Split(","c).Select(AddressOf Integer.Parse).ToArray()
                                End If
                            Next
                        Case "column"
                            Dim s = Settings(t, 2)
                            For Each c In Span(t(1), d.MaxColumns)
                                Dim cd As ColumnData = Nothing
                                If Not d.Columns.TryGetValue(c, cd) Then cd = New ColumnData() : d.Columns(c) = cd
                                If s.ContainsKey("width") Then cd.Width = CInt(s("width"))
                                If s.ContainsKey("hidden") Then cd.Hidden = True
                                If s.ContainsKey("lock") Then cd.Lock = True
                                If s.ContainsKey("caption") Then cd.Caption = s("caption")
                                If s.ContainsKey("align") Then cd.AlignHorizontal = s("align")
                                If s.ContainsKey("editor") Then cd.Editor = MakeEditor(s)
                                For r = 0 To d.MaxRows - 1
                                    ApplyCell(d, c, r, s, False)
                                Next
                            Next
                        Case "row"
                            Dim s = Settings(t, 2)
                            For Each r In Span(t(1), d.MaxRows)
                                If s.ContainsKey("height") Then d.RowHeights(r) = CInt(s("height"))
                                If s.ContainsKey("lock") Then d.RowLocks.Add(r)
                                If s.ContainsKey("caption") Then d.RowCaptions(r) = s("caption")
                                For c = 0 To d.MaxColumns - 1
                                    ApplyCell(d, c, r, s, False)
                                Next
                            Next
                        Case "cell"
                            Dim s = Settings(t, 3)
                            For Each r In Span(t(2), d.MaxRows)
                                For Each c In Span(t(1), d.MaxColumns)
                                    ApplyCell(d, c, r, s, True)
                                Next
                            Next
                        Case Else
                            Throw New FormatException("Unknown statement " & t(0))
                    End Select
                Catch ex As Exception
                    Throw New FormatException(String.Format("Line {0} of a sheet layout: {1} ({2})", n, line, ex.Message), ex)
                End Try
            Next
            Return d
        End Function

        ''' <summary>Splits a line at blanks outside double quotes; quotes are taken off.</summary>
        Private Shared Function Tokens(line As String) As List(Of String)
            Dim list As New List(Of String)
            Dim sb As New Text.StringBuilder()
            Dim quoted = False, any = False
            For Each ch In line
                If ch = """"c Then
                    quoted = Not quoted : any = True
                ElseIf Char.IsWhiteSpace(ch) AndAlso Not quoted Then
                    If any Then list.Add(sb.ToString())
                    sb.Clear() : any = False
                Else
                    sb.Append(ch) : any = True
                End If
            Next
            If any Then list.Add(sb.ToString())
            Return list
        End Function

        Private Shared Function Settings(t As List(Of String), first As Integer) As Dictionary(Of String, String)
            Dim s As New Dictionary(Of String, String)
            For i = first To t.Count - 1
                Dim p = t(i).IndexOf("="c)
                If p < 0 Then s(t(i).ToLowerInvariant()) = "" Else s(t(i).Substring(0, p).ToLowerInvariant()) = t(i).Substring(p + 1)
            Next
            Return s
        End Function

        ''' <summary>"n", "a-b" or "a-b/step"; "*" is every index below count.</summary>
        Private Shared Function Span(text As String, count As Integer) As IEnumerable(Of Integer)
            If text = "*" Then Return Enumerable.Range(0, count)
            Dim m = Regex.Match(text, "^(\d+)(?:-(\d+))?(?:/(\d+))?$")
            If Not m.Success Then Throw New FormatException("Not an index or span: " & text)
            Dim a = CInt(m.Groups(1).Value)
            Dim b = If(m.Groups(2).Success, CInt(m.Groups(2).Value), a)
            Dim stepBy = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 1)
            Return Enumerable.Range(0, (b - a) \ stepBy + 1).Select(Function(i) a + i * stepBy)
        End Function

        Private Shared Sub ApplyCell(d As SheetData, c As Integer, r As Integer, s As Dictionary(Of String, String), lockCell As Boolean)
            Dim needed = s.ContainsKey("editor") OrElse s.ContainsKey("value") OrElse s.ContainsKey("noactivate") OrElse s.ContainsKey("span") OrElse (lockCell AndAlso s.ContainsKey("lock"))
            If Not needed Then Return
            Dim key = CLng(r) << 20 Or c
            Dim cd As CellData = Nothing
            If Not d.Cells.TryGetValue(key, cd) Then cd = New CellData() : d.Cells(key) = cd
            If s.ContainsKey("editor") Then
                cd.Editor = MakeEditor(s)
                cd.CanActivate = True
                cd.Lock = False
            End If
            If s.ContainsKey("value") Then cd.Value = s("value")
            If s.ContainsKey("span") Then cd.Span = CInt(s("span"))
            If s.ContainsKey("noactivate") Then cd.CanActivate = False
            If lockCell AndAlso s.ContainsKey("lock") Then cd.Lock = True
        End Sub

        ''' <summary>The layout of one record of a multi-row sheet: Size gives its columns and rows, Headers its header bands, Column its
        ''' columns, Row its rows' heights, Cell (and Row, Column) its cells' types, values, Lock, NoActivate and Span; every record gets them.</summary>
        Friend Shared Function ToTemplate(d As SheetData) As TemplateData
            Dim t As New TemplateData With {.MaxColumns = d.MaxColumns, .MaxRows = Math.Max(1, d.MaxRows),
                                            .ColumnHeadersVisible = d.ColumnHeadersVisible, .RowHeadersVisible = d.RowHeadersVisible}
            For Each kv In d.Cells
                If kv.Value.Editor IsNot Nothing Then t.SetEditor(kv.Key, kv.Value.Editor)
                Dim cd = kv.Value.Copy() : cd.Editor = Nothing
                If cd.Lock OrElse Not cd.CanActivate OrElse cd.Value IsNot Nothing OrElse cd.Span <> 1 Then t.CellSettings(kv.Key) = cd
            Next
            For Each kv In d.RowHeights
                t.RowHeights(kv.Key) = kv.Value
            Next
            For Each kv In d.Columns
                t.Columns(kv.Key) = kv.Value
            Next
            Return t
        End Function

        Private Shared Function MakeEditor(s As Dictionary(Of String, String)) As Editors.Editor
            Dim e As Editors.Editor
            Select Case s("editor").ToLowerInvariant()
                Case "text"
                    e = New Editors.TextEditor()
                Case "number"
                    Dim ne As New Editors.NumberEditor()
                    Dim neg = If(s.ContainsKey("negative"), s("negative"), "-")
                    Dim zero = If(s.ContainsKey("zero"), s("zero"), "")
                    If s.ContainsKey("format") Then ne.Format = New Editors.NumberFormat(s("format"), "", "", neg, "", zero, "")
                    If s.ContainsKey("displayformat") Then ne.DisplayFormat = New Editors.NumberFormat(s("displayformat"), "", "", neg, "", zero, "")
                    If s.ContainsKey("min") Then ne.MinValue = Decimal.Parse(s("min"), CultureInfo.InvariantCulture)
                    If s.ContainsKey("max") Then ne.MaxValue = Decimal.Parse(s("max"), CultureInfo.InvariantCulture)
                    e = ne
                Case "mask"
                    Dim me1 As New Editors.MaskEditor()
                    If s.ContainsKey("format") Then me1.Format = s("format")
                    e = me1
                Case "date"
                    Dim de As New Editors.DateEditor()
                    If s.ContainsKey("format") Then de.Format = s("format")
                    e = de
                Case "checkbox"
                    e = New Editors.CheckBoxEditor()
                Case "combo"
                    Dim ce As New Editors.ComboBoxEditor() With {.Editable = s.ContainsKey("editable")}
                    If s.ContainsKey("items") Then
                        For Each item In s("items").Split("|"c)
                            Dim p = item.IndexOf(":"c)
                            ce.Items.Add(New Editors.ComboItem(-1, Nothing, item.Substring(p + 1), "", item.Substring(0, p)))
                        Next
                    End If
                    e = ce
                Case "label"
                    e = New Editors.LabelEditor()
                Case Else
                    Throw New FormatException("Unknown editor " & s("editor"))
            End Select
            If s.ContainsKey("maxlength") Then e.MaxLength = CInt(s("maxlength"))
            If s.ContainsKey("readonly") Then e.ReadOnly = True
            Return e
        End Function
    End Class

    ''' <summary>Reads the layout of a multi-row sheet's record from the same text as SheetDataConverter.</summary>
    Public Class TemplateDataConverter
        Inherits SheetDataConverter

        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As CultureInfo, value As Object) As Object
            If TypeOf value Is String Then Return ToTemplate(Parse(CStr(value)))
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

End Namespace
