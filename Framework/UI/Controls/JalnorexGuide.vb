Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' A guide: a small list window beside an input field (TargetControl) or a sheet cell (TargetWorkSheet /
    ''' TargetMRowSheet at their positions) offering the rows of a GuideResultData (columns Code, Name and, when
    ''' narrowed, NarrowCode, NarrowName). Picking a row (Enter, double-click) closes it with GuideClose(row, True);
    ''' Escape, in the list or in the target that keeps the focus while the guide shows, closes it with GuideClose(a row
    ''' with no code, False), whose Code the pages' close handlers read (HtsGuideObserver: "closed by ESC, target focused"). With IsAddGuide the typed text may be added as a new row (AddGuide).
    ''' Enter or Tab (with Shift: back) in the target (on a sheet, in its cell) closes it as a choice, after the observer's own
    ''' key handling: the row whose code was typed there, else the one highlighted, else a row with no code; leaving the target
    ''' (on a sheet, its cell) otherwise, or the target's page, closes it with no choice.
    ''' </summary>
    Public Class JalnorexGuide
        Inherits Component

        ''' <summary>Where the guide shows relative to its target.</summary>
        Public Enum GuidePos
            Normal
            BottomLeft
            BottomRight
            BTM_LFT
            Full
            GridLeft
            Left
            LeftBottom
            LeftTop
            MiddleRight
            ObjectLeftBottom
            Right
            RIGHTDOWN
            Standard
            Top_or_Left
            TopLeft
            TopRight
            TopRightCorner
            TopRightTop
            UpperLeft
        End Enum

        ''' <summary>The row the user picked.</summary>
        Public Class GuideRowData
            Public Property Code As String
            Public Property Name As String = String.Empty
            Public Property NarrowCode As String
            Public Property NarrowName As String = String.Empty
        End Class

        Public Event GuideClose(ByVal SelectData As GuideRowData, ByVal IsOKClose As Boolean)
        Public Event AddGuide(ByVal AddText As String, ByVal SelectData As GuideRowData)

        Private m_Window As Form
        Private m_List As ListView
        Private m_Target As Control
        Private m_Focused As Control
        Private m_Sheet As JalnorexSheetEx
        Private m_MRowSheet As JalnorexMultiRowSheetEx

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property GuidePosition As GuidePos
        Public Property GuideSize As Size = New Size(280, 336)
        Public Property GuideTitle As String = String.Empty
        ''' <summary>The width of the name column (0: the rest of the width).</summary>
        Public Property GridNameWidth As Integer
        ''' <summary>The narrowing columns (NarrowCode, NarrowName) are shown with the row.</summary>
        Public Property IsViewConnect As Boolean = True
        ''' <summary>The typed text may be added as a new row.</summary>
        Public Property IsAddGuide As Boolean
        ''' <summary>The code the guide was opened for.</summary>
        Public Property Code As Object
        Public Property Name As String

        Public Property ParentForm As FormBase
        Public Property TargetControl As Control
        Public Property TargetWorkSheet As JalnorexSheetEx
        Public Property TargetWorkSheetPosition As Position = New Position(0, 0)
        Public Property NarrowWorkSheetPosition As Position = New Position(0, 0)
        Public Property TargetMRowSheet As JalnorexMultiRowSheetEx
        Public Property TargetMRowSheetPosition As MPosition = New MPosition(0, 0, 0)
        Public Property NarrowMRowSheetPosition As MPosition = New MPosition(0, 0, 0)

        ''' <summary>Shows the rows of data (its GuideView's first table) beside the target.</summary>
        Public Sub DisplayGuide(ByVal data As GuideResultData)
            DeleteGuide()
            m_Window = New Form With {.FormBorderStyle = FormBorderStyle.SizableToolWindow, .ShowInTaskbar = False, .StartPosition = FormStartPosition.Manual,
                                      .Text = GuideTitle, .Size = GuideSize, .KeyPreview = True}
            m_List = New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .MultiSelect = False, .HideSelection = False}
            m_List.Columns.Add("コード", 60)
            m_List.Columns.Add("名称", If(GridNameWidth > 0, GridNameWidth, GuideSize.Width - 90))
            If IsViewConnect Then m_List.Columns.Add("", 120)
            If data IsNot Nothing AndAlso data.GuideView IsNot Nothing AndAlso data.GuideView.Tables.Count > 0 Then
                Dim table As DataTable = data.GuideView.Tables(0)
                For Each row As DataRow In table.Rows
                    Dim item As New ListViewItem(Column(row, "Code"))
                    item.SubItems.Add(Column(row, "Name"))
                    If IsViewConnect Then item.SubItems.Add(Column(row, "NarrowName"))
                    item.Tag = New GuideRowData With {.Code = CStr(Value(row, "Code")), .Name = Column(row, "Name"), .NarrowCode = CStr(Value(row, "NarrowCode")), .NarrowName = Column(row, "NarrowName")}
                    m_List.Items.Add(item)
                Next
            End If
            AddHandler m_List.DoubleClick, Sub(sender, e) Pick()
            AddHandler m_Window.KeyDown, AddressOf Window_KeyDown
            m_Window.Controls.Add(m_List)
            m_Target = If(TargetControl, If(CType(TargetWorkSheet, Control), TargetMRowSheet))
            m_Window.Location = PlaceNear()
            Dim owner As Form = If(ParentForm, If(TargetControl IsNot Nothing, TargetControl.FindForm(), Nothing))
            ' On a sheet the focus stays where it is in the target (the cell or its edit box) while the guide shows.
            m_Focused = If(TargetControl Is Nothing AndAlso m_Target IsNot Nothing, ActiveIn(If(owner, m_Target.FindForm())), Nothing)
            If m_Focused IsNot Nothing AndAlso m_Focused IsNot m_Target AndAlso Not m_Target.Contains(m_Focused) Then m_Focused = Nothing
            m_Window.Show(owner)
            If m_List.Items.Count > 0 Then m_List.Items(0).Selected = True
            If m_Target Is Nothing Then Return
            AddHandler m_Target.KeyDown, AddressOf Target_KeyDown
            AddHandler m_Target.VisibleChanged, AddressOf Target_VisibleChanged
            AddHandler m_Target.Disposed, AddressOf Target_Disposed
            AddHandler m_Target.Leave, AddressOf Target_Leave
            If TargetControl Is Nothing Then
                m_Sheet = TargetWorkSheet
                m_MRowSheet = If(m_Sheet Is Nothing, TargetMRowSheet, Nothing)
                If m_Sheet IsNot Nothing Then AddHandler m_Sheet.LeaveCell, AddressOf Sheet_LeaveCell
                If m_MRowSheet IsNot Nothing Then AddHandler m_MRowSheet.LeaveCell, AddressOf MRowSheet_LeaveCell
            End If
            ' Showing the window took the focus.
            If m_Focused IsNot Nothing Then ReturnFocus()
        End Sub

        ''' <summary>Adds row (an entry the user just added) to the list shown.</summary>
        Public Sub AddGuideRow(ByVal row As GuideRowData)
            If m_List Is Nothing OrElse row Is Nothing Then Return
            Dim item As New ListViewItem(If(row.Code Is Nothing, String.Empty, row.Code))
            item.SubItems.Add(row.Name)
            If IsViewConnect Then item.SubItems.Add(row.NarrowName)
            item.Tag = row
            m_List.Items.Add(item)
        End Sub

        ''' <summary>Closes the guide without a choice.</summary>
        Public Sub DeleteGuide()
            If m_Window Is Nothing Then Return
            If m_Target IsNot Nothing Then
                RemoveHandler m_Target.KeyDown, AddressOf Target_KeyDown
                RemoveHandler m_Target.VisibleChanged, AddressOf Target_VisibleChanged
                RemoveHandler m_Target.Disposed, AddressOf Target_Disposed
                RemoveHandler m_Target.Leave, AddressOf Target_Leave
            End If
            If m_Sheet IsNot Nothing Then RemoveHandler m_Sheet.LeaveCell, AddressOf Sheet_LeaveCell
            If m_MRowSheet IsNot Nothing Then RemoveHandler m_MRowSheet.LeaveCell, AddressOf MRowSheet_LeaveCell
            m_Target = Nothing
            m_Focused = Nothing
            m_Sheet = Nothing
            m_MRowSheet = Nothing
            m_Window.Dispose()
            m_Window = Nothing
            m_List = Nothing
        End Sub

        ''' <summary>Moves the list one page down (True) or up (False).</summary>
        Public Sub PageScroll(ByVal down As Boolean)
            If m_List Is Nothing OrElse m_List.Items.Count = 0 Then Return
            Dim page As Integer = System.Math.Max(1, m_List.ClientSize.Height \ System.Math.Max(1, m_List.Items(0).Bounds.Height))
            Dim index As Integer = If(m_List.SelectedIndices.Count > 0, m_List.SelectedIndices(0), 0) + If(down, page, -page)
            index = System.Math.Max(0, System.Math.Min(index, m_List.Items.Count - 1))
            m_List.Items(index).Selected = True
            m_List.EnsureVisible(index)
        End Sub

        Private Sub Window_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Enter
                    Pick()
                Case Keys.Escape
                    If sender Is m_Window Then ReturnFocus()
                    DeleteGuide()
                    RaiseEvent GuideClose(New GuideRowData(), False)
                Case Keys.Insert
                    If IsAddGuide AndAlso TargetControl IsNot Nothing AndAlso TargetControl.Text <> String.Empty Then
                        Dim added As New GuideRowData With {.Name = TargetControl.Text}
                        RaiseEvent AddGuide(TargetControl.Text, added)
                    ElseIf IsAddGuide AndAlso TargetControl Is Nothing Then
                        ' On a sheet the page reads what to add from its own cells.
                        Dim text As String = TargetCellText()
                        RaiseEvent AddGuide(text, New GuideRowData With {.Name = text})
                    End If
                Case Else
                    Return
            End Select
            e.Handled = True
        End Sub

        ''' <summary>Escape in the target closes the guide as Escape in the list does, Insert adds as there. Enter and Tab in the target
        ''' (in a sheet's target cell, which the observer's handler before this one has kept) close it as a choice.</summary>
        Private Sub Target_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            Select Case e.KeyCode
                Case Keys.Escape, Keys.Insert
                    Window_KeyDown(sender, e)
                Case Keys.Enter, Keys.Tab
                    If TargetControl Is Nothing AndAlso Not OnTargetCell() Then Return
                    Dim typed As String = If(TargetControl Is Nothing, TargetCellText(), TargetControl.Text).Trim()
                    Dim picked As GuideRowData = Nothing
                    For Each item As ListViewItem In m_List.Items
                        If typed <> String.Empty AndAlso DirectCast(item.Tag, GuideRowData).Code = typed Then picked = DirectCast(item.Tag, GuideRowData)
                    Next
                    If picked Is Nothing AndAlso typed = String.Empty Then picked = SelectedRow()
                    DeleteGuide()
                    RaiseEvent GuideClose(If(picked, New GuideRowData()), True)
                    e.Handled = True
            End Select
        End Sub

        Private Sub Pick()
            Dim picked As GuideRowData = SelectedRow()
            If picked Is Nothing Then Return
            ReturnFocus()
            DeleteGuide()
            RaiseEvent GuideClose(picked, True)
        End Sub

        ''' <summary>The row highlighted in the list; Nothing with none.</summary>
        Private Function SelectedRow() As GuideRowData
            If m_List Is Nothing OrElse m_List.SelectedItems.Count = 0 Then Return Nothing
            Return DirectCast(m_List.SelectedItems(0).Tag, GuideRowData)
        End Function

        ''' <summary>Closes the guide with no choice: the target's cell, sheet or page was left.</summary>
        Private Sub CloseWithoutChoice()
            If m_Window Is Nothing Then Return
            DeleteGuide()
            RaiseEvent GuideClose(New GuideRowData(), False)
        End Sub

        ''' <summary>Gives the target (or the edit box in it that had the focus) the focus back from the guide's window.</summary>
        Private Sub ReturnFocus()
            If m_Target Is Nothing OrElse m_Target.IsDisposed OrElse Not m_Target.Visible Then Return
            If m_Focused IsNot Nothing AndAlso m_Focused.Visible Then m_Focused.Focus() Else m_Target.Focus()
        End Sub

        ''' <summary>The control of container that is active (the form's active control, within the active control of a container).</summary>
        Private Shared Function ActiveIn(ByVal container As ContainerControl) As Control
            Dim active As Control = If(container Is Nothing, Nothing, container.ActiveControl)
            While TypeOf active Is ContainerControl AndAlso DirectCast(active, ContainerControl).ActiveControl IsNot Nothing
                active = DirectCast(active, ContainerControl).ActiveControl
            End While
            Return active
        End Function

        ''' <summary>The sheet's active cell is the guide's target cell.</summary>
        Private Function OnTargetCell() As Boolean
            If m_Sheet IsNot Nothing Then
                Return m_Sheet.ActivePosition.Column = TargetWorkSheetPosition.Column AndAlso m_Sheet.ActivePosition.Row = TargetWorkSheetPosition.Row
            End If
            Return m_MRowSheet IsNot Nothing AndAlso m_MRowSheet.ActivePosition.MRow = TargetMRowSheetPosition.MRow AndAlso
                   m_MRowSheet.ActivePosition.Column = TargetMRowSheetPosition.Column AndAlso m_MRowSheet.ActivePosition.Row = TargetMRowSheetPosition.Row
        End Function

        ''' <summary>The text of the target cell.</summary>
        Private Function TargetCellText() As String
            Dim text As String = Nothing
            If m_Sheet IsNot Nothing Then text = m_Sheet(TargetWorkSheetPosition).Text
            If m_MRowSheet IsNot Nothing Then text = m_MRowSheet(TargetMRowSheetPosition).Text
            Return If(text, String.Empty)
        End Function

        ''' <summary>A move out of the target cell (LeaveCell's handlers before this one have told the observer how) closes the guide.</summary>
        Private Sub Sheet_LeaveCell(ByVal sender As Object, ByVal e As LeaveCellEventArgs)
            If e.NewPosition.Column <> TargetWorkSheetPosition.Column OrElse e.NewPosition.Row <> TargetWorkSheetPosition.Row Then CloseWithoutChoice()
        End Sub

        Private Sub MRowSheet_LeaveCell(ByVal sender As Object, ByVal e As MLeaveCellEventArgs)
            If e.NewPosition.MRow <> TargetMRowSheetPosition.MRow OrElse e.NewPosition.Column <> TargetMRowSheetPosition.Column OrElse
               e.NewPosition.Row <> TargetMRowSheetPosition.Row Then CloseWithoutChoice()
        End Sub

        ''' <summary>The focus went from the target to another control of its form: once it has arrived there (not in the guide), the
        ''' guide closes.</summary>
        Private Sub Target_Leave(ByVal sender As Object, ByVal e As EventArgs)
            Dim target As Control = DirectCast(sender, Control)
            If Not target.IsHandleCreated Then Return
            target.BeginInvoke(New MethodInvoker(Sub()
                                                     If m_Target Is target AndAlso Not target.ContainsFocus AndAlso Not m_Window.ContainsFocus Then CloseWithoutChoice()
                                                 End Sub))
        End Sub

        ''' <summary>The target's page was hidden (another page, the input closed): the guide closes with it.</summary>
        Private Sub Target_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Not DirectCast(sender, Control).Visible Then CloseWithoutChoice()
        End Sub

        Private Sub Target_Disposed(ByVal sender As Object, ByVal e As EventArgs)
            DeleteGuide()
        End Sub

        ''' <summary>The screen position beside the target that GuidePosition asks for.</summary>
        Private Function PlaceNear() As Point
            Dim target As Control = m_Target
            If target Is Nothing Then Return Cursor.Position
            Dim bounds As Rectangle = target.RectangleToScreen(target.ClientRectangle)
            Dim name As String = GuidePosition.ToString().ToUpperInvariant()
            Dim x As Integer = If(name.Contains("RIGHT"), bounds.Right, If(name.Contains("LEFT") OrElse name.Contains("LFT"), bounds.Left - GuideSize.Width, bounds.Left))
            Dim y As Integer = If(name.Contains("TOP") OrElse name.Contains("UPPER"), bounds.Top - GuideSize.Height, bounds.Bottom)
            Dim screen As Rectangle = System.Windows.Forms.Screen.FromControl(target).WorkingArea
            Return New Point(System.Math.Max(screen.Left, System.Math.Min(x, screen.Right - GuideSize.Width)), System.Math.Max(screen.Top, System.Math.Min(y, screen.Bottom - GuideSize.Height)))
        End Function

        Private Shared Function Value(ByVal row As DataRow, ByVal column As String) As Object
            If Not row.Table.Columns.Contains(column) OrElse IsDBNull(row(column)) Then Return Nothing
            Return row(column)
        End Function

        Private Shared Function Column(ByVal row As DataRow, ByVal columnName As String) As String
            Dim v As Object = Value(row, columnName)
            Return If(v Is Nothing, String.Empty, CStr(v))
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then DeleteGuide()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
