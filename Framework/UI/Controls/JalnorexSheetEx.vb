Imports System.Drawing
Imports System.Windows.Forms
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The sheet of the screens: an ElTabelle sheet whose cells also carry the screen's states (result cells, taken-over
    ''' results, error marks) through its Controller, whose values read and write as database columns hold them
    ''' (GetDBValue / SetDBValue), and on which Enter moves as EnterMoveDirection says.
    ''' </summary>
    Public Class JalnorexSheetEx
        Inherits JalnorexSheet
        Implements IOwnKeys

        ''' <summary>Where Enter moves the active cell.</summary>
        Public Enum Direction
            Down
            Right
            ToRight
        End Enum

        ''' <summary>Raised when a result cell is switched between its result and the user's own figure.</summary>
        Public Event OverWriteCheckedChanged(ByVal cellPosition As Position)

        Public Sub New()
            Me.Controller = New SheetController(Me)
        End Sub

        ''' <summary>The screen's states of the cells.</summary>
        Public ReadOnly Property Controller As SheetController

        Public Property EnterMoveDirection As Direction = Direction.Right

        ''' <summary>The keys the sheet keeps for itself (F2: edit the cell); the others reach the screen's function keys.</summary>
        Public ReadOnly Property ShortCuts As New List(Of Keys) From {Keys.F2}

        ''' <summary>The tool tips of the cells and how help is offered on them.</summary>
        Public Property CustomToolTipInfo As SheetToolTipDataCollection
        Public Property HelpKind As FwkConst.SheetHelpKind
        ''' <summary>Where a tool tip shows under its cell, as a share of the cell's height.</summary>
        Public Property ToolTipDisplayPositionLowerRate As Decimal

        ''' <summary>The colours of cells held (locked) for display and of cells that take no input.</summary>
        Public Property HoldBackColor As Color = Color.Empty
        Public Property HoldForeColor As Color = Color.Empty
        Public Property DisabledBackColor As Color = UIUtil.InvalidBackColor
        Public Property DisabledForeColor As Color = SystemColors.GrayText

        ''' <summary>The colours of a result cell the user has overwritten, and of a cell that always takes input.</summary>
        Public Property OverWriteBackColor As Color = OverWriteState.OverWriteBackColor
        Public Property UseOverWriteBackColor As Color = OverWriteState.OverWriteBackColor
        Public Property UseOverWriteForeColor As Color = SystemColors.WindowText

        ''' <summary>The result states of the cells (UIUtil.SetResultTextStateEX).</summary>
        Friend ReadOnly Property CellStates As New Dictionary(Of Position, UIUtil.TextState)

        ''' <summary>
        ''' Sets the cell's value (DBNull or Nothing empties it). With checkRange a figure beyond the cell's number format is
        ''' cut to its limit, and with showError overflowMessage tells the user so.
        ''' </summary>
        Public Sub SetDBValue(ByVal position As Position, ByVal value As Object, Optional ByVal checkRange As Boolean = False, Optional ByVal showError As Boolean = False, Optional ByVal overflowMessage As String = "")
            If checkRange AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso IsNumeric(value) Then
                Dim editor As Editors.NumberEditor = TryCast(Me(position).Editor, Editors.NumberEditor)
                If editor IsNot Nothing AndAlso (CDec(value) > editor.MaxValue OrElse CDec(value) < editor.MinValue) Then
                    If showError AndAlso overflowMessage <> String.Empty Then UIUtil.ShowWarningMessage(overflowMessage)
                    value = System.Math.Max(editor.MinValue, System.Math.Min(editor.MaxValue, CDec(value)))
                End If
            End If
            Controller.SetDBValue(position, value)
        End Sub

        ''' <summary>The cell's value; DBNull when the cell is empty.</summary>
        Public Function GetNValue(ByVal position As Position) As Object
            Return GetDBValue(position)
        End Function

        ''' <summary>Sets the cell's value; DBNull or Nothing empties it.</summary>
        Public Sub SetNValue(ByVal position As Position, ByVal value As Object)
            SetDBValue(position, value)
        End Sub

        Friend Function OwnsKey(ByVal keyData As Keys) As Boolean Implements IOwnKeys.OwnsKey
            Return ShortCuts.Contains(keyData)
        End Function

        ''' <summary>A double-click on a result cell switches it between its result and the user's own figure.</summary>
        Private Sub Me_CellDoubleClick(ByVal sender As Object, ByVal e As ClickEventArgs) Handles Me.CellDoubleClick
            Dim position As Position = Me.ActivePosition
            If Not Controller.IsResultCell(position) Then Return
            Controller.SetCellWriteOnly(position, Not Controller.IsCellWriteOnly(position))
            RaiseEvent OverWriteCheckedChanged(position)
        End Sub

        Protected Overrides Function ProcessMoveKey(ByVal keyData As Keys) As Boolean
            Select Case keyData
                Case Keys.Enter, Keys.Enter Or Keys.Shift
                    Return MoveByEnter((keyData And Keys.Shift) <> Keys.Shift)
                Case Keys.Tab, Keys.Tab Or Keys.Shift
                    If Controller.IsCellMoveOnTab Then Return MoveByEnter((keyData And Keys.Shift) <> Keys.Shift)
                    If Not Controller.IsMoveOnTab Then Return True
            End Select
            Return MyBase.ProcessMoveKey(keyData)
        End Function

        ''' <summary>Moves to the next (previous) cell that can be entered; past the last one the focus leaves when IsFocusMoveOnEnter.</summary>
        Private Function MoveByEnter(ByVal forward As Boolean) As Boolean
            Dim col As Integer = Me.ActivePosition.Column
            Dim row As Integer = Me.ActivePosition.Row
            Do
                If EnterMoveDirection = Direction.Down Then
                    row += If(forward, 1, -1)
                    If row >= Me.MaxRows Then row = 0 : col += 1
                    If row < 0 Then row = Me.MaxRows - 1 : col -= 1
                Else
                    col += If(forward, 1, -1)
                    If col >= Me.MaxColumns Then col = 0 : row += 1
                    If col < 0 Then col = Me.MaxColumns - 1 : row -= 1
                End If
                If col < 0 OrElse row < 0 OrElse col >= Me.MaxColumns OrElse row >= Me.MaxRows Then
                    If Controller.IsFocusMoveOnEnter Then
                        Dim form As Form = Me.FindForm()
                        If form IsNot Nothing Then form.SelectNextControl(Me, forward, True, True, True)
                    End If
                    Return True
                End If
            Loop While Not Me(col, row).CanActivate OrElse Me.Columns(col).Hidden
            MoveToCell(col, row, forward)
            Return True
        End Function

    End Class

    ''' <summary>A focused control that keeps some keys (function keys among them) for itself.</summary>
    Friend Interface IOwnKeys
        Function OwnsKey(ByVal keyData As Keys) As Boolean
    End Interface

    ''' <summary>
    ''' The screen's states of a sheet's cells: result cells (calculated; write-only while they show the result, else the
    ''' taken-over actual figure), error marks and colours, values as database columns hold them, and the line and column
    ''' operations that keep those states with their cells.
    ''' </summary>
    Public Class SheetController

        Private Class CellState
            Public IsResult As Boolean
            Public IsWriteOnly As Boolean
            Public IsError As Boolean
            Public SavedBackColor As Color?
        End Class

        Private ReadOnly m_Sheet As JalnorexSheetEx
        Private ReadOnly m_States As New Dictionary(Of Position, CellState)

        Friend Sub New(ByVal sheet As JalnorexSheetEx)
            m_Sheet = sheet
        End Sub

        ''' <summary>Enter past the last cell moves the focus on.</summary>
        Public Property IsFocusMoveOnEnter As Boolean = True
        ''' <summary>Tab leaves the sheet.</summary>
        Public Property IsMoveOnTab As Boolean = True
        ''' <summary>Tab moves from cell to cell.</summary>
        Public Property IsCellMoveOnTab As Boolean

        ''' <summary>Clears every cell's state (result, error) and gives the cells the sheet's colours back.</summary>
        Public Sub InitCell()
            For Each position As Position In m_States.Keys.ToArray()
                Dim state As CellState = m_States(position)
                If state.SavedBackColor.HasValue Then m_Sheet(position).BackColor = state.SavedBackColor.Value
            Next
            m_States.Clear()
            m_Sheet.Invalidate()
        End Sub

        Public Sub SetResultCell(ByVal position As Position, ByVal value As Boolean)
            State(position).IsResult = value
            ShowResult(position)
        End Sub

        Public Function IsResultCell(ByVal position As Position) As Boolean
            Return Find(position) IsNot Nothing AndAlso Find(position).IsResult
        End Function

        ''' <summary>A result cell that shows the calculated result (True) or the taken-over actual figure (False).</summary>
        Public Sub SetCellWriteOnly(ByVal position As Position, ByVal value As Boolean)
            State(position).IsWriteOnly = value
            ShowResult(position)
        End Sub

        Public Function IsCellWriteOnly(ByVal position As Position) As Boolean
            Return Find(position) IsNot Nothing AndAlso Find(position).IsWriteOnly
        End Function

        Public Sub SetCellBackColor(ByVal position As Position, ByVal color As Color)
            m_Sheet(position).BackColor = color
        End Sub

        Public Sub SetCellForeColor(ByVal position As Position, ByVal color As Color)
            m_Sheet(position).ForeColor = color
        End Sub

        ''' <summary>Marks the cell as wrong (error colour); the texts name the error for its tool tip.</summary>
        Public Sub SetCellError(ByVal position As Position, Optional ByVal title As String = "", Optional ByVal message As String = "")
            Dim s As CellState = State(position)
            If Not s.IsError Then s.SavedBackColor = m_Sheet(position).BackColor
            s.IsError = True
            m_Sheet(position).BackColor = ErrorMark.ErrorBackColor
        End Sub

        Public Sub ClearCellError(ByVal position As Position)
            Dim s As CellState = Find(position)
            If s Is Nothing OrElse Not s.IsError Then Return
            s.IsError = False
            If s.SavedBackColor.HasValue Then m_Sheet(position).BackColor = s.SavedBackColor.Value
            s.SavedBackColor = Nothing
        End Sub

        Public Function IsCellError(ByVal position As Position) As Boolean
            Return Find(position) IsNot Nothing AndAlso Find(position).IsError
        End Function

        ''' <summary>The cell's value as a database column holds it: DBNull when empty.</summary>
        Public Function GetDBValue(ByVal position As Position) As Object
            Dim value As Object = m_Sheet(position).Value
            If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = String.Empty) Then Return DBNull.Value
            Return value
        End Function

        Public Sub SetDBValue(ByVal position As Position, ByVal value As Object)
            m_Sheet(position).Value = If(value Is Nothing OrElse IsDBNull(value), Nothing, value)
        End Sub

        ''' <summary>The cell's figure for calculations: 0 when it holds no number.</summary>
        Public Function GetCalculateValue(ByVal position As Position) As Decimal
            Dim value As Object = m_Sheet(position).Value
            If value Is Nothing OrElse Not IsNumeric(value) Then Return 0D
            Return CDec(value)
        End Function

        ''' <summary>Whether entering the cell selects its whole text.</summary>
        Public Sub SetCellSelectAll(ByVal position As Position, ByVal value As Boolean)
            If m_Sheet.ActivePosition = position Then m_Sheet.HighlightEditText = value
        End Sub

        ''' <summary>Shows the cell's full text as a tool tip under it.</summary>
        Public Sub ShowTip(ByVal position As Position)
            Dim text As String = If(m_Sheet(position).Text, String.Empty)
            If text = String.Empty Then Return
            Dim tip As New ToolTip()
            tip.Show(text, m_Sheet, m_Sheet.PointToClient(Cursor.Position), 3000)
        End Sub

        ''' <summary>Scrolls one screenful down (True) or up (False).</summary>
        Public Sub PageScroll(ByVal down As Boolean)
            Dim rows As Integer = System.Math.Max(1, m_Sheet.BottomRight.Row - m_Sheet.TopLeft.Row)
            Dim top As Integer = m_Sheet.TopLeft.Row + If(down, rows, -rows)
            top = System.Math.Max(0, System.Math.Min(top, System.Math.Max(0, m_Sheet.MaxRows - 1)))
            m_Sheet.TopLeft = New Position(m_Sheet.TopLeft.Column, top)
        End Sub

        ''' <summary>Adds a line at the end.</summary>
        Public Sub AddLine()
            m_Sheet.MaxRows += 1
        End Sub

        ''' <summary>Inserts an empty line before row; the states below move down with their cells.</summary>
        Public Sub InsertLine(ByVal row As Integer)
            m_Sheet.InsertRow(row, False)
            MoveStates(Function(p) p.Row >= row, Function(p) New Position(p.Column, p.Row + 1))
        End Sub

        ''' <summary>Deletes line row; the lines below move up with their states.</summary>
        Public Sub DeleteLine(ByVal row As Integer)
            If row < m_Sheet.MaxRows - 1 Then
                m_Sheet.Copy(New Range(0, row + 1, m_Sheet.MaxColumns - 1, m_Sheet.MaxRows - 1), New Position(0, row), DataTransferMode.All)
            End If
            m_Sheet.MaxRows -= 1
            For Each p As Position In m_States.Keys.Where(Function(k) k.Row = row).ToArray()
                m_States.Remove(p)
            Next
            MoveStates(Function(p) p.Row > row, Function(p) New Position(p.Column, p.Row - 1))
        End Sub

        ''' <summary>Adds count columns at the end, each as wide and set up as column model.</summary>
        Public Sub AddColumn(ByVal count As Integer, ByVal model As Integer)
            Dim first As Integer = m_Sheet.MaxColumns
            m_Sheet.MaxColumns += count
            For c As Integer = first To first + count - 1
                m_Sheet.Columns(c).Width = m_Sheet.Columns(model).Width
                m_Sheet.Columns(c).Editor = m_Sheet.Columns(model).Editor
                m_Sheet.Columns(c).Lock = m_Sheet.Columns(model).Lock
            Next
        End Sub

        ''' <summary>Gives column target the cell states of column source.</summary>
        Public Sub CopyColumn(ByVal source As Integer, ByVal target As Integer)
            For Each p As Position In m_States.Keys.Where(Function(k) k.Column = source).ToArray()
                Dim s As CellState = m_States(p)
                m_States(New Position(target, p.Row)) = New CellState With {.IsResult = s.IsResult, .IsWriteOnly = s.IsWriteOnly}
                ShowResult(New Position(target, p.Row))
            Next
        End Sub

        ''' <summary>Deletes count columns from column; the columns right of them move left with their states.</summary>
        Public Sub DeleteColumn(ByVal column As Integer, ByVal count As Integer)
            m_Sheet.RemoveColumn(column, count)
            For Each p As Position In m_States.Keys.Where(Function(k) k.Column >= column AndAlso k.Column < column + count).ToArray()
                m_States.Remove(p)
            Next
            MoveStates(Function(p) p.Column >= column + count, Function(p) New Position(p.Column - count, p.Row))
        End Sub

        Private Sub ShowResult(ByVal position As Position)
            Dim s As CellState = State(position)
            If Not s.IsResult OrElse s.IsError Then Return
            m_Sheet(position).BackColor = If(s.IsWriteOnly, UIUtil.ResultBackColor, UIUtil.CalculatedBackColor)
        End Sub

        Private Sub MoveStates(ByVal selector As Func(Of Position, Boolean), ByVal target As Func(Of Position, Position))
            Dim moving As KeyValuePair(Of Position, CellState)() = m_States.Where(Function(kv) selector(kv.Key)).ToArray()
            For Each kv As KeyValuePair(Of Position, CellState) In moving
                m_States.Remove(kv.Key)
            Next
            For Each kv As KeyValuePair(Of Position, CellState) In moving
                m_States(target(kv.Key)) = kv.Value
            Next
        End Sub

        Private Function Find(ByVal position As Position) As CellState
            Dim s As CellState = Nothing
            m_States.TryGetValue(position, s)
            Return s
        End Function

        Private Function State(ByVal position As Position) As CellState
            Dim s As CellState = Find(position)
            If s Is Nothing Then
                s = New CellState()
                m_States(New Position(position.Column, position.Row)) = s
            End If
            Return s
        End Function

    End Class

End Namespace
