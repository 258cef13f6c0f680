' Stand-in for the GrapeCity ElTabelle sheet library (GrapeCity.Win.ElTabelle): the grid both sheets share (cells, painting, editing, moving).

Namespace GrapeCity.Win.ElTabelle

    ''' <summary>Cell of a sheet: value, cell type (Editor), lock and colours.</summary>
    Partial Public Class Cell
        Private ReadOnly grid As SheetBase
        Private ReadOnly col As Integer
        Private ReadOnly rowIndex As Integer

        Friend Sub New(grid As SheetBase, column As Integer, row As Integer)
            Me.grid = grid
            Me.col = column
            Me.rowIndex = row
        End Sub

        Private ReadOnly Property Data As CellData
            Get
                Return grid.DataAt(col, rowIndex, True)
            End Get
        End Property

        Public Property Value As Object
            Get
                Return If(grid.DataAt(col, rowIndex, False)?.Value, Nothing)
            End Get
            Set(v As Object)
                grid.SetValue(col, rowIndex, v, False)
            End Set
        End Property

        ''' <summary>The text shown; setting it reads it as the cell type does typed text.</summary>
        Public Property Text As String
            Get
                Return grid.EffectiveEditor(col, rowIndex).DisplayText(Value)
            End Get
            Set(v As String)
                Dim parsed As Object = Nothing
                If grid.EffectiveEditor(col, rowIndex).TryParse(If(v, ""), parsed) Then grid.SetValue(col, rowIndex, parsed, False)
            End Set
        End Property

        Public Property Editor As Editors.Editor
            Get
                Return grid.EffectiveEditor(col, rowIndex)
            End Get
            Set(v As Editors.Editor)
                Data.Editor = v
                grid.Invalidate()
            End Set
        End Property

        Public Property Lock As Boolean
            Get
                Return grid.IsLocked(col, rowIndex)
            End Get
            Set(v As Boolean)
                Data.Lock = v
            End Set
        End Property

        Public Property CanActivate As Boolean
            Get
                Return If(grid.DataAt(col, rowIndex, False)?.CanActivate, True)
            End Get
            Set(v As Boolean)
                Data.CanActivate = v
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return If(grid.DataAt(col, rowIndex, False)?.BackColor, Color.Empty)
            End Get
            Set(v As Color)
                Data.BackColor = v
                grid.Invalidate()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return If(grid.DataAt(col, rowIndex, False)?.ForeColor, Color.Empty)
            End Get
            Set(v As Color)
                Data.ForeColor = v
                grid.Invalidate()
            End Set
        End Property

        ''' <summary>False greys the cell and keeps it from being edited.</summary>
        Public Property Enabled As Boolean
            Get
                Return If(grid.DataAt(col, rowIndex, False)?.Enabled, True)
            End Get
            Set(v As Boolean)
                Data.Enabled = v
                grid.Invalidate()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return If(grid.DataAt(col, rowIndex, False)?.Font, grid.Font)
            End Get
            Set(v As Font)
                Data.Font = v
                grid.Invalidate()
            End Set
        End Property

        Public Property ImeMode As ImeMode
            Get
                Return Editor.ImeMode
            End Get
            Set(v As ImeMode)
                Editor.ImeMode = v
            End Set
        End Property
    End Class

    ''' <summary>Column of a sheet: width, alignment, default cell type and lock.</summary>
    Public Class Column
        Friend Width_ As Integer = 64
        Private ReadOnly grid As SheetBase

        Friend Sub New(grid As SheetBase)
            Me.grid = grid
        End Sub

        Public Property Width As Integer
            Get
                Return If(Hidden, 0, Width_)
            End Get
            Set(v As Integer)
                Width_ = v
                grid.Invalidate()
            End Set
        End Property

        Public Property Hidden As Boolean
        Public Property Lock As Boolean
        Public Property Editor As Editors.Editor
        Public Property AlignHorizontal As AlignHorizontal
        Public Property Caption As String = ""
    End Class

    Public Class Row
        Private ReadOnly grid As SheetBase
        Private _height As Integer = 20
        Private _backColor As Color = Color.Empty

        Friend Sub New(grid As SheetBase)
            Me.grid = grid
        End Sub

        Public Property Height As Integer
            Get
                Return _height
            End Get
            Set(v As Integer)
                _height = v
                grid.Invalidate()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(v As Color)
                _backColor = v
                grid.Invalidate()
            End Set
        End Property

        Public Property Lock As Boolean
        Public Property Caption As String = ""
    End Class

    Public Class ColumnCollection
        Private ReadOnly grid As SheetBase

        Friend Sub New(grid As SheetBase)
            Me.grid = grid
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                Return grid.ColumnAt(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return grid.ColumnCount
            End Get
        End Property
    End Class

    Public Class RowCollection
        Private ReadOnly grid As SheetBase

        Friend Sub New(grid As SheetBase)
            Me.grid = grid
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Row
            Get
                Return grid.RowAt(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return grid.RowCount
            End Get
        End Property

        Public Sub SetAllRowsHeight(height As Integer)
            For i = 0 To grid.RowCount - 1
                grid.RowAt(i).Height = height
            Next
        End Sub
    End Class

    ''' <summary>Header (or footer) band of a sheet: its captions, shown when Visible.</summary>
    Partial Public Class HeaderBand
        Private ReadOnly captions As New Dictionary(Of Long, HeaderCell)

        Public Property Visible As Boolean
        Public Property Highlight As Boolean
        Public Property AllowResize As DirectionMode
        Public Property MaxMHeaders As Integer
        Public Property MaxMFooters As Integer
        ''' <summary>Widths of a row header's columns (a layout's headings may take several: caption (row, column)).</summary>
        Friend Property Widths As Integer() = {36}

        Default Public ReadOnly Property Item(index As Integer) As HeaderCell
            Get
                Return Item(index, 0)
            End Get
        End Property

        ''' <summary>Header cell of a band with several rows.</summary>
        Default Public ReadOnly Property Item(index As Integer, row As Integer) As HeaderCell
            Get
                Dim key = CLng(row) << 20 Or index
                If Not captions.ContainsKey(key) Then captions(key) = New HeaderCell()
                Return captions(key)
            End Get
        End Property
    End Class

    Public Class HeaderCell
        Public Property Caption As String = ""
    End Class

    ''' <summary>
    ''' The grid: cells addressed by (column, row), drawn with grid lines, moved over with the arrow, Tab and Enter keys and the mouse,
    ''' edited in a text box laid over the active cell (typing, F2, Enter on a cell being edited commits, Escape cancels).
    ''' Locked cells of a protected sheet and read-only cell types can't be edited.
    ''' </summary>
    Public MustInherit Class SheetBase
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly cells As New Dictionary(Of Long, CellData)
        Private ReadOnly columnList As New List(Of Column)
        Private ReadOnly rowList As New List(Of Row)
        Private ReadOnly defaultEditor As New Editors.TextEditor()
        Private ReadOnly editBox As New TextBox() With {.BorderStyle = BorderStyle.None, .Visible = False}
        Private ReadOnly vScroll As New VScrollBar() With {.Visible = False}
        Private _redraw As Boolean = True
        Private editingCell As Editors.Editor
        Private leavingCell As Boolean
        Private leavingByKey As Boolean
        Private keysHandled As Integer

        Friend ActiveCol As Integer
        Friend ActiveRow As Integer
        Friend FirstCol As Integer
        Friend FirstRow As Integer

        Public ReadOnly Property ColumnHeaders As New HeaderBand()
        Public ReadOnly Property RowHeaders As New HeaderBand()
        Public ReadOnly Property ColumnFooters As New HeaderBand()
        Public ReadOnly Property RowFooters As New HeaderBand()

        Public Property Protect As Boolean = True
        Public Property EditType As EditType
        Public Property ExitOnArrows As Boolean
        Public Property HighlightEditText As Boolean
        Public Property KeepHighlighted As Boolean
        Public Property SelectableArea As SelectableArea
        Public Property SelectionType As SelectionType
        Public Property ScrollBars As ScrollBars = ScrollBars.Both
        Public Property BorderStyle As BorderStyle = BorderStyle.FixedSingle
        Public Property ScrollOnThumbTrack As ScrollOnThumbTrack
        Public Property ScrollBarStyle As ScrollBarStyle
        Public Property VScrollUnit As VScrollUnit
        Public Property VScrollCount As Integer
        Public Property FreezeLine As GridLine
        Public Property ActiveBorder As BorderLine
        Public Property GrayAreaColor As Color = SystemColors.AppWorkspace
        Public Property FocusBackColor As Color = Color.Empty
        Public Property HighlightColor As Color = SystemColors.Highlight
        Public Property AutoScroll As Boolean
        ''' <summary>
        ''' This stub stores the value but never reads it. Columns left of FreezeColumns scroll out
        ''' of view with the rest once FirstCol moves, unlike the library's sheet, which keeps
        ''' frozen columns in place.
        ''' </summary>
        Public Property FreezeColumns As Integer

        ''' <summary>True once the user changed a cell; callers reset it.</summary>
        Public Property Modified As Boolean

        Public Sub New()
            SetStyle(ControlStyles.Selectable Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = SystemColors.Window
            Controls.Add(editBox)
            Controls.Add(vScroll)
            AddHandler editBox.KeyDown, AddressOf EditBoxKeyDown
            AddHandler editBox.Leave, Sub() CommitEdit()
            AddHandler vScroll.ValueChanged, Sub()
                                                 Dim moved = FirstRow <> vScroll.Value
                                                 FirstRow = vScroll.Value
                                                 PlaceEditBox()
                                                 Invalidate()
                                                 If moved Then OnScrolled()
                                             End Sub
        End Sub

#Region "Size and cells"

        Friend ReadOnly Property ColumnCount As Integer
            Get
                Return columnList.Count
            End Get
        End Property

        Friend ReadOnly Property RowCount As Integer
            Get
                Return rowList.Count
            End Get
        End Property

        Protected Sub SetColumnCount(count As Integer)
            While columnList.Count < count
                columnList.Add(New Column(Me))
            End While
            If columnList.Count > count Then columnList.RemoveRange(count, columnList.Count - count)
            ActiveCol = Math.Max(0, Math.Min(ActiveCol, count - 1))
            LayoutChanged()
        End Sub

        Protected Sub SetRowCount(count As Integer)
            While rowList.Count < count
                rowList.Add(New Row(Me) With {.Height = TemplateRowHeight(rowList.Count)})
            End While
            If rowList.Count > count Then rowList.RemoveRange(count, rowList.Count - count)
            ActiveRow = Math.Max(0, Math.Min(ActiveRow, count - 1))
            LayoutChanged()
        End Sub

        ''' <summary>True when the designer gave no layout (Data = Nothing): the sheet then grows to hold the columns, rows and cells the page addresses.</summary>
        Friend LayoutMissing As Boolean

        Private Sub GrowTo(col As Integer, row As Integer)
            If Not LayoutMissing Then Return
            If col >= ColumnCount Then SetColumnCount(col + 1)
            If row >= RowCount Then SetRowCount(row + 1)
        End Sub

        ''' <summary>Moves every cell to the row map gives it and sets the row count (a multi-row sheet whose records got more rows).</summary>
        Friend Sub RemapRows(map As Func(Of Integer, Integer), count As Integer)
            Dim moved = cells.ToList()
            cells.Clear()
            For Each kv In moved
                cells(Key(CInt(kv.Key And &HFFFFF), map(CInt(kv.Key >> 20)))) = kv.Value
            Next
            SetRowCount(count)
        End Sub

        Friend Function ColumnAt(index As Integer) As Column
            GrowTo(index, -1)
            Return columnList(index)
        End Function

        Friend Function RowAt(index As Integer) As Row
            GrowTo(-1, index)
            Return rowList(index)
        End Function

        Private Shared Function Key(col As Integer, row As Integer) As Long
            Return CLng(row) << 20 Or col
        End Function

        Friend Function DataAt(col As Integer, row As Integer, create As Boolean) As CellData
            Dim d As CellData = Nothing
            If Not cells.TryGetValue(Key(col, row), d) Then
                d = TemplateCell(col, row)?.Copy() ' a record's cell starts as its layout has it
                If d Is Nothing AndAlso create Then d = New CellData()
                If d IsNot Nothing Then cells(Key(col, row)) = d
            End If
            Return d
        End Function

        Friend Function CellAt(col As Integer, row As Integer) As Cell
            If col >= 0 AndAlso row >= 0 Then GrowTo(col, row)
            If col < 0 OrElse row < 0 OrElse col >= ColumnCount OrElse row >= RowCount Then Throw New ArgumentOutOfRangeException(NameOf(col), String.Format("No cell ({0}, {1}).", col, row))
            Return New Cell(Me, col, row)
        End Function

        Friend Function EffectiveEditor(col As Integer, row As Integer) As Editors.Editor
            Dim d = DataAt(col, row, False)
            If d IsNot Nothing AndAlso d.Editor IsNot Nothing Then Return d.Editor
            If col < ColumnCount AndAlso columnList(col).Editor IsNot Nothing Then Return columnList(col).Editor
            Return If(TemplateEditor(col, row), defaultEditor)
        End Function

        ''' <summary>Cell type the layout of a record gives the cell, if any.</summary>
        Friend Overridable Function TemplateEditor(col As Integer, row As Integer) As Editors.Editor
            Return Nothing
        End Function

        ''' <summary>Lock, NoActivate, value and span the layout of a record gives the cell, if any (the cell takes a copy).</summary>
        Friend Overridable Function TemplateCell(col As Integer, row As Integer) As CellData
            Return Nothing
        End Function

        ''' <summary>Height the layout of a record gives a new row.</summary>
        Friend Overridable Function TemplateRowHeight(row As Integer) As Integer
            Return 20
        End Function

        Friend Function IsLocked(col As Integer, row As Integer) As Boolean
            Dim d = DataAt(col, row, False)
            Return (d IsNot Nothing AndAlso d.Lock) OrElse (col < ColumnCount AndAlso columnList(col).Lock) OrElse (row < RowCount AndAlso rowList(row).Lock)
        End Function

        Friend Function CanEdit(col As Integer, row As Integer) As Boolean
            If col < 0 OrElse row < 0 OrElse col >= ColumnCount OrElse row >= RowCount Then Return False
            If Protect AndAlso IsLocked(col, row) Then Return False
            Dim d = DataAt(col, row, False)
            If d IsNot Nothing AndAlso (Not d.CanActivate OrElse Not d.Enabled) Then Return False
            Return Not EffectiveEditor(col, row).ReadOnly
        End Function

        Friend Sub SetValue(col As Integer, row As Integer, value As Object, byUser As Boolean)
            If IsDBNull(value) Then value = Nothing
            Dim d = DataAt(col, row, value IsNot Nothing)
            If d Is Nothing OrElse Object.Equals(d.Value, value) Then Return
            d.Value = value
            If byUser Then
                Modified = True
                OnCellValueChanged(col, row)
            End If
            If _redraw Then Invalidate()
        End Sub

        ''' <summary>Raised after the user changed a cell (ValueChanged, CellNotify in the sheets).</summary>
        Protected MustOverride Sub OnCellValueChanged(col As Integer, row As Integer)

        ''' <summary>Asks before the active cell moves; False keeps it where it is.</summary>
        Protected MustOverride Function OnLeavingCell(col As Integer, row As Integer, ByRef newCol As Integer, ByRef newRow As Integer, status As MoveStatus) As Boolean

        Protected MustOverride Sub OnEnteredCell()

        Protected MustOverride Sub OnCellClicked(col As Integer, row As Integer, isDouble As Boolean)

        Protected MustOverride Function OnEnteringEdit(col As Integer, row As Integer) As Boolean

#End Region

#Region "Block operations"

        ''' <summary>Empties the cells of the block; the Format-like modes take back the colours instead of the values. A cell keeps its
        ''' type: the pages clear a sheet with All and then type into, copy or cast its cells' editors.</summary>
        Friend Sub ClearBlock(left As Integer, top As Integer, right As Integer, bottom As Integer, mode As DataTransferMode)
            For r = top To Math.Min(bottom, RowCount - 1)
                For c = left To Math.Min(right, ColumnCount - 1)
                    Dim d = DataAt(c, r, False)
                    If d Is Nothing Then Continue For
                    If CopiesValue(mode) Then d.Value = TemplateCell(c, r)?.Value ' a record's cells go back to its layout's values
                    If CopiesFormat(mode) Then
                        d.BackColor = Color.Empty : d.ForeColor = Color.Empty
                    End If
                Next
            Next
            Invalidate()
        End Sub

        ''' <summary>Copies a block of source to (toCol, toRow): values, cell types and states as the mode says; Move also empties the source.</summary>
        Friend Sub CopyBlock(source As SheetBase, left As Integer, top As Integer, right As Integer, bottom As Integer, toCol As Integer, toRow As Integer, mode As DataTransferMode)
            Dim copies As New List(Of Tuple(Of Integer, Integer, CellData))
            For r = top To bottom
                For c = left To right
                    Dim d = source.DataAt(c, r, False)
                    copies.Add(Tuple.Create(toCol + c - left, toRow + r - top, If(d Is Nothing, New CellData(), d.Copy())))
                Next
            Next
            If mode = DataTransferMode.Move Then source.ClearBlock(left, top, right, bottom, DataTransferMode.All)
            For Each t In copies
                If t.Item1 >= ColumnCount OrElse t.Item2 >= RowCount Then Continue For
                Dim target = DataAt(t.Item1, t.Item2, True)
                If CopiesValue(mode) Then target.Value = t.Item3.Value
                If CopiesFormat(mode) Then
                    target.Editor = t.Item3.Editor : target.Lock = t.Item3.Lock : target.CanActivate = t.Item3.CanActivate
                    target.Enabled = t.Item3.Enabled : target.Font = t.Item3.Font
                    target.BackColor = t.Item3.BackColor : target.ForeColor = t.Item3.ForeColor
                    target.Border = t.Item3.Border : target.BorderColor = t.Item3.BorderColor : target.Span = t.Item3.Span
                End If
            Next
            Invalidate()
        End Sub

        Private Shared Function CopiesValue(mode As DataTransferMode) As Boolean
            Dim name = mode.ToString()
            Return Not ((name.StartsWith("Format") AndAlso name <> "Formatted") OrElse name = "Style")
        End Function

        Private Shared Function CopiesFormat(mode As DataTransferMode) As Boolean
            Dim name = mode.ToString()
            Return Not (name.StartsWith("Value") OrElse name.StartsWith("Data") OrElse name = "Text" OrElse name = "Cells" OrElse name = "CellContents" OrElse name = "Formatted" OrElse name.StartsWith("Formula"))
        End Function

        Friend Sub InsertRowAt(row As Integer)
            ShiftCells(Function(c, r) If(r >= row, Tuple.Create(c, r + 1), Tuple.Create(c, r)))
            rowList.Insert(Math.Min(row, rowList.Count), New Row(Me))
            LayoutChanged()
        End Sub

        Friend Sub RemoveColumnsAt(col As Integer, count As Integer)
            ShiftCells(Function(c, r) If(c >= col + count, Tuple.Create(c - count, r), If(c >= col, Nothing, Tuple.Create(c, r))))
            columnList.RemoveRange(col, Math.Min(count, columnList.Count - col))
            LayoutChanged()
        End Sub

        Private Sub ShiftCells(map As Func(Of Integer, Integer, Tuple(Of Integer, Integer)))
            Dim moved = cells.ToList()
            cells.Clear()
            For Each kv In moved
                Dim target = map(CInt(kv.Key And &HFFFFF), CInt(kv.Key >> 20))
                If target IsNot Nothing Then cells(Key(target.Item1, target.Item2)) = kv.Value
            Next
        End Sub

        ''' <summary>Sorts rows by the enabled keys; empty values go last.</summary>
        Friend Sub SortRows(keys As SortItem())
            Dim active = keys.Where(Function(k) k IsNot Nothing AndAlso k.Enabled).ToList()
            Dim order = Enumerable.Range(0, RowCount).ToList()
            order.Sort(Function(a, b)
                           For Each k In active
                               Dim va = DataAt(k.Column, a, False)?.Value
                               Dim vb = DataAt(k.Column, b, False)?.Value
                               Dim cmp = If(va Is Nothing, If(vb Is Nothing, 0, 1), If(vb Is Nothing, -1, Comparer.Default.Compare(va, vb)))
                               If k.Order = SortOrder.Descending Then cmp = -cmp
                               If cmp <> 0 Then Return cmp
                           Next
                           Return a.CompareTo(b)
                       End Function)
            Dim newIndex = New Integer(RowCount - 1) {}
            For i = 0 To order.Count - 1
                newIndex(order(i)) = i
            Next
            ShiftCells(Function(c, r) Tuple.Create(c, If(r < newIndex.Length, newIndex(r), r)))
            Invalidate()
        End Sub

        Friend Sub SetBorderBlock(left As Integer, top As Integer, right As Integer, bottom As Integer, line As BorderLine, which As Borders)
            For r = top To bottom
                For c = left To right
                    Dim d = DataAt(c, r, True)
                    d.Border = which
                    d.BorderColor = If(line Is Nothing OrElse line.Color = Color.Empty, ForeColor, line.Color)
                Next
            Next
            Invalidate()
        End Sub

        ''' <summary>Tab-separated text of a block, as put on the clipboard.</summary>
        Friend Function BlockText(left As Integer, top As Integer, right As Integer, bottom As Integer) As String
            Dim lines As New List(Of String)
            For r = top To bottom
                lines.Add(String.Join(vbTab, Enumerable.Range(left, right - left + 1).Select(Function(c) EffectiveEditor(c, r).DisplayText(DataAt(c, r, False)?.Value))))
            Next
            Return String.Join(vbCrLf, lines)
        End Function

#End Region

#Region "Moving and editing"

        ''' <summary>Moves the active cell, asking the sheet first; False when it stayed.</summary>
        Friend Function MoveTo(col As Integer, row As Integer, status As MoveStatus) As Boolean
            If ColumnCount = 0 OrElse RowCount = 0 Then Return False
            col = Math.Max(0, Math.Min(col, ColumnCount - 1))
            row = Math.Max(0, Math.Min(row, RowCount - 1))
            Dim byKey = keysHandled > 0 OrElse editBox.Focused
            If Not CommitEdit() Then Return False
            If col = ActiveCol AndAlso row = ActiveRow Then Return True
            ' While the sheet's own LeaveCell handler runs, its move is under way: a move the page makes there (16(1) and 16(2) commit
            ' the typed cell by a KeyAction move before they read their sheets) is not made and raises no LeaveCell anew.
            If leavingCell Then Return False
            leavingCell = True
            leavingByKey = byKey
            Try
                If Not OnLeavingCell(ActiveCol, ActiveRow, col, row, status) Then Return False
            Finally
                leavingCell = False
                leavingByKey = False
            End Try
            col = Math.Max(0, Math.Min(col, ColumnCount - 1))
            row = Math.Max(0, Math.Min(row, RowCount - 1))
            ' LeaveCell kept the active cell (a guide's key close): it was neither left nor is it entered anew.
            If col = ActiveCol AndAlso row = ActiveRow Then Return True
            ActiveCol = col
            ActiveRow = row
            EnsureVisible()
            Invalidate()
            OnEnteredCell()
            Return True
        End Function

        ''' <summary>An arrow key's move: to the nearest cell that way that can be activated (a layout's headings and blanks
        ''' can't); none, the active cell stays.</summary>
        Friend Sub MoveBy(dc As Integer, dr As Integer, status As MoveStatus)
            Dim c = ActiveCol + dc, r = ActiveRow + dr
            While c >= 0 AndAlso r >= 0 AndAlso c < ColumnCount AndAlso r < RowCount
                Dim d = DataAt(c, r, False)
                If (d Is Nothing OrElse d.CanActivate) AndAlso ColumnAt(c).Width > 0 Then MoveTo(c, r, status) : Return
                c += dc : r += dr
            End While
        End Sub

        ''' <summary>Next (or previous) cell that can be activated, row by row; False at the end of the sheet.</summary>
        Friend Function MoveNext(forward As Boolean) As Boolean
            Dim c = ActiveCol, r = ActiveRow
            Do
                c += If(forward, 1, -1)
                If c >= ColumnCount Then c = 0 : r += 1
                If c < 0 Then c = ColumnCount - 1 : r -= 1
                If r < 0 OrElse r >= RowCount Then Return False
                Dim d = DataAt(c, r, False)
                If (d Is Nothing OrElse d.CanActivate) AndAlso ColumnAt(c).Width > 0 Then Exit Do
            Loop
            Return MoveTo(c, r, If(forward, MoveStatus.NextCell, MoveStatus.PrevCell))
        End Function

        Friend Sub BeginEdit(initialText As String)
            If editBox.Visible OrElse Not CanEdit(ActiveCol, ActiveRow) Then Return
            If Not OnEnteringEdit(ActiveCol, ActiveRow) Then Return
            editingCell = EffectiveEditor(ActiveCol, ActiveRow)
            editingCell.EditBox = editBox
            editBox.Font = Font
            editBox.ImeMode = editingCell.ImeMode
            editBox.MaxLength = If(editingCell.MaxLength > 0, editingCell.MaxLength, 32767)
            editBox.TextAlign = If(editingCell.IsRightAligned, HorizontalAlignment.Right, HorizontalAlignment.Left)
            editBox.Text = If(initialText, editingCell.EditText(DataAt(ActiveCol, ActiveRow, False)?.Value))
            PlaceEditBox()
            editBox.Visible = True
            editBox.Focus()
            If initialText Is Nothing AndAlso HighlightEditText Then editBox.SelectAll() Else editBox.SelectionStart = editBox.TextLength
        End Sub

        ''' <summary>Reads the edit box into the active cell; False (and the edit stays open) when the text is no value of the cell type.</summary>
        Friend Function CommitEdit() As Boolean
            If Not editBox.Visible Then Return True
            Dim value As Object = Nothing
            If Not editingCell.TryParse(editBox.Text, value) Then
                System.Media.SystemSounds.Beep.Play()
                Return False
            End If
            EndEdit()
            SetValue(ActiveCol, ActiveRow, value, True)
            Return True
        End Function

        Friend Sub CancelEdit()
            If editBox.Visible Then EndEdit()
        End Sub

        Private Sub EndEdit()
            Dim hadFocus = editBox.Focused
            editingCell.EditBox = Nothing
            editingCell = Nothing
            editBox.Visible = False
            If hadFocus OrElse ContainsFocus Then Focus()
            OnLeftEdit(ActiveCol, ActiveRow)
        End Sub

        ''' <summary>After the edit box of a cell has closed.</summary>
        Protected Overridable Sub OnLeftEdit(col As Integer, row As Integer)
        End Sub

        Private Sub EditBoxKeyDown(sender As Object, e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Escape
                    CancelEdit()
                    e.Handled = True
                Case Keys.Up, Keys.Down
                    e.Handled = True
                    If CommitEdit() Then MoveTo(ActiveCol, ActiveRow + If(e.KeyCode = Keys.Down, 1, -1), MoveStatus.NextCell)
            End Select
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Escape
                    Return True
            End Select
            Return MyBase.IsInputKey(keyData)
        End Function

        ''' <summary>Enter and Tab (with Shift: backwards) are raised as KeyDown first, as on the library's sheet; a handler that
        ''' sets Handled keeps the sheet's own move (ProcessMoveKey).</summary>
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            Select Case keyData
                Case Keys.Enter, Keys.Tab, Keys.Enter Or Keys.Shift, Keys.Tab Or Keys.Shift
                    Dim e As New KeyEventArgs(keyData)
                    keysHandled += 1
                    Try
                        OnKeyDown(e)
                        If e.Handled OrElse ProcessMoveKey(keyData) Then Return True
                    Finally
                        keysHandled -= 1
                    End Try
            End Select
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        ''' <summary>The sheet's own move on Enter and Tab: commit the edit and move to the next cell; past the last cell
        ''' (False) the focus leaves the sheet.</summary>
        Protected Overridable Function ProcessMoveKey(keyData As Keys) As Boolean
            If Not CommitEdit() Then Return True
            Return MoveNext((keyData And Keys.Shift) <> Keys.Shift)
        End Function

        ''' <summary>A key's move to (col, row): LeaveCell (which may keep the active cell) and EnteredCell are raised.</summary>
        Protected Function MoveToCell(col As Integer, row As Integer, forward As Boolean) As Boolean
            Return MoveTo(col, row, If(forward, MoveStatus.NextCell, MoveStatus.PrevCell))
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            keysHandled += 1
            Try
                KeyDownMoves(e)
            Finally
                keysHandled -= 1
            End Try
        End Sub

        Private Sub KeyDownMoves(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Return
            Select Case e.KeyCode
                Case Keys.Left : MoveBy(-1, 0, MoveStatus.PrevCell)
                Case Keys.Right : MoveBy(1, 0, MoveStatus.NextCell)
                Case Keys.Up : MoveBy(0, -1, MoveStatus.PrevCell)
                Case Keys.Down : MoveBy(0, 1, MoveStatus.NextCell)
                Case Keys.F2 : BeginEdit(Nothing)
                Case Keys.Delete
                    If CanEdit(ActiveCol, ActiveRow) Then SetValue(ActiveCol, ActiveRow, Nothing, True)
                Case Keys.Space
                    If ToggleCheckBox(ActiveCol, ActiveRow) Then e.SuppressKeyPress = True
                Case Else
                    Return
            End Select
            e.Handled = True
        End Sub

        ''' <summary>Ticks a check box cell that can be edited, or takes its tick off; False when the cell is no such cell.</summary>
        Private Function ToggleCheckBox(c As Integer, r As Integer) As Boolean
            If Not (TypeOf EffectiveEditor(c, r) Is Editors.CheckBoxEditor AndAlso CanEdit(c, r)) Then Return False
            Dim v = DataAt(c, r, False)?.Value
            SetValue(c, r, Not (v IsNot Nothing AndAlso CBool(v)), True)
            Return True
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Return
            If TypeOf EffectiveEditor(ActiveCol, ActiveRow) Is Editors.CheckBoxEditor Then Return
            BeginEdit(e.KeyChar.ToString())
            e.Handled = True
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Dim c, r As Integer
            If HitTest(e.Location, c, r) Then
                If MoveTo(c, r, MoveStatus.MouseClick) Then
                    ' A click on a check box ticks it or takes the tick off, as Space does.
                    ToggleCheckBox(c, r)
                    OnCellClicked(c, r, False)
                End If
            End If
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim c, r As Integer
            If Not IsDisposed AndAlso HitTest(e.Location, c, r) AndAlso c = ActiveCol AndAlso r = ActiveRow Then
                OnCellClicked(c, r, True)
                BeginEdit(Nothing)
            End If
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If vScroll.Visible Then vScroll.Value = Math.Max(vScroll.Minimum, Math.Min(vScroll.Maximum - vScroll.LargeChange + 1, vScroll.Value - Math.Sign(e.Delta) * 3))
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            CommitEdit()
            MyBase.OnLeave(e)
        End Sub

        ''' <summary>The sheet itself holds the focus. While a key's move (the sheet's key handlers' and a typed cell's) asks LeaveCell,
        ''' the cell's editor counts as holding the keyboard; a mouse click's move gives the sheet the focus first.</summary>
        Public Shadows ReadOnly Property Focused As Boolean
            Get
                Return MyBase.Focused AndAlso Not leavingByKey
            End Get
        End Property

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Invalidate()
        End Sub

#End Region

#Region "Layout and painting"

        ''' <summary>False stops painting until set True again.</summary>
        Public Property Redraw As Boolean
            Get
                Return _redraw
            End Get
            Set(value As Boolean)
                _redraw = value
                If value Then
                    LayoutChanged()
                    Invalidate()
                End If
            End Set
        End Property

        Private ReadOnly Property HeaderHeight As Integer
            Get
                Return If(ColumnHeaders.Visible, 20 + 17 * columnList.Select(Function(c) c.Caption.Split(ChrW(10)).Length - 1).DefaultIfEmpty(0).Max(), 0) ' captions of n lines: a band n lines high
            End Get
        End Property

        Private ReadOnly Property HeaderWidth As Integer
            Get
                Return If(RowHeaders.Visible, RowHeaders.Widths.Sum(), 0)
            End Get
        End Property

        Friend Function CellBounds(col As Integer, row As Integer) As Rectangle
            Dim x = HeaderWidth, y = HeaderHeight
            If col < FirstCol OrElse row < FirstRow Then Return Rectangle.Empty
            For c = FirstCol To col - 1
                x += columnList(c).Width
            Next
            For r = FirstRow To row - 1
                y += rowList(r).Height
            Next
            Return New Rectangle(x, y, SpanWidth(col, SpanOf(col, row)), rowList(row).Height)
        End Function

        ''' <summary>Columns the cell covers (1 unless the layout gives it a span).</summary>
        Private Function SpanOf(col As Integer, row As Integer) As Integer
            Dim d = DataAt(col, row, False)
            Return If(d Is Nothing, 1, Math.Max(1, Math.Min(d.Span, ColumnCount - col)))
        End Function

        Private Function SpanWidth(col As Integer, count As Integer) As Integer
            Return Enumerable.Range(col, count).Sum(Function(c) columnList(c).Width)
        End Function

        ''' <summary>The cell whose span covers (col, row), else col itself.</summary>
        Private Function SpanAnchor(col As Integer, row As Integer) As Integer
            For a = col - 1 To 0 Step -1
                If a + SpanOf(a, row) > col Then Return a
            Next
            Return col
        End Function

        Private Function HitTest(p As Point, ByRef col As Integer, ByRef row As Integer) As Boolean
            Dim x = HeaderWidth, y = HeaderHeight
            col = -1 : row = -1
            For c = FirstCol To ColumnCount - 1
                If p.X >= x AndAlso p.X < x + columnList(c).Width Then col = c : Exit For
                x += columnList(c).Width
            Next
            For r = FirstRow To RowCount - 1
                If p.Y >= y AndAlso p.Y < y + rowList(r).Height Then row = r : Exit For
                y += rowList(r).Height
            Next
            If col >= 0 AndAlso row >= 0 Then col = SpanAnchor(col, row)
            Return col >= 0 AndAlso row >= 0
        End Function

        Private Function VisibleRowCount() As Integer
            Dim y = HeaderHeight, n = 0
            For r = FirstRow To RowCount - 1
                y += rowList(r).Height
                If y > ClientSize.Height Then Exit For
                n += 1
            Next
            Return Math.Max(1, n)
        End Function

        Friend Sub EnsureVisible()
            Dim top = FirstRow
            If ActiveRow < FirstRow Then FirstRow = ActiveRow
            While ActiveRow >= FirstRow + VisibleRowCount() AndAlso FirstRow < ActiveRow
                FirstRow += 1
            End While
            If ActiveCol < FirstCol Then FirstCol = ActiveCol
            While FirstCol < ActiveCol AndAlso CellBounds(ActiveCol, ActiveRow).Right > ClientSize.Width - If(vScroll.Visible, vScroll.Width, 0)
                FirstCol += 1
            End While
            SyncScrollBar()
            If FirstRow <> top Then OnScrolled()
        End Sub

        ''' <summary>Raised when the shown cells scroll: by the user's scroll bar, a move of the active cell or TopLeft (the pages
        ''' keep a sheet of totals beside on the same rows).</summary>
        Public Event Scroll As EventHandler

        Protected Sub OnScrolled()
            RaiseEvent Scroll(Me, EventArgs.Empty)
        End Sub

        Friend Sub LayoutChanged()
            If Not _redraw Then Return
            FirstRow = Math.Max(0, Math.Min(FirstRow, RowCount - 1))
            FirstCol = Math.Max(0, Math.Min(FirstCol, ColumnCount - 1))
            SyncScrollBar()
            Invalidate()
        End Sub

        Private Sub SyncScrollBar()
            Dim total = HeaderHeight + rowList.Sum(Function(r) r.Height)
            ' The ScrollBars setting only decides whether the vertical bar may appear here: no
            ' horizontal bar is ever made, even with Both or Horizontal, unlike the library's
            ' sheet, which gives one. Columns past the right edge come into view only as the
            ' active cell moves (EnsureVisible).
            Dim show = total > ClientSize.Height AndAlso (ScrollBars = ScrollBars.Vertical OrElse ScrollBars = ScrollBars.Both)
            vScroll.SetBounds(ClientSize.Width - SystemInformation.VerticalScrollBarWidth, 0, SystemInformation.VerticalScrollBarWidth, ClientSize.Height)
            vScroll.Visible = show
            If show Then
                vScroll.Maximum = Math.Max(0, RowCount - 1)
                vScroll.LargeChange = VisibleRowCount()
                vScroll.Value = Math.Max(0, Math.Min(FirstRow, vScroll.Maximum))
            End If
        End Sub

        Private Sub PlaceEditBox()
            If Not editBox.Visible AndAlso editingCell Is Nothing Then Return
            Dim r = CellBounds(ActiveCol, ActiveRow)
            editBox.SetBounds(r.X + 2, r.Y + Math.Max(1, (r.Height - editBox.PreferredHeight) \ 2), Math.Max(8, r.Width - 4), Math.Min(r.Height - 2, editBox.PreferredHeight))
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            LayoutChanged()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Not _redraw Then Return
            Dim g = e.Graphics
            g.Clear(GrayAreaColor)
            Dim gridPen As New Pen(Color.FromArgb(208, 208, 208))
            Dim y = HeaderHeight
            If ColumnHeaders.Visible Then PaintColumnHeaders(g)
            For r = FirstRow To RowCount - 1
                If y > ClientSize.Height Then Exit For
                Dim x = HeaderWidth
                Dim h = rowList(r).Height
                If RowHeaders.Visible Then
                    Dim hx = 0
                    For i = 0 To RowHeaders.Widths.Length - 1
                        Dim hr As New Rectangle(hx, y, RowHeaders.Widths(i), h)
                        g.FillRectangle(SystemBrushes.Control, hr)
                        g.DrawRectangle(SystemPens.ControlDark, hr)
                        ' One column: the row's caption or number, centred; several (a layout's headings): each column's caption,
                        ' wrapped where the row has the height of two lines.
                        If RowHeaders.Widths.Length = 1 Then
                            TextRenderer.DrawText(g, RowCaption(r), Font, hr, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                        Else
                            TextRenderer.DrawText(g, RowHeaders(r, i).Caption, Font, Rectangle.Inflate(hr, -2, 0), SystemColors.ControlText, TextFormatFlags.VerticalCenter Or If(h >= 2 * Font.Height, TextFormatFlags.WordBreak, TextFormatFlags.SingleLine) Or TextFormatFlags.EndEllipsis Or If(i = 0, TextFormatFlags.HorizontalCenter, TextFormatFlags.Left))
                        End If
                        hx += RowHeaders.Widths(i)
                    Next
                End If
                Dim c = FirstCol
                While c < ColumnCount AndAlso x <= ClientSize.Width
                    Dim n = SpanOf(c, r)
                    Dim w = SpanWidth(c, n)
                    If w > 0 Then PaintCell(g, gridPen, c, r, New Rectangle(x, y, w, h))
                    x += w : c += n
                End While
                y += h
            Next
            gridPen.Dispose()
            If BorderStyle <> BorderStyle.None Then ControlPaint.DrawBorder(g, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            MyBase.OnPaint(e)
        End Sub

        Private Sub PaintColumnHeaders(g As Graphics)
            Dim x = HeaderWidth
            For c = FirstCol To ColumnCount - 1
                If columnList(c).Width = 0 Then Continue For ' a hidden column draws no caption over its neighbours
                Dim hr As New Rectangle(x, 0, columnList(c).Width, HeaderHeight)
                g.FillRectangle(SystemBrushes.Control, hr)
                g.DrawRectangle(SystemPens.ControlDark, hr)
                Dim caption = If(ColumnHeaders(c).Caption <> "", ColumnHeaders(c).Caption, columnList(c).Caption)
                TextRenderer.DrawText(g, caption, Font, hr, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                x += columnList(c).Width
            Next
        End Sub

        Protected Overridable Function RowCaption(row As Integer) As String
            Return If(RowHeaders(row).Caption <> "", RowHeaders(row).Caption, (row + 1).ToString())
        End Function

        Private Sub PaintCell(g As Graphics, gridPen As Pen, c As Integer, r As Integer, rect As Rectangle)
            Dim d = DataAt(c, r, False)
            Dim back = If(d IsNot Nothing AndAlso d.BackColor <> Color.Empty, d.BackColor, If(rowList(r).BackColor <> Color.Empty, rowList(r).BackColor, BackColor))
            If d IsNot Nothing AndAlso Not d.Enabled AndAlso d.DisabledBackColor <> Color.Empty Then back = d.DisabledBackColor
            Dim isActive = c = ActiveCol AndAlso r = ActiveRow
            If isActive AndAlso FocusBackColor <> Color.Empty AndAlso Focused Then back = FocusBackColor
            Using b As New SolidBrush(back)
                g.FillRectangle(b, rect)
            End Using
            g.DrawRectangle(gridPen, rect)
            Dim editor = EffectiveEditor(c, r)
            Dim fore = If(d IsNot Nothing AndAlso Not d.Enabled, If(d.DisabledForeColor <> Color.Empty, d.DisabledForeColor, SystemColors.GrayText), If(d IsNot Nothing AndAlso d.ForeColor <> Color.Empty, d.ForeColor, ForeColor))
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis Or
                        If(editor.IsRightAligned OrElse columnList(c).AlignHorizontal.ToString() = "Right", TextFormatFlags.Right,
                           If(columnList(c).AlignHorizontal.ToString() = "Center", TextFormatFlags.HorizontalCenter, TextFormatFlags.Left))
            TextRenderer.DrawText(g, editor.DisplayText(d?.Value), If(d?.Font, Font), Rectangle.Inflate(rect, -2, 0), fore, flags)
            If d IsNot Nothing AndAlso d.Border <> CType(0, Borders) Then
                Using p As New Pen(d.BorderColor)
                    Dim name = d.Border.ToString()
                    If name.Contains("DiagonalDown") Then
                        g.DrawLine(p, rect.Left, rect.Top, rect.Right, rect.Bottom)
                    ElseIf name.Contains("Horizontal") Then
                        g.DrawLine(p, rect.Left, rect.Bottom, rect.Right, rect.Bottom)
                    Else
                        g.DrawRectangle(p, rect)
                    End If
                End Using
            End If
            If isActive AndAlso Focused Then
                Using p As New Pen(If(ActiveBorder IsNot Nothing AndAlso ActiveBorder.Color <> Color.Empty, ActiveBorder.Color, Color.Black), 2)
                    g.DrawRectangle(p, rect.X + 1, rect.Y + 1, rect.Width - 2, rect.Height - 2)
                End Using
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _redraw = False
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Redraw = True
        End Sub

#End Region

    End Class

End Namespace
