Imports System.Drawing
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinTree

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' Base of the tree input screens: a tree of pages on the left (treBase) and the current page on the right
    ''' (pnlBaseApp). A node's Tag names its page class ("class,tab2,tab3"); picking the node asks the shown page
    ''' to check and save (PageBeforeSelect; True keeps it shown), then shows the picked page (created on first use; at most
    ''' MaxInstancePage pages are kept). The screen's function keys also reach the current page.
    ''' </summary>
    Public Class TreeInputBase2
        Inherits FormBase

        Protected Friend WithEvents pnlBaseUser1 As JalnorexPanel
        Protected Friend WithEvents pnlBaseUser2 As JalnorexPanel
        Protected Friend WithEvents pnlBaseTree As JalnorexPanel
        Protected Friend WithEvents pnlBaseFixedArea As JalnorexPanel
        Protected Friend WithEvents JalnorexGroupBox1 As JalnorexGroupBox
        ''' <summary>Checked: Enter moves to the next input item (Shift+Enter back).</summary>
        Protected Friend WithEvents chkBaseMoveItem As JalnorexCheckEditor
        Protected Friend WithEvents treBase As UltraTree
        Protected Friend WithEvents treBaseSplitter As Splitter
        Protected Friend WithEvents pnlBaseApp As JalnorexPanel
        Protected Friend WithEvents JalnorexStatusBar1 As JalnorexStatusBar

        Private m_CurrentPage As TreePageBase2
        Private ReadOnly m_Pages As New Dictionary(Of String, TreePageBase2)
        ''' <summary>The keys of the created pages, the most recently shown last.</summary>
        Private ReadOnly m_Recent As New List(Of String)

        Public Sub New()
            MyBase.New()
            Me.pnlBaseUser1 = New JalnorexPanel()
            Me.pnlBaseUser2 = New JalnorexPanel()
            Me.pnlBaseTree = New JalnorexPanel()
            Me.pnlBaseFixedArea = New JalnorexPanel()
            Me.JalnorexGroupBox1 = New JalnorexGroupBox()
            Me.chkBaseMoveItem = New JalnorexCheckEditor()
            Me.treBase = New UltraTree()
            Me.treBaseSplitter = New Splitter()
            Me.pnlBaseApp = New JalnorexPanel()
            Me.JalnorexStatusBar1 = New JalnorexStatusBar() With {.Name = "JalnorexStatusBar1", .Dock = DockStyle.Bottom}
            Me.SuspendLayout()
            Me.pnlBaseUser1.Name = "pnlBaseUser1"
            Me.pnlBaseUser1.Dock = DockStyle.Top
            Me.pnlBaseUser1.Height = 0
            Me.pnlBaseUser2.Name = "pnlBaseUser2"
            Me.pnlBaseUser2.Dock = DockStyle.Bottom
            Me.pnlBaseUser2.Height = 0
            Me.chkBaseMoveItem.Name = "chkBaseMoveItem"
            Me.chkBaseMoveItem.Text = "Enterで次の項目へ移動"
            Me.chkBaseMoveItem.Dock = DockStyle.Fill
            Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
            Me.JalnorexGroupBox1.Dock = DockStyle.Fill
            Me.JalnorexGroupBox1.Controls.Add(Me.chkBaseMoveItem)
            Me.pnlBaseFixedArea.Name = "pnlBaseFixedArea"
            Me.pnlBaseFixedArea.Dock = DockStyle.Top
            Me.pnlBaseFixedArea.Height = 36
            Me.pnlBaseFixedArea.Controls.Add(Me.JalnorexGroupBox1)
            Me.treBase.Name = "treBase"
            Me.treBase.Dock = DockStyle.Fill
            Me.pnlBaseTree.Name = "pnlBaseTree"
            Me.pnlBaseTree.Dock = DockStyle.Left
            Me.pnlBaseTree.Width = 184
            Me.pnlBaseTree.Controls.Add(Me.treBase)
            Me.treBaseSplitter.Name = "treBaseSplitter"
            Me.treBaseSplitter.Dock = DockStyle.Left
            Me.pnlBaseApp.Name = "pnlBaseApp"
            Me.pnlBaseApp.Dock = DockStyle.Fill
            Me.pnlBaseApp.AutoScroll = True
            Me.Controls.Add(Me.pnlBaseApp)
            ' The fixed area lies on the form, above the page and right of the tree (the screens' designers order it among
            ' the form's own controls).
            Me.Controls.Add(Me.pnlBaseFixedArea)
            Me.Controls.Add(Me.treBaseSplitter)
            Me.Controls.Add(Me.pnlBaseTree)
            Me.Controls.Add(Me.pnlBaseUser2)
            Me.Controls.Add(Me.pnlBaseUser1)
            Me.Controls.Add(Me.JalnorexStatusBar1)
            ' The header and the function bar keep the outer edges.
            Me.Controls.SetChildIndex(Me.uclBaseHeader, Me.Controls.Count - 1)
            Me.Controls.SetChildIndex(Me.uclBaseFunction, Me.Controls.Count - 1)
            Me.ResumeLayout(False)
        End Sub

        ''' <summary>The screen may be enlarged with the window (SizeChangeController).</summary>
        Public Property IsExpansion As Boolean

        ''' <summary>How many pages are kept created at most; 0 keeps all.</summary>
        Public Property MaxInstancePage As Integer

        ''' <summary>The page shown now.</summary>
        Public ReadOnly Property CurrentPage As TreePageBase2
            Get
                Return m_CurrentPage
            End Get
        End Property

        ''' <summary>
        ''' Adds the node key (text name) for the page class tab1 (without tab1 a heading node; tab2, tab3 are kept in its Tag) under the node
        ''' parentKey when isChild, else at the top; style and state give its check box.
        ''' </summary>
        Protected Sub NodeAdd(ByVal key As String, ByVal name As String, Optional ByVal tab1 As String = Nothing, Optional ByVal tab2 As String = Nothing, Optional ByVal tab3 As String = Nothing, _
                              Optional ByVal style As NodeStyle? = Nothing, Optional ByVal state As CheckState = CheckState.Unchecked, Optional ByVal parentKey As String = Nothing, Optional ByVal isChild As Boolean = False)
            Dim parent As UltraTreeNode = If(isChild AndAlso Not String.IsNullOrEmpty(parentKey), treBase.GetNodeByKey(parentKey), Nothing)
            Dim nodes As TreeNodesCollection = If(parent Is Nothing, treBase.Nodes, parent.Nodes)
            Dim node As UltraTreeNode = nodes.Add(key, name)
            node.Tag = String.Join(",", {tab1, tab2, tab3})
            If style.HasValue Then node.Override.NodeStyle = style.Value
            node.CheckedState = state
        End Sub

        ''' <summary>Opens the tree and shows the first page.</summary>
        Protected Sub CreateInstance()
            treBase.ExpandAll()
            Dim first As UltraTreeNode = PageNodes().FirstOrDefault()
            If first IsNot Nothing Then treBase.ActiveNode = first
        End Sub

        ''' <summary>Shows the page after the current one.</summary>
        Public Sub MoveNext()
            Dim nodes As List(Of UltraTreeNode) = PageNodes()
            Dim index As Integer = nodes.FindIndex(Function(n) n.Key = CurrentKey())
            If index >= 0 AndAlso index + 1 < nodes.Count Then treBase.ActiveNode = nodes(index + 1)
        End Sub

        ''' <summary>Picks the node key and shows its page (as a click on the node would).</summary>
        Protected Sub treeActiveControl(ByVal key As String)
            Dim node As UltraTreeNode = treBase.GetNodeByKey(key)
            If node IsNot Nothing Then treBase.ActiveNode = node
        End Sub

        ''' <summary>True when no page node follows the node of page.</summary>
        Friend Function IsLastPage(ByVal page As TreePageBase2) As Boolean
            Dim key As String = m_Pages.FirstOrDefault(Function(p) p.Value Is page).Key
            Dim last As UltraTreeNode = PageNodes().LastOrDefault()
            Return last Is Nothing OrElse last.Key = key
        End Function

        Friend Overrides Sub OnFunctionKeyDown(ByVal number As Integer, ByVal shift As Boolean)
            MyBase.OnFunctionKeyDown(number, shift)
            If m_CurrentPage IsNot Nothing Then m_CurrentPage.RaiseFunctionKeyDown(number, shift)
        End Sub

        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            If (keyData And Keys.KeyCode) = Keys.Enter AndAlso (keyData And (Keys.Control Or Keys.Alt)) = Keys.None _
               AndAlso chkBaseMoveItem.Checked AndAlso Not TypeOf Me.ActiveControl Is IButtonControl Then
                Me.SelectNextControl(Me.ActiveControl, (keyData And Keys.Shift) <> Keys.Shift, True, True, True)
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Private Sub treBase_NodeMouseClick(ByVal sender As Object, ByVal e As TreeNodeMouseClickEventArgs) Handles treBase.NodeMouseClick
            ' A click picks the node's page even where the tree's settings keep the mouse from selecting.
            If e.Button = MouseButtons.Left AndAlso e.Node IsNot treBase.SelectedNode Then treBase.ActiveNode = TryCast(e.Node, UltraTreeNode)
        End Sub

        Private Sub treBase_BeforeSelect(ByVal sender As Object, ByVal e As TreeViewCancelEventArgs) Handles treBase.BeforeSelect
            Dim node As UltraTreeNode = TryCast(e.Node, UltraTreeNode)
            If m_CurrentPage Is Nothing OrElse PageClass(node) = String.Empty OrElse node.Key = CurrentKey() Then Return
            If m_CurrentPage.PageBeforeSelect() Then e.Cancel = True
        End Sub

        Private Sub treBase_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles treBase.AfterSelect
            Dim node As UltraTreeNode = TryCast(e.Node, UltraTreeNode)
            Dim className As String = PageClass(node)
            If className = String.Empty OrElse node.Key = CurrentKey() Then Return
            Dim page As TreePageBase2 = GetPage(node.Key, className)
            If page Is Nothing Then Return
            Dim previous As TreePageBase2 = m_CurrentPage
            pnlBaseApp.AutoScrollMinSize = page.MinimumSize
            page.Visible = True
            page.BringToFront()
            m_CurrentPage = page
            If previous IsNot Nothing AndAlso previous IsNot page Then previous.Visible = False
            m_Recent.Remove(node.Key)
            m_Recent.Add(node.Key)
            DropOldPages()
            page.PageAfterSelect()
        End Sub

        ''' <summary>The page of the node key, created (class className of the screen's program) when not yet there.</summary>
        Private Function GetPage(ByVal key As String, ByVal className As String) As TreePageBase2
            Dim page As TreePageBase2 = Nothing
            If m_Pages.TryGetValue(key, page) AndAlso Not page.IsDisposed Then Return page
            Dim pageType As Type = TypeFinder.Find(className, GetType(TreePageBase2), Me.GetType().Assembly)
            If pageType Is Nothing Then
                UIUtil.ShowErrorMessage(String.Format("ページ {0} はこのビルドにまだ含まれていません。", className), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, False)
                Return Nothing
            End If
            page = DirectCast(Activator.CreateInstance(pageType), TreePageBase2)
            ' The page fills the page area but keeps at least the size its designer gave it, and the width of a child that
            ' reaches past it (menu 23's panel, whose scroll bar lies there): a larger page scrolls inside the area.
            page.MinimumSize = New Size(page.Controls.Cast(Of Control)().Aggregate(page.Width, Function(w, c) System.Math.Max(w, c.Right)), page.Height)
            page.Dock = DockStyle.Fill
            page.Visible = False
            pnlBaseApp.Controls.Add(page)
            m_Pages(key) = page
            Return page
        End Function

        ''' <summary>Disposes the pages shown longest ago beyond MaxInstancePage (they saved their input when left).</summary>
        Private Sub DropOldPages()
            While MaxInstancePage > 0 AndAlso m_Recent.Count > MaxInstancePage
                Dim oldKey As String = m_Recent(0)
                m_Recent.RemoveAt(0)
                Dim page As TreePageBase2 = m_Pages(oldKey)
                m_Pages.Remove(oldKey)
                pnlBaseApp.Controls.Remove(page)
                page.Dispose()
            End While
        End Sub

        Private Function CurrentKey() As String
            If m_CurrentPage Is Nothing Then Return Nothing
            Return m_Pages.FirstOrDefault(Function(p) p.Value Is m_CurrentPage).Key
        End Function

        ''' <summary>The nodes that have a page, in the order the tree shows them.</summary>
        Private Function PageNodes() As List(Of UltraTreeNode)
            Dim result As New List(Of UltraTreeNode)
            CollectPageNodes(treBase.Nodes, result)
            Return result
        End Function

        Private Shared Sub CollectPageNodes(ByVal nodes As TreeNodesCollection, ByVal result As List(Of UltraTreeNode))
            For Each node As UltraTreeNode In nodes
                If PageClass(node) <> String.Empty Then result.Add(node)
                CollectPageNodes(node.Nodes, result)
            Next
        End Sub

        Private Shared Function PageClass(ByVal node As UltraTreeNode) As String
            If node Is Nothing OrElse node.Tag Is Nothing Then Return String.Empty
            Return CStr(node.Tag).Split(","c)(0).Trim()
        End Function

    End Class

End Namespace
