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
            m_Window.Location = PlaceNear()
            Dim owner As Form = If(ParentForm, If(TargetControl IsNot Nothing, TargetControl.FindForm(), Nothing))
            m_Window.Show(owner)
            If m_List.Items.Count > 0 Then m_List.Items(0).Selected = True
            m_Target = If(TargetControl, If(CType(TargetWorkSheet, Control), TargetMRowSheet))
            If m_Target IsNot Nothing Then AddHandler m_Target.KeyDown, AddressOf Target_KeyDown
        End Sub

        ''' <summary>Adds row (an entry the user just added) to the list shown.</summary>
        Public Sub AddGuideRow(ByVal row As GuideRowData)
            If m_List Is Nothing OrElse row Is Nothing Then Return
            Dim item As New ListViewItem(If(row.Code Is Nothing, String.Empty, CStr(row.Code)))
            item.SubItems.Add(row.Name)
            If IsViewConnect Then item.SubItems.Add(row.NarrowName)
            item.Tag = row
            m_List.Items.Add(item)
        End Sub

        ''' <summary>Closes the guide without a choice.</summary>
        Public Sub DeleteGuide()
            If m_Window Is Nothing Then Return
            If m_Target IsNot Nothing Then RemoveHandler m_Target.KeyDown, AddressOf Target_KeyDown
            m_Target = Nothing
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
                    DeleteGuide()
                    RaiseEvent GuideClose(New GuideRowData(), False)
                Case Keys.Insert
                    If IsAddGuide AndAlso TargetControl IsNot Nothing AndAlso TargetControl.Text <> String.Empty Then
                        Dim added As New GuideRowData With {.Name = TargetControl.Text}
                        RaiseEvent AddGuide(TargetControl.Text, added)
                    End If
                Case Else
                    Return
            End Select
            e.Handled = True
        End Sub

        ''' <summary>Escape in the target closes the guide as Escape in the list does.</summary>
        Private Sub Target_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Escape Then Window_KeyDown(sender, e)
        End Sub

        Private Sub Pick()
            If m_List Is Nothing OrElse m_List.SelectedItems.Count = 0 Then Return
            Dim picked As GuideRowData = DirectCast(m_List.SelectedItems(0).Tag, GuideRowData)
            DeleteGuide()
            RaiseEvent GuideClose(picked, True)
        End Sub

        ''' <summary>The screen position beside the target that GuidePosition asks for.</summary>
        Private Function PlaceNear() As Point
            Dim target As Control = If(TargetControl, If(CType(TargetWorkSheet, Control), TargetMRowSheet))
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
