Imports System.Drawing
Imports System.Windows.Forms
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' The multi-row sheet of the screens (records of several rows from a template): an ElTabelle multi-row sheet whose
    ''' cells also carry the screen's states through its Controller, and whose values read and write as database columns hold them.
    ''' </summary>
    Public Class JalnorexMultiRowSheetEx
        Inherits MultiRowSheet

        ''' <summary>Raised when a result cell is switched between its result and the user's own figure.</summary>
        Public Event OverWriteCheckedChanged(ByVal cellPosition As MPosition)

        Public Sub New()
            Me.Controller = New MultiRowSheetController(Me)
        End Sub

        Public ReadOnly Property Controller As MultiRowSheetController

        ''' <summary>The keys the sheet keeps for itself; the others reach the screen's function keys.</summary>
        Public ReadOnly Property Shortcuts As New List(Of Keys) From {Keys.F2}

        Public Property CustomToolTipInfo As SheetToolTipDataCollection
        Public Property HelpKind As FwkConst.MultiRowSheetHelpKind
        ''' <summary>Where a tool tip shows under its cell, as a share of the cell's height.</summary>
        Public Property ToolTipDisplayPositionLowerRate As Decimal

        ''' <summary>The cell's value as a database column holds it: DBNull when empty.</summary>
        Public Function GetDBValue(ByVal position As MPosition) As Object
            Dim value As Object = Me(position).Value
            If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = String.Empty) Then Return DBNull.Value
            Return value
        End Function

        ''' <summary>Sets the cell's value (DBNull or Nothing empties it); the further arguments are those of JalnorexSheetEx.SetDBValue.</summary>
        Public Sub SetDBValue(ByVal position As MPosition, ByVal value As Object, Optional ByVal checkRange As Boolean = False, Optional ByVal showError As Boolean = False, Optional ByVal overflowMessage As String = "")
            If checkRange AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso IsNumeric(value) Then
                Dim editor As Editors.NumberEditor = TryCast(Me(position).Editor, Editors.NumberEditor)
                If editor IsNot Nothing AndAlso (CDec(value) > editor.MaxValue OrElse CDec(value) < editor.MinValue) Then
                    If showError AndAlso overflowMessage <> String.Empty Then UIUtil.ShowWarningMessage(overflowMessage)
                    value = System.Math.Max(editor.MinValue, System.Math.Min(editor.MaxValue, CDec(value)))
                End If
            End If
            Me(position).Value = If(value Is Nothing OrElse IsDBNull(value), Nothing, value)
        End Sub

        ''' <summary>A double-click on a result cell switches it between its result and the user's own figure.</summary>
        Private Sub Me_CellDoubleClick(ByVal sender As Object, ByVal e As MClickEventArgs) Handles Me.CellDoubleClick
            Dim position As MPosition = Me.ActivePosition
            If Not Controller.IsResultCell(position) Then Return
            Controller.SetCellWriteOnly(position, Not Controller.IsCellWriteOnly(position))
            RaiseEvent OverWriteCheckedChanged(position)
        End Sub

        Protected Overrides Function ProcessMoveKey(ByVal keyData As Keys) As Boolean
            If (keyData = Keys.Tab OrElse keyData = (Keys.Tab Or Keys.Shift)) AndAlso Not Controller.IsMoveOnTab AndAlso Not Controller.IsCellMoveOnTab Then Return True
            Return MyBase.ProcessMoveKey(keyData)
        End Function

    End Class

    ''' <summary>The screen's states of a multi-row sheet's cells: result cells and error marks.</summary>
    Public Class MultiRowSheetController

        Private Class CellState
            Public IsResult As Boolean
            Public IsWriteOnly As Boolean
            Public SavedBackColor As Color?
        End Class

        Private ReadOnly m_Sheet As JalnorexMultiRowSheetEx
        Private ReadOnly m_States As New Dictionary(Of MPosition, CellState)

        Friend Sub New(ByVal sheet As JalnorexMultiRowSheetEx)
            m_Sheet = sheet
        End Sub

        Public Property IsFocusMoveOnEnter As Boolean = True
        Public Property IsMoveOnTab As Boolean = True
        Public Property IsCellMoveOnTab As Boolean

        Public Sub InitCell()
            For Each position As MPosition In m_States.Keys.ToArray()
                If m_States(position).SavedBackColor.HasValue Then m_Sheet(position).BackColor = m_States(position).SavedBackColor.Value
            Next
            m_States.Clear()
            m_Sheet.Invalidate()
        End Sub

        Public Sub SetResultCell(ByVal position As MPosition, ByVal value As Boolean)
            State(position).IsResult = value
            ShowResult(position)
        End Sub

        Public Function IsResultCell(ByVal position As MPosition) As Boolean
            Dim s As CellState = Nothing
            Return m_States.TryGetValue(position, s) AndAlso s.IsResult
        End Function

        Public Sub SetCellWriteOnly(ByVal position As MPosition, ByVal value As Boolean)
            State(position).IsWriteOnly = value
            ShowResult(position)
        End Sub

        Public Function IsCellWriteOnly(ByVal position As MPosition) As Boolean
            Dim s As CellState = Nothing
            Return m_States.TryGetValue(position, s) AndAlso s.IsWriteOnly
        End Function

        ''' <summary>Marks the cell as wrong (error colour); the texts name the error for its tool tip.</summary>
        Public Sub SetCellError(ByVal position As MPosition, Optional ByVal title As String = "", Optional ByVal message As String = "")
            Dim s As CellState = State(position)
            If Not s.SavedBackColor.HasValue Then s.SavedBackColor = m_Sheet(position).BackColor
            m_Sheet(position).BackColor = ErrorMark.ErrorBackColor
        End Sub

        Public Function IsCellError(ByVal position As MPosition) As Boolean
            Dim s As CellState = Nothing
            Return m_States.TryGetValue(position, s) AndAlso s.SavedBackColor.HasValue
        End Function

        ''' <summary>Sets the cell's value; DBNull or Nothing empties it.</summary>
        Public Sub SetDBValue(ByVal position As MPosition, ByVal value As Object)
            m_Sheet.SetDBValue(position, value)
        End Sub

        Public Sub ClearCellError(ByVal position As MPosition)
            Dim s As CellState = Nothing
            If Not m_States.TryGetValue(position, s) OrElse Not s.SavedBackColor.HasValue Then Return
            m_Sheet(position).BackColor = s.SavedBackColor.Value
            s.SavedBackColor = Nothing
            ShowResult(position)
        End Sub

        ''' <summary>Shows the cell's full text as a tool tip under it.</summary>
        Public Sub ShowTip(ByVal position As MPosition)
            Dim text As String = If(m_Sheet(position).Text, String.Empty)
            If text = String.Empty Then Return
            Call New System.Windows.Forms.ToolTip().Show(text, m_Sheet, m_Sheet.PointToClient(System.Windows.Forms.Cursor.Position), 3000)
        End Sub

        ''' <summary>Scrolls one screenful of records down (True) or up (False).</summary>
        Public Sub PageScroll(ByVal down As Boolean)
            Dim records As Integer = System.Math.Max(1, m_Sheet.BottomRight.MRow - m_Sheet.TopLeft.MRow)
            Dim top As Integer = m_Sheet.TopLeft.MRow + If(down, records, -records)
            top = System.Math.Max(0, System.Math.Min(top, System.Math.Max(0, m_Sheet.MaxMRows - 1)))
            m_Sheet.TopLeft = New MPosition(top, m_Sheet.TopLeft.Column, m_Sheet.TopLeft.Row)
        End Sub

        ''' <summary>Adds a record at the end.</summary>
        Public Sub AddLine()
            m_Sheet.MaxMRows += 1
        End Sub

        ''' <summary>Inserts an empty record before record mRow; the records below move down with their states.</summary>
        Public Sub InsertLine(ByVal mRow As Integer)
            Dim last As Integer = m_Sheet.MaxMRows
            m_Sheet.MaxMRows = last + 1
            For record As Integer = last - 1 To mRow Step -1
                m_Sheet.Copy(RecordRange(record), New MPosition(record + 1, 0, 0))
            Next
            m_Sheet.Clear(RecordRange(mRow))
            MoveStates(Function(p) p.MRow >= mRow, Function(p) New MPosition(p.MRow + 1, p.Column, p.Row))
        End Sub

        ''' <summary>Deletes record mRow; the records below move up with their states.</summary>
        Public Sub DeleteLine(ByVal mRow As Integer)
            For record As Integer = mRow To m_Sheet.MaxMRows - 2
                m_Sheet.Copy(RecordRange(record + 1), New MPosition(record, 0, 0))
            Next
            m_Sheet.MaxMRows -= 1
            For Each p As MPosition In m_States.Keys.Where(Function(k) k.MRow = mRow).ToArray()
                m_States.Remove(p)
            Next
            MoveStates(Function(p) p.MRow > mRow, Function(p) New MPosition(p.MRow - 1, p.Column, p.Row))
        End Sub

        Private Function RecordRange(ByVal record As Integer) As MRange
            Return New MRange(record, 0, 0, record, m_Sheet.MaxColumns - 1, m_Sheet.GetMRow(0).MaxRows - 1)
        End Function

        Private Sub MoveStates(ByVal selector As Func(Of MPosition, Boolean), ByVal target As Func(Of MPosition, MPosition))
            Dim moving As KeyValuePair(Of MPosition, CellState)() = m_States.Where(Function(kv) selector(kv.Key)).ToArray()
            For Each kv As KeyValuePair(Of MPosition, CellState) In moving
                m_States.Remove(kv.Key)
            Next
            For Each kv As KeyValuePair(Of MPosition, CellState) In moving
                m_States(target(kv.Key)) = kv.Value
            Next
        End Sub

        Private Sub ShowResult(ByVal position As MPosition)
            Dim s As CellState = State(position)
            If Not s.IsResult OrElse s.SavedBackColor.HasValue Then Return
            m_Sheet(position).BackColor = If(s.IsWriteOnly, UIUtil.ResultBackColor, UIUtil.CalculatedBackColor)
        End Sub

        Private Function State(ByVal position As MPosition) As CellState
            Dim s As CellState = Nothing
            If Not m_States.TryGetValue(position, s) Then
                s = New CellState()
                m_States(position) = s
            End If
            Return s
        End Function

    End Class

    ''' <summary>The plain sheet of the older screens.</summary>
    Public Class JalnorexSheet
        Inherits Sheet

        ''' <summary>The cell's value as a database column holds it: DBNull when empty.</summary>
        Public Function GetDBValue(ByVal position As Position) As Object
            Dim value As Object = Me(position).Value
            If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = String.Empty) Then Return DBNull.Value
            Return value
        End Function

    End Class

End Namespace
