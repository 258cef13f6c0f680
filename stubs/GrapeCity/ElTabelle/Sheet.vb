' Stand-in for the GrapeCity ElTabelle sheet library (GrapeCity.Win.ElTabelle): the sheet, the multi-row sheet and the workbook holding them.

Namespace GrapeCity.Win.ElTabelle

    ''' <summary>Sheet: a grid of cells addressed by Position (column, row).</summary>
    Public Class Sheet
        Inherits SheetBase

        Private _cellRange As Range

        Public Event CellNotify As EventHandler(Of CellNotifyEventArgs)
        Public Event LeaveCell As EventHandler(Of LeaveCellEventArgs)
        Public Event EnteredCell As EventHandler
        Public Event CellClick As EventHandler(Of ClickEventArgs)
        Public Event CellDoubleClick As EventHandler(Of ClickEventArgs)
        Public Event ValueChanged As EventHandler(Of ValueChangedEventArgs)
        Public Event EnterEdit As EventHandler(Of EnterEditEventArgs)
        Public Event LeaveEdit As EventHandler(Of LeaveEditEventArgs)
        Public Event BlockSelected As EventHandler(Of BlockSelectedEventArgs)

        Public Property ViewMode As ViewMode
        Public Property EditState As Boolean

        Public Property MaxColumns As Integer
            Get
                Return ColumnCount
            End Get
            Set(value As Integer)
                SetColumnCount(value)
            End Set
        End Property

        Public Property MaxRows As Integer
            Get
                Return RowCount
            End Get
            Set(value As Integer)
                SetRowCount(value)
            End Set
        End Property

        Public ReadOnly Property Columns As New ColumnCollection(Me)
        Public ReadOnly Property Rows As New RowCollection(Me)

        Default Public ReadOnly Property Item(column As Integer, row As Integer) As Cell
            Get
                Return CellAt(column, row)
            End Get
        End Property

        Default Public ReadOnly Property Item(position As Position) As Cell
            Get
                Return CellAt(position.Column, position.Row)
            End Get
        End Property

        Public ReadOnly Property Cells(column As Integer, row As Integer) As Cell
            Get
                Return CellAt(column, row)
            End Get
        End Property

        Public ReadOnly Property Cells(position As Position) As Cell
            Get
                Return CellAt(position.Column, position.Row)
            End Get
        End Property

        Public ReadOnly Property ActiveCell As Cell
            Get
                Return CellAt(ActiveCol, ActiveRow)
            End Get
        End Property

        ''' <summary>The active cell; setting it moves there without asking LeaveCell.</summary>
        Public Property ActivePosition As Position
            Get
                Return New Position(ActiveCol, ActiveRow)
            End Get
            Set(value As Position)
                CommitEdit()
                ActiveCol = Math.Max(0, Math.Min(value.Column, ColumnCount - 1))
                ActiveRow = Math.Max(0, Math.Min(value.Row, RowCount - 1))
                EnsureVisible()
                Invalidate()
            End Set
        End Property

        ''' <summary>First cell shown at the top left; Scroll is raised when it moves.</summary>
        Public Property TopLeft As Position
            Get
                Return New Position(FirstCol, FirstRow)
            End Get
            Set(value As Position)
                If value.Column = FirstCol AndAlso value.Row = FirstRow Then Return
                FirstCol = value.Column
                FirstRow = value.Row
                LayoutChanged()
                OnScrolled()
            End Set
        End Property

        Public ReadOnly Property BottomRight As Position
            Get
                Dim c = FirstCol, r = FirstRow
                While c + 1 < ColumnCount AndAlso CellBounds(c + 1, FirstRow).Right <= ClientSize.Width
                    c += 1
                End While
                While r + 1 < RowCount AndAlso CellBounds(FirstCol, r + 1).Bottom <= ClientSize.Height
                    r += 1
                End While
                Return New Position(c, r)
            End Get
        End Property

        ''' <summary>Layout of the sheet: its size and cells. Nothing (no layout) leaves the sheet as it is, growing to the cells the page addresses.</summary>
        Public Property Data As SheetData
            Get
                Dim d As New SheetData With {.MaxColumns = MaxColumns, .MaxRows = MaxRows}
                For r = 0 To MaxRows - 1
                    For c = 0 To MaxColumns - 1
                        Dim cd = DataAt(c, r, False)
                        If cd IsNot Nothing Then d.Cells(CLng(r) << 20 Or c) = cd.Copy()
                    Next
                Next
                Return d
            End Get
            Set(value As SheetData)
                LayoutMissing = value Is Nothing
                If value Is Nothing Then Return
                MaxColumns = value.MaxColumns
                MaxRows = value.MaxRows
                For Each kv In value.Cells
                    Dim target = DataAt(CInt(kv.Key And &HFFFFF), CInt(kv.Key >> 20), True)
                    Dim src = kv.Value
                    target.Value = src.Value : target.Editor = src.Editor?.CopyOf() : target.Lock = src.Lock : target.CanActivate = src.CanActivate
                    target.BackColor = src.BackColor : target.ForeColor = src.ForeColor : target.Span = src.Span
                Next
                For Each kv In value.Columns
                    If kv.Key >= MaxColumns Then Continue For
                    kv.Value.ApplyTo(Columns(kv.Key))
                    If kv.Value.Editor IsNot Nothing Then Columns(kv.Key).Editor = kv.Value.Editor.CopyOf()
                Next
                For Each kv In value.RowHeights
                    If kv.Key < MaxRows Then Rows(kv.Key).Height = kv.Value
                Next
                For Each r In value.RowLocks
                    If r < MaxRows Then Rows(r).Lock = True
                Next
                For Each kv In value.RowCaptions
                    If kv.Key >= MaxRows Then Continue For
                    Dim parts = kv.Value.Split("|"c)
                    For i = 0 To parts.Length - 1
                        RowHeaders(kv.Key, i).Caption = parts(i)
                    Next
                Next
                If value.RowHeaderWidths IsNot Nothing Then RowHeaders.Widths = value.RowHeaderWidths
                If value.ColumnHeadersVisible Then ColumnHeaders.Visible = True
                If value.RowHeadersVisible Then RowHeaders.Visible = True
                Invalidate()
            End Set
        End Property

        ''' <summary>Does what a key of the sheet does: edit commits and cancels, moves to the next or previous cell.</summary>
        Public Sub KeyAction(action As KeyAction)
            Select Case action.ToString()
                Case "ChangeLastEdit", "EndEdit", "CommitEditing", "StopEdit", "ExitEdit", "EndEditMode", "ExitCellEdit", "LeaveCell", "ExitCell", "EditMoveFocus"
                    CommitEdit()
                Case "CancelEdit", "CancelCurrentCell", "CancelMode", "CancelEditing", "Escape", "Cancel"
                    CancelEdit()
                Case "StartEdit"
                    BeginEdit(Nothing)
                Case "NextCell", "MoveNext", "Next", "Tab", "Enter", "MoveToNextCell", "NextCellWithWrap", "TabOut", "NextCellNoSelect", "ActiveCellNextTab", "SelectNextSheet", "EnterAction", "EnterKey"
                    MoveNext(True)
                Case "PrevCell", "PreviousCell", "MovePrev", "MovePrevious", "Priv", "ShiftTab", "ShiftEnter", "MoveToPreviousCell", "PreviousCellWithWrap", "PrevCellNoSelect", "ActiveCellPrev", "ShiftEnterAction"
                    MoveNext(False)
                Case "CellDown", "MoveDown", "Down", "DownCell"
                    MoveTo(ActiveCol, ActiveRow + 1, MoveStatus.NextCell)
                Case "CellUp", "MoveUp", "Up", "UpCell"
                    MoveTo(ActiveCol, ActiveRow - 1, MoveStatus.PrevCell)
                Case "NextRow", "NextRowWrap", "VerticalNext", "CursorMoveDown"
                    MoveBy(0, 1, MoveStatus.NextCell)
                Case "PreviousRow", "PreviousRowWrap", "VerticalPrevious", "CursorMoveUp"
                    MoveBy(0, -1, MoveStatus.PrevCell)
                Case "Right", "RightCell", "NextCol", "NextColumnWrap", "TabRight"
                    MoveBy(1, 0, MoveStatus.NextCell)
                Case "Left", "LeftCell", "PrevCol", "PreviousColumn", "PreviousColumnWrap", "TabLeft"
                    MoveBy(-1, 0, MoveStatus.PrevCell)
                Case "MoveRight", "MoveLeft"
                    ' Enter's own move and back (16(4) takes them on Enter and Shift+Enter, and on Down and Up in a mask cell).
                    ProcessMoveKey(If(action.ToString() = "MoveRight", Keys.Enter, Keys.Enter Or Keys.Shift))
                Case "FirstRow", "CtrlHome"
                    MoveTo(0, 0, MoveStatus.PrevCell)
                Case "LastCell", "ControlEnd", "MoveLast"
                    MoveTo(ColumnCount - 1, RowCount - 1, MoveStatus.NextCell)
                Case "SelectLastCellInPreviousRow"
                    ' 7(1)'s Shift+Tab from a row's first cell.
                    MoveTo(ColumnCount - 1, ActiveRow - 1, MoveStatus.PrevCell)
            End Select
        End Sub

        Public Overloads Sub Clear()
            ClearBlock(0, 0, ColumnCount - 1, RowCount - 1, DataTransferMode.All)
        End Sub

        Public Overloads Sub Clear(range As Range)
            Clear(range, DataTransferMode.Value)
        End Sub

        Public Overloads Sub Clear(range As Range, mode As DataTransferMode)
            ClearBlock(range.LeftColumn, range.TopRow, range.RightColumn, range.BottomRow, mode)
        End Sub

        Public Sub Copy(range As Range, target As Position)
            Copy(Me, range, target, DataTransferMode.All)
        End Sub

        Public Sub Copy(range As Range, target As Position, mode As DataTransferMode)
            Copy(Me, range, target, mode)
        End Sub

        Public Sub Copy(source As Sheet, range As Range, target As Position, Optional mode As DataTransferMode = DataTransferMode.All)
            CopyBlock(source, range.LeftColumn, range.TopRow, range.RightColumn, range.BottomRow, target.Column, target.Row, mode)
        End Sub

        ''' <summary>Moves the block: copies it to target and empties the cells it left.</summary>
        Public Sub Move(range As Range, target As Position, Optional mode As DataTransferMode = DataTransferMode.Move)
            ' The mode argument is ignored here: every move uses DataTransferMode.Move. The
            ' library instead moves the parts of the cells that the given mode names.
            CopyBlock(Me, range.LeftColumn, range.TopRow, range.RightColumn, range.BottomRow, target.Column, target.Row, DataTransferMode.Move)
        End Sub

        Public Sub SetBorder(range As Range, line As BorderLine, which As Borders)
            SetBorderBlock(range.LeftColumn, range.TopRow, range.RightColumn, range.BottomRow, line, which)
        End Sub

        Public Sub SetCellInfo(range As Range, info As CellInfo, value As Object)
            For r = range.TopRow To range.BottomRow
                For c = range.LeftColumn To range.RightColumn
                    ' Only CellInfo.BackColor takes effect in this stub, and any other CellInfo
                    ' value changes nothing. The library sets whichever cell setting the CellInfo
                    ' names.
                    If info = CellInfo.BackColor Then CellAt(c, r).BackColor = CType(value, Color)
                Next
            Next
        End Sub

        ''' <summary>The blocks the user selected: the block set as CellRange (全て選択), else the active cell, or its whole row for BlocksType.Row.</summary>
        Public Function GetBlocks(type As BlocksType) As Range()
            If _cellRange IsNot Nothing Then Return {_cellRange}
            If type.ToString() = "Row" Then Return {New Range(0, ActiveRow, Math.Max(0, ColumnCount - 1), ActiveRow)}
            Return {New Range(ActiveCol, ActiveRow, ActiveCol, ActiveRow)}
        End Function

        Public Sub InsertRow(row As Integer, flag As Boolean)
            InsertRowAt(row)
        End Sub

        Public Sub RemoveColumn(column As Integer, count As Integer, Optional flag As Boolean = False)
            RemoveColumnsAt(column, count)
        End Sub

        ''' <summary>Scrolls so that the cell shows at the given place of the view.</summary>
        Public Sub PlaceCell(position As Position, location As CellLocation)
            ' The location argument is ignored. The stub only makes the cell active and scrolls it
            ' into view through ActivePosition, while the library scrolls so that the cell sits at
            ' the given place of the view.
            ActivePosition = position
        End Sub

        ''' <summary>Value of a formula over the sheet; the formulas written are "=SUM(A1:C9)" (empty and text cells count 0).</summary>
        Public Function CalculateExpression(expression As String) As Decimal
            Dim m = System.Text.RegularExpressions.Regex.Match(expression.Trim().ToUpperInvariant(), "^=SUM\((\w+(:\w+)?)\)$")
            ' Only a single "=SUM(range)" formula is evaluated here, and any other formula throws
            ' NotSupportedException. The library's formula engine evaluates the other functions
            ' and expressions it supports.
            If Not m.Success Then Throw New NotSupportedException("Formula not supported: " & expression)
            Dim r As New Range(m.Groups(1).Value)
            Dim total As Decimal = 0D
            For row = r.TopRow To Math.Min(r.BottomRow, RowCount - 1)
                For col = r.LeftColumn To Math.Min(r.RightColumn, ColumnCount - 1)
                    Dim v = DataAt(col, row, False)?.Value
                    Dim d As Decimal
                    If v IsNot Nothing AndAlso Decimal.TryParse(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, d) Then total += d
                Next
            Next
            Return total
        End Function

        Public Sub Sort(keys As SortItem())
            SortRows(keys)
        End Sub

        ''' <summary>Block a UIAction works on.</summary>
        Public Property CellRange As Range
            Get
                Return _cellRange
            End Get
            Set(value As Range)
                _cellRange = value
            End Set
        End Property

        ''' <summary>Does an action on CellRange: Copy puts its text on the clipboard, SelectRange selects it.</summary>
        Public WriteOnly Property UIAction As UIAction
            Set(value As UIAction)
                If _cellRange Is Nothing Then Return
                If value.ToString() = "Copy" Then
                    Clipboard.SetText(BlockText(_cellRange.LeftColumn, _cellRange.TopRow, Math.Min(_cellRange.RightColumn, ColumnCount - 1), Math.Min(_cellRange.BottomRow, RowCount - 1)))
                Else
                    RaiseEvent BlockSelected(Me, New BlockSelectedEventArgs(_cellRange))
                End If
            End Set
        End Property

        Protected Overrides Sub OnCellValueChanged(col As Integer, row As Integer)
            RaiseEvent ValueChanged(Me, New ValueChangedEventArgs(New Range(col, row, col, row)))
            RaiseEvent CellNotify(Me, New CellNotifyEventArgs(New Position(col, row), CellNotifyEvents.ValueChanged))
        End Sub

        Protected Overrides Function OnLeavingCell(col As Integer, row As Integer, ByRef newCol As Integer, ByRef newRow As Integer, status As MoveStatus) As Boolean
            Dim e As New LeaveCellEventArgs(New Position(col, row), New Position(newCol, newRow), status)
            RaiseEvent LeaveCell(Me, e)
            newCol = e.NewPosition.Column
            newRow = e.NewPosition.Row
            Return Not e.Cancel
        End Function

        Protected Overrides Sub OnEnteredCell()
            RaiseEvent EnteredCell(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnCellClicked(col As Integer, row As Integer, isDouble As Boolean)
            If isDouble Then
                RaiseEvent CellDoubleClick(Me, New ClickEventArgs(New Position(col, row)))
            Else
                ' A click selects the cell clicked as the block, in place of a block set before (全て選択's CellRange).
                _cellRange = Nothing
                RaiseEvent BlockSelected(Me, New BlockSelectedEventArgs(New Range(col, row, col, row)))
                RaiseEvent CellClick(Me, New ClickEventArgs(New Position(col, row)))
            End If
        End Sub

        Protected Overrides Function OnEnteringEdit(col As Integer, row As Integer) As Boolean
            Dim e As New EnterEditEventArgs(New Position(col, row))
            RaiseEvent EnterEdit(Me, e)
            Return Not e.Cancel
        End Function

        Protected Overrides Sub OnLeftEdit(col As Integer, row As Integer)
            RaiseEvent LeaveEdit(Me, New LeaveEditEventArgs(New Position(col, row)))
        End Sub
    End Class

    ''' <summary>Layout of one record of a multi-row sheet: its columns, its rows and the cell types of its cells.</summary>
    <Serializable()>
    Public Class Template
        Private ReadOnly editors As New Dictionary(Of Long, Editors.Editor)
        ''' <summary>Widths, hidden and locked columns of a layout.</summary>
        Friend ReadOnly Columns As New Dictionary(Of Integer, ColumnData)
        ''' <summary>Lock, NoActivate, value and span of a layout's cells, and its rows' heights: each record takes them.</summary>
        Friend ReadOnly CellSettings As New Dictionary(Of Long, CellData)
        Friend ReadOnly RowHeights As New Dictionary(Of Integer, Integer)

        Public Property MaxColumns As Integer
        Public Property MaxRows As Integer = 1

        Public ReadOnly Property Cells As Template
            Get
                Return Me
            End Get
        End Property

        Default Public ReadOnly Property Item(column As Integer, row As Integer) As TemplateCell
            Get
                Return New TemplateCell(Me, CLng(row) << 20 Or column)
            End Get
        End Property

        Friend Function EditorAt(column As Integer, row As Integer) As Editors.Editor
            Dim e As Editors.Editor = Nothing
            editors.TryGetValue(CLng(row) << 20 Or column, e)
            Return e
        End Function

        Friend Sub SetEditor(key As Long, editor As Editors.Editor)
            editors(key) = editor
        End Sub

        Public Function Clone() As Object
            Using s As New MemoryStream()
                TemplateFileProcessor.Save(s, Me)
                s.Position = 0
                Return TemplateFileProcessor.Load(s)
            End Using
        End Function
    End Class

    Public Class TemplateCell
        Private ReadOnly owner As Template
        Private ReadOnly key As Long

        Friend Sub New(owner As Template, key As Long)
            Me.owner = owner
            Me.key = key
        End Sub

        Public Property Editor As Editors.Editor
            Get
                Return owner.EditorAt(CInt(key And &HFFFFF), CInt(key >> 20))
            End Get
            Set(value As Editors.Editor)
                owner.SetEditor(key, value)
            End Set
        End Property
    End Class

    ''' <summary>Writes a template to a stream and reads it back.</summary>
    Public NotInheritable Class TemplateFileProcessor
        Private Sub New()
        End Sub

        Public Shared Sub Save(stream As Stream, template As Template)
            Dim f As New BinaryFormatter()
            f.Serialize(stream, template)
        End Sub

        ''' <summary>Reads the template that the stream holds from its start (the pages save and load through one stream).</summary>
        Public Shared Function Load(stream As Stream) As Template
            If stream.CanSeek Then stream.Position = 0
            Dim f As New BinaryFormatter()
            Return DirectCast(f.Deserialize(stream), Template)
        End Function
    End Class

    ''' <summary>Record of a multi-row sheet.</summary>
    Public Class MRow
        Private ReadOnly sheet As MultiRowSheet
        Private ReadOnly index As Integer

        Friend Sub New(sheet As MultiRowSheet, index As Integer)
            Me.sheet = sheet
            Me.index = index
        End Sub

        Public ReadOnly Property MaxRows As Integer
            Get
                Return sheet.RowsPerRecord
            End Get
        End Property

        ''' <summary>Values of the record, one array per row.</summary>
        Public WriteOnly Property ValueBlock As Object()()
            Set(value As Object()())
                For r = 0 To Math.Min(value.Length, MaxRows) - 1
                    If value(r) Is Nothing Then Continue For
                    For c = 0 To Math.Min(value(r).Length, sheet.MaxColumns) - 1
                        sheet.Item(New MPosition(index, c, r)).Value = value(r)(c)
                    Next
                Next
            End Set
        End Property
    End Class

    ''' <summary>Sheet of records (MRow), each record spanning the rows of its Template; cells are addressed by MPosition.</summary>
    Public Class MultiRowSheet
        Inherits SheetBase

        Private _template As New Template()
        Private _maxMRows As Integer

        Public Event CellNotify As EventHandler(Of MCellNotifyEventArgs)
        Public Event LeaveCell As EventHandler(Of MLeaveCellEventArgs)
        Public Event EnteredCell As EventHandler
        Public Event CellClick As EventHandler(Of MClickEventArgs)
        Public Event CellDoubleClick As EventHandler(Of MClickEventArgs)
        Public Event ValueChanged As EventHandler
        Public Event EnterEdit As EventHandler(Of EnterEditEventArgs)

        Public Property ViewMode As MViewMode

        Public Sub New()
            RowHeaders.RecordRows = Function() RowsPerRecord
        End Sub

        Friend ReadOnly Property RowsPerRecord As Integer
            Get
                Return Math.Max(1, _template.MaxRows)
            End Get
        End Property

        Public Property Template As Template
            Get
                Return _template
            End Get
            Set(value As Template)
                _template = If(value, New Template())
                SetColumnCount(_template.MaxColumns)
                SetRowCount(_maxMRows * RowsPerRecord)
            End Set
        End Property

        ''' <summary>Layout from the designer; Nothing (no layout) leaves the sheet as it is, its records growing to the rows and columns the page addresses.</summary>
        Public Property Data As TemplateData
            Get
                Return New TemplateData With {.MaxColumns = _template.MaxColumns, .MaxRows = _template.MaxRows}
            End Get
            Set(value As TemplateData)
                LayoutMissing = value Is Nothing
                If value Is Nothing Then Return
                _template.MaxColumns = value.MaxColumns
                _template.MaxRows = value.MaxRows
                For r = 0 To value.MaxRows - 1
                    For c = 0 To value.MaxColumns - 1
                        Dim e = value.EditorAt(c, r)
                        If e IsNot Nothing Then _template.SetEditor(CLng(r) << 20 Or c, e.CopyOf())
                    Next
                Next
                For Each kv In value.CellSettings
                    _template.CellSettings(kv.Key) = kv.Value.Copy()
                Next
                For Each kv In value.RowHeights
                    _template.RowHeights(kv.Key) = kv.Value
                Next
                Template = _template
                For r = 0 To RowCount - 1
                    RowAt(r).Height = TemplateRowHeight(r)
                Next
                For Each kv In value.Columns
                    If kv.Key >= MaxColumns Then Continue For
                    kv.Value.ApplyTo(ColumnAt(kv.Key))
                Next
                If value.ColumnHeadersVisible Then ColumnHeaders.Visible = True
                If value.RowHeadersVisible Then RowHeaders.Visible = True
            End Set
        End Property

        Public Sub LoadTemplate(stream As Stream)
            Template = TemplateFileProcessor.Load(stream)
        End Sub

        Public Property MaxMRows As Integer
            Get
                Return _maxMRows
            End Get
            Set(value As Integer)
                _maxMRows = value
                SetRowCount(value * RowsPerRecord)
            End Set
        End Property

        Public Property MaxColumns As Integer
            Get
                Return ColumnCount
            End Get
            Set(value As Integer)
                _template.MaxColumns = value
                SetColumnCount(value)
            End Set
        End Property

        ''' <summary>Rows of one record.</summary>
        Public ReadOnly Property MaxRows As Integer
            Get
                Return RowsPerRecord
            End Get
        End Property

        Public ReadOnly Property Rows As New RowCollection(Me)

        Public Function GetMRow(index As Integer) As MRow
            Return New MRow(Me, index)
        End Function

        Public ReadOnly Property MRows(index As Integer) As MRow
            Get
                Return New MRow(Me, index)
            End Get
        End Property

        Public Function GetColumnWidth(column As Integer) As Integer
            Return ColumnAt(column).Width
        End Function

        ''' <summary>Gives each record count rows, keeping every cell in its record and row.</summary>
        Private Sub SetRowsPerRecord(count As Integer)
            Dim old = RowsPerRecord
            Dim records = Math.Max(_maxMRows, (RowCount + old - 1) \ old)
            _template.MaxRows = count
            RemapRows(Function(r) (r \ old) * count + r Mod old, records * count)
        End Sub

        Private Function Flat(p As MPosition) As Integer
            Return p.MRow * RowsPerRecord + p.Row
        End Function

        Private Function ToMPosition(col As Integer, row As Integer) As MPosition
            Return New MPosition(row \ RowsPerRecord, col, row Mod RowsPerRecord)
        End Function

        Default Public ReadOnly Property Item(position As MPosition) As Cell
            Get
                If LayoutMissing AndAlso position.Row >= RowsPerRecord Then SetRowsPerRecord(position.Row + 1)
                Return CellAt(position.Column, Flat(position))
            End Get
        End Property

        Default Public ReadOnly Property Item(mRow As Integer, column As Integer, row As Integer) As Cell
            Get
                Return Item(New MPosition(mRow, column, row))
            End Get
        End Property

        Public ReadOnly Property ActiveCell As Cell
            Get
                Return CellAt(ActiveCol, ActiveRow)
            End Get
        End Property

        ''' <summary>The active cell; moving it raises EnteredCell, as the screens show the record entered (menu 03's office
        ''' editors follow the record the confirm button moves to).</summary>
        Public Property ActivePosition As MPosition
            Get
                Return ToMPosition(ActiveCol, ActiveRow)
            End Get
            Set(value As MPosition)
                CommitEdit()
                Dim before As MPosition = ActivePosition
                ActiveCol = Math.Max(0, Math.Min(value.Column, ColumnCount - 1))
                ActiveRow = Math.Max(0, Math.Min(Flat(value), RowCount - 1))
                EnsureVisible()
                Invalidate()
                If Not ActivePosition.Equals(before) Then OnEnteredCell()
            End Set
        End Property

        Public Property TopLeft As MPosition
            Get
                Return ToMPosition(FirstCol, FirstRow)
            End Get
            Set(value As MPosition)
                If value.Column = FirstCol AndAlso Flat(value) = FirstRow Then Return
                FirstCol = value.Column
                FirstRow = Flat(value)
                LayoutChanged()
                OnScrolled()
            End Set
        End Property

        Public ReadOnly Property BottomRight As MPosition
            Get
                Dim r = FirstRow
                While r + 1 < RowCount AndAlso CellBounds(FirstCol, r + 1).Bottom <= ClientSize.Height
                    r += 1
                End While
                Return ToMPosition(Math.Max(0, ColumnCount - 1), r)
            End Get
        End Property

        Public Sub KeyAction(action As MKeyAction)
            Select Case action.ToString()
                Case "ChangeLastEdit", "EndEdit", "Enter", "EditMoveFocus", "LeaveCell" : CommitEdit()
                Case "CancelEdit", "Cancel" : CancelEdit()
                Case "NextCell", "NextCellWithWrap" : MoveNext(True)
                Case "PrevCell", "PreviousCellWithWrap" : MoveNext(False)
                Case "PrevColumn" : MoveBy(-1, 0, MoveStatus.PrevCell)
                Case "Right", "RightCellOrFirstNextRow", "NextCellBySpreadSheetCompatibility", "TabOut" : MoveNext(True)
                Case "LeftCell", "PreviousCellBySpreadSheetCompatibility" : MoveNext(False)
                Case "Down", "NextRow", "MoveNextRow" : MoveBy(0, 1, MoveStatus.NextCell) ' over cells that can't be activated (a layout's blanks)
                Case "Up", "PreviousRow", "MovePreviousRow" : MoveBy(0, -1, MoveStatus.PrevCell)
                Case "MRowDown" : MoveTo(ActiveCol, ActiveRow + RowsPerRecord, MoveStatus.NextCell)
                Case "CellContentsClear" : ActiveCell.Value = Nothing
            End Select
        End Sub

        Public Overloads Sub Clear()
            ClearBlock(0, 0, ColumnCount - 1, RowCount - 1, DataTransferMode.All)
        End Sub

        Public Overloads Sub Clear(range As MRange)
            ClearBlock(range.LeftColumn, range.TopMRow * RowsPerRecord + range.TopRow, range.RightColumn, range.BottomMRow * RowsPerRecord + range.BottomRow, DataTransferMode.All)
        End Sub

        Public Sub Copy(range As MRange, target As MPosition)
            CopyBlock(Me, range.LeftColumn, range.TopMRow * RowsPerRecord + range.TopRow, range.RightColumn, range.BottomMRow * RowsPerRecord + range.BottomRow,
                      target.Column, Flat(target), DataTransferMode.All)
        End Sub

        Protected Overrides Function RowCaption(row As Integer) As String
            Return If(row Mod RowsPerRecord = 0, (row \ RowsPerRecord + 1).ToString(), "")
        End Function

        Protected Overrides Sub OnCellValueChanged(col As Integer, row As Integer)
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
            RaiseEvent CellNotify(Me, New MCellNotifyEventArgs(ToMPosition(col, row), CellNotifyEvents.ValueChanged))
        End Sub

        Protected Overrides Function OnLeavingCell(col As Integer, row As Integer, ByRef newCol As Integer, ByRef newRow As Integer, status As MoveStatus) As Boolean
            Dim e As New MLeaveCellEventArgs(ToMPosition(col, row), ToMPosition(newCol, newRow), status)
            RaiseEvent LeaveCell(Me, e)
            newCol = e.NewPosition.Column
            newRow = Flat(e.NewPosition)
            Return Not e.Cancel
        End Function

        Protected Overrides Sub OnEnteredCell()
            RaiseEvent EnteredCell(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnCellClicked(col As Integer, row As Integer, isDouble As Boolean)
            If isDouble Then
                RaiseEvent CellDoubleClick(Me, New MClickEventArgs(ToMPosition(col, row)))
            Else
                RaiseEvent CellClick(Me, New MClickEventArgs(ToMPosition(col, row)))
            End If
        End Sub

        Protected Overrides Function OnEnteringEdit(col As Integer, row As Integer) As Boolean
            Dim e As New EnterEditEventArgs(New Position(col, row))
            RaiseEvent EnterEdit(Me, e)
            Return Not e.Cancel
        End Function

        Friend Overrides Function TemplateEditor(col As Integer, row As Integer) As Editors.Editor
            Return _template.EditorAt(col, row Mod RowsPerRecord)
        End Function

        Friend Overrides Function TemplateCell(col As Integer, row As Integer) As CellData
            Dim d As CellData = Nothing
            _template.CellSettings.TryGetValue(CLng(row Mod RowsPerRecord) << 20 Or col, d)
            Return d
        End Function

        Friend Overrides Function TemplateRowHeight(row As Integer) As Integer
            Dim h As Integer
            Return If(_template.RowHeights.TryGetValue(row Mod RowsPerRecord, h), h, 20)
        End Function
    End Class

    ''' <summary>Workbook: holds sheets (as child controls) and shows the first; tabs to switch between them when ShowTabs.</summary>
    Partial Public Class WorkBook
        Inherits Panel

        Public Property AllowTabsResize As Boolean
        Public Property KeepHighlighted As Boolean
        Public Property ShowTabs As Boolean
        Public Property TabFont As Font
        Public Property TabStyle As TabStyle
        Public Property TabsAreaWidth As Integer
        Public Property ScrollBars As ScrollBars
        Public Property ScrollOnThumbTrack As ScrollOnThumbTrack
        Public Property ScrollBarStyle As ScrollBarStyle
        Public Property SyncFormula As Boolean
        Public Property SingleBorderColor As Color

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is SheetBase Then
                e.Control.Dock = DockStyle.Fill
                e.Control.Visible = Controls.OfType(Of SheetBase)().First() Is e.Control
            End If
        End Sub
    End Class

End Namespace
