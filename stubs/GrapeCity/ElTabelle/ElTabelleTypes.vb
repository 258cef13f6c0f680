' Stand-in for the GrapeCity ElTabelle sheet library (GrapeCity.Win.ElTabelle): positions, ranges, lines, layout data and event arguments.

Namespace GrapeCity.Win.ElTabelle

    ''' <summary>Cell of a sheet, column first.</summary>
    Public Class Position
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property Row As Integer

        Public Sub New(column As Integer, row As Integer)
            Me.Column = column
            Me.Row = row
        End Sub

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim p = TryCast(obj, Position)
            Return p IsNot Nothing AndAlso p.Column = Column AndAlso p.Row = Row
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return Column * 65536 Xor Row
        End Function

        Public Shared Operator =(a As Position, b As Position) As Boolean
            Return Object.Equals(a, b)
        End Operator

        Public Shared Operator <>(a As Position, b As Position) As Boolean
            Return Not Object.Equals(a, b)
        End Operator

        Public Overrides Function ToString() As String
            Return String.Format("({0}, {1})", Column, Row)
        End Function
    End Class

    ''' <summary>Cell of a multi-row sheet: the record (MRow), then the column and the row inside the record.</summary>
    Public Class MPosition
        Public ReadOnly Property MRow As Integer
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property Row As Integer

        Public Sub New(mRow As Integer, column As Integer, row As Integer)
            Me.MRow = mRow
            Me.Column = column
            Me.Row = row
        End Sub

        ''' <summary>The first row of the record's column.</summary>
        Public Sub New(mRow As Integer, column As Integer)
            Me.New(mRow, column, 0)
        End Sub

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim p = TryCast(obj, MPosition)
            Return p IsNot Nothing AndAlso p.MRow = MRow AndAlso p.Column = Column AndAlso p.Row = Row
        End Function

        Public Overrides Function GetHashCode() As Integer
            Return (MRow * 256 + Row) * 256 Xor Column
        End Function

        Public Shared Operator =(a As MPosition, b As MPosition) As Boolean
            Return Object.Equals(a, b)
        End Operator

        Public Shared Operator <>(a As MPosition, b As MPosition) As Boolean
            Return Not Object.Equals(a, b)
        End Operator
    End Class

    ''' <summary>Block of cells from (LeftColumn, TopRow) to (RightColumn, BottomRow); also written "A1:C3".</summary>
    Public Class Range
        Public ReadOnly Property LeftColumn As Integer
        Public ReadOnly Property TopRow As Integer
        Public ReadOnly Property RightColumn As Integer
        Public ReadOnly Property BottomRow As Integer
        Public ReadOnly Property Style As RangeStyle

        Public Sub New(leftColumn As Integer, topRow As Integer, rightColumn As Integer, bottomRow As Integer)
            Me.New(leftColumn, topRow, rightColumn, bottomRow, CType(0, RangeStyle))
        End Sub

        Public Sub New(leftColumn As Integer, topRow As Integer, rightColumn As Integer, bottomRow As Integer, style As RangeStyle)
            Me.LeftColumn = Math.Min(leftColumn, rightColumn)
            Me.RightColumn = Math.Max(leftColumn, rightColumn)
            Me.TopRow = Math.Min(topRow, bottomRow)
            Me.BottomRow = Math.Max(topRow, bottomRow)
            Me.Style = style
        End Sub

        Public Sub New(address As String)
            Dim m = Regex.Match(address.ToUpperInvariant(), "^([A-Z]+)(\d+)(?::([A-Z]+)(\d+))?$")
            If Not m.Success Then Throw New ArgumentException("Not a cell address: " & address)
            LeftColumn = ColumnIndex(m.Groups(1).Value)
            TopRow = CInt(m.Groups(2).Value) - 1
            RightColumn = If(m.Groups(3).Success, ColumnIndex(m.Groups(3).Value), LeftColumn)
            BottomRow = If(m.Groups(4).Success, CInt(m.Groups(4).Value) - 1, TopRow)
        End Sub

        Private Shared Function ColumnIndex(letters As String) As Integer
            Dim n = 0
            For Each c In letters
                n = n * 26 + (AscW(c) - AscW("A"c) + 1)
            Next
            Return n - 1
        End Function

        Public Function Contains(column As Integer, row As Integer) As Boolean
            Return column >= LeftColumn AndAlso column <= RightColumn AndAlso row >= TopRow AndAlso row <= BottomRow
        End Function
    End Class

    ''' <summary>Block of cells of a multi-row sheet, from (TopMRow, LeftColumn, TopRow) to (BottomMRow, RightColumn, BottomRow).</summary>
    Public Class MRange
        Public ReadOnly Property TopMRow As Integer
        Public ReadOnly Property LeftColumn As Integer
        Public ReadOnly Property TopRow As Integer
        Public ReadOnly Property BottomMRow As Integer
        Public ReadOnly Property RightColumn As Integer
        Public ReadOnly Property BottomRow As Integer

        Public Sub New(topMRow As Integer, leftColumn As Integer, topRow As Integer, bottomMRow As Integer, rightColumn As Integer, bottomRow As Integer)
            Me.TopMRow = topMRow : Me.LeftColumn = leftColumn : Me.TopRow = topRow
            Me.BottomMRow = bottomMRow : Me.RightColumn = rightColumn : Me.BottomRow = bottomRow
        End Sub
    End Class

    Public Class BorderLine
        Public ReadOnly Property Color As Color
        Public ReadOnly Property Style As BorderLineStyle

        Public Sub New(color As Color, style As BorderLineStyle)
            Me.Color = color
            Me.Style = style
        End Sub
    End Class

    Public Class GridLine
        Public ReadOnly Property Style As GridLineStyle
        Public ReadOnly Property Color As Color

        Public Sub New(style As GridLineStyle, color As Color)
            Me.Style = style
            Me.Color = color
        End Sub
    End Class

    ''' <summary>Sort key: a column, whether it takes part, and the order.</summary>
    Public Class SortItem
        Public ReadOnly Property Column As Integer
        Public ReadOnly Property Enabled As Boolean
        Public ReadOnly Property Order As SortOrder

        Public Sub New(column As Integer, enabled As Boolean, order As SortOrder)
            Me.Column = column
            Me.Enabled = enabled
            Me.Order = order
        End Sub
    End Class

    ''' <summary>Saved layout of a sheet (size, columns, rows and cells); a sheet takes it through Data. The screens' resource
    ''' sets hold it as text (SheetDataConverter).</summary>
    <Serializable()>
    <TypeConverter(GetType(SheetDataConverter))>
    Public Class SheetData
        Public Property MaxColumns As Integer
        Public Property MaxRows As Integer
        Friend Cells As New Dictionary(Of Long, CellData)
        Friend Columns As New Dictionary(Of Integer, ColumnData)
        Friend RowHeights As New Dictionary(Of Integer, Integer)
        Friend RowLocks As New HashSet(Of Integer)
        Friend RowCaptions As New Dictionary(Of Integer, String)
        Friend RowHeaderWidths As Integer()
        Friend ColumnHeadersVisible As Boolean
        Friend RowHeadersVisible As Boolean
    End Class

    ''' <summary>Saved layout of a multi-row sheet, as the designer gives it (the screens' resource sets hold it as text).</summary>
    <Serializable()>
    <TypeConverter(GetType(TemplateDataConverter))>
    Public Class TemplateData
        Inherits Template
        Friend ColumnHeadersVisible As Boolean
        Friend RowHeadersVisible As Boolean
    End Class

    <Serializable()>
    Friend Class CellData
        Public Value As Object
        Public Lock As Boolean
        Public CanActivate As Boolean = True
        Public Enabled As Boolean = True
        <NonSerialized()> Public Font As Font
        Public BackColor As Color = Color.Empty
        Public ForeColor As Color = Color.Empty
        Public DisabledBackColor As Color = Color.Empty
        Public DisabledForeColor As Color = Color.Empty
        Public Editor As Editors.Editor
        Public Border As Borders
        Public BorderColor As Color
        Public AlignHorizontal As Object
        ''' <summary>Columns the cell covers from its own on (a layout's Span): its text and edit box run over the cells to its right.</summary>
        Public Span As Integer = 1

        Public Function Copy() As CellData
            Return DirectCast(MemberwiseClone(), CellData)
        End Function
    End Class

    Public Class CellNotifyEventArgs
        Inherits EventArgs
        Public ReadOnly Property Position As Position
        Public ReadOnly Property Name As CellNotifyEvents
        Public Sub New(position As Position, name As CellNotifyEvents)
            Me.New(position, name, EventArgs.Empty)
        End Sub
        ''' <summary>cellEvent: the arguments of the cell type's own event (a combo's DropOpenEventArgs, that a handler may cancel).</summary>
        Public Sub New(position As Position, name As CellNotifyEvents, cellEvent As EventArgs)
            Me.Position = position
            Me.Name = name
            Me.CellEvent = cellEvent
        End Sub
        Public ReadOnly Property CellEvent As EventArgs
    End Class

    Public Class LeaveCellEventArgs
        Inherits System.ComponentModel.CancelEventArgs
        Public ReadOnly Property Position As Position
        ''' <summary>Where the active cell goes; a handler may send it elsewhere.</summary>
        Public Property NewPosition As Position
        Public ReadOnly Property MoveStatus As MoveStatus
        Public Sub New(position As Position, newPosition As Position, moveStatus As MoveStatus)
            Me.Position = position
            Me.NewPosition = newPosition
            Me.MoveStatus = moveStatus
        End Sub
    End Class

    Public Class ClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Position As Position
        Public Sub New(position As Position)
            Me.Position = position
        End Sub
    End Class

    Public Class ValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Range As Range
        Public Sub New(range As Range)
            Me.Range = range
        End Sub
    End Class

    Public Class EnterEditEventArgs
        Inherits System.ComponentModel.CancelEventArgs
        Public ReadOnly Property Position As Position
        Public Sub New(position As Position)
            Me.Position = position
        End Sub
    End Class

    Public Class LeaveEditEventArgs
        Inherits EventArgs
        Public ReadOnly Property Position As Position
        Public Sub New(position As Position)
            Me.Position = position
        End Sub
    End Class

    Public Class BlockSelectedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Range As Range
        Public Sub New(range As Range)
            Me.Range = range
        End Sub
    End Class

    Public Class MCellNotifyEventArgs
        Inherits EventArgs
        Public ReadOnly Property Position As MPosition
        Public ReadOnly Property Name As CellNotifyEvents
        Public Sub New(position As MPosition, name As CellNotifyEvents)
            Me.Position = position
            Me.Name = name
        End Sub
    End Class

    Public Class MLeaveCellEventArgs
        Inherits System.ComponentModel.CancelEventArgs
        Public ReadOnly Property Position As MPosition
        ''' <summary>Where the active cell goes; a handler may send it elsewhere.</summary>
        Public Property NewPosition As MPosition
        Public ReadOnly Property MoveStatus As MoveStatus
        Public Sub New(position As MPosition, newPosition As MPosition, moveStatus As MoveStatus)
            Me.Position = position
            Me.NewPosition = newPosition
            Me.MoveStatus = moveStatus
        End Sub
    End Class

    Public Class MClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Position As MPosition
        Public Sub New(position As MPosition)
            Me.Position = position
        End Sub
    End Class

End Namespace
