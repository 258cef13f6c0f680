' Stand-in for the Infragistics control library (Infragistics.Win.UltraWinTree, .UltraWinTabControl, .UltraWinEditors): tree, tab control, check box.

Namespace Infragistics.Win.UltraWinTree

    ''' <summary>Settings for a tree or a node: how nodes show (plain or with a check box) and whether they can be selected.</summary>
    Public Class Override
        Public Property NodeStyle As NodeStyle
        Public Property SelectionType As SelectType
    End Class

    ''' <summary>Nodes of a tree or of a node, found by index or by key.</summary>
    Public Class TreeNodesCollection
        Implements IEnumerable(Of UltraTreeNode)

        Private ReadOnly inner As TreeNodeCollection

        Friend Sub New(inner As TreeNodeCollection)
            Me.inner = inner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As UltraTreeNode
            Get
                Return DirectCast(inner(index), UltraTreeNode)
            End Get
        End Property

        Default Public ReadOnly Property Item(key As String) As UltraTreeNode
            Get
                Return DirectCast(inner(key), UltraTreeNode)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return inner.Count
            End Get
        End Property

        ''' <summary>
        ''' Duplicate keys are not checked in this stub: the node is added anyway and a lookup by
        ''' key finds the earlier one, while Infragistics refuses a key already in use.
        ''' </summary>
        Public Function Add(key As String, text As String) As UltraTreeNode
            Dim node As New UltraTreeNode(key, text)
            inner.Add(node)
            Return node
        End Function

        Public Sub Add(node As UltraTreeNode)
            inner.Add(node)
        End Sub

        Public Sub AddRange(nodes As UltraTreeNode())
            inner.AddRange(nodes)
        End Sub

        Public Sub Clear()
            inner.Clear()
        End Sub

        Public Function Exists(key As String) As Boolean
            Return inner.ContainsKey(key)
        End Function

        Public Function GetEnumerator() As IEnumerator(Of UltraTreeNode) Implements IEnumerable(Of UltraTreeNode).GetEnumerator
            Return inner.Cast(Of UltraTreeNode)().GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    ''' <summary>Node of the tree: a key, a text, a tag, child nodes and a check state.</summary>
    Public Class UltraTreeNode
        Inherits TreeNode

        Private _override As Override

        Public Sub New()
        End Sub

        Public Sub New(key As String, text As String)
            Me.Key = key
            Me.Text = text
        End Sub

        Public Property Key As String
            Get
                Return Name
            End Get
            Set(value As String)
                Name = value
            End Set
        End Property

        Public Shadows ReadOnly Property Nodes As TreeNodesCollection
            Get
                Return New TreeNodesCollection(MyBase.Nodes)
            End Get
        End Property

        Public Shadows ReadOnly Property Parent As UltraTreeNode
            Get
                Return TryCast(MyBase.Parent, UltraTreeNode)
            End Get
        End Property

        Public Property Override As Override
            Get
                If _override Is Nothing Then _override = New Override()
                Return _override
            End Get
            Set(value As Override)
                _override = value
            End Set
        End Property

        ''' <summary>
        ''' Indeterminate is stored as not checked in this stub and reads back as Unchecked, while
        ''' Infragistics keeps all three check states.
        ''' </summary>
        Public Property CheckedState As CheckState
            Get
                Return If(Checked, CheckState.Checked, CheckState.Unchecked)
            End Get
            Set(value As CheckState)
                Checked = (value = CheckState.Checked)
            End Set
        End Property

        Public Property Selected As Boolean
            Get
                Return TreeView IsNot Nothing AndAlso TreeView.SelectedNode Is Me
            End Get
            Set(value As Boolean)
                If value AndAlso TreeView IsNot Nothing Then TreeView.SelectedNode = Me
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return IsExpanded
            End Get
            Set(value As Boolean)
                If value Then Expand() Else Collapse()
            End Set
        End Property
    End Class

    Public Class NodeEventArgs
        Inherits EventArgs
        Public ReadOnly Property TreeNode As UltraTreeNode
        Public Sub New(node As UltraTreeNode)
            TreeNode = node
        End Sub
    End Class

    Public Class CancelableNodeEventArgs
        Inherits System.ComponentModel.CancelEventArgs
        Public ReadOnly Property TreeNode As UltraTreeNode
        Public Sub New(node As UltraTreeNode)
            TreeNode = node
        End Sub
    End Class

    ''' <summary>
    ''' Tree of nodes (a Windows Forms tree view): making a node the active (selected) one raises BeforeActivate, which may
    ''' cancel it, and AfterActivate;
    ''' nodes whose override asks for a check box show one; SelectType.None on the tree's override keeps the mouse from selecting.
    ''' </summary>
    Public Class UltraTree
        Inherits TreeView
        Implements ISupportInitialize

        Private _override As New Override()

        ''' <summary>
        ''' Both colours are only stored in this stub; Infragistics uses them when drawing the tree.
        ''' </summary>
        Public Property NodeConnectorColor As Color
        Public Property ImageTransparentColor As Color

        Public Event BeforeActivate As EventHandler(Of CancelableNodeEventArgs)
        Public Event AfterActivate As EventHandler(Of NodeEventArgs)

        Public Sub New()
            HideSelection = False
        End Sub

        Public Property Override As Override
            Get
                Return _override
            End Get
            Set(value As Override)
                _override = If(value, New Override())
            End Set
        End Property

        Public Shadows ReadOnly Property Nodes As TreeNodesCollection
            Get
                Return New TreeNodesCollection(MyBase.Nodes)
            End Get
        End Property

        ''' <summary>The selected node.</summary>
        Public Property ActiveNode As UltraTreeNode
            Get
                Return TryCast(SelectedNode, UltraTreeNode)
            End Get
            Set(value As UltraTreeNode)
                SelectedNode = value
            End Set
        End Property

        ''' <summary>The node of that key anywhere in the tree, or Nothing.</summary>
        Public Function GetNodeByKey(key As String) As UltraTreeNode
            Dim found = MyBase.Nodes.Find(key, True)
            Return If(found.Length = 0, Nothing, TryCast(found(0), UltraTreeNode))
        End Function

        Protected Overrides Sub OnBeforeSelect(e As TreeViewCancelEventArgs)
            If e.Action = TreeViewAction.ByMouse AndAlso _override.SelectionType = SelectType.None Then e.Cancel = True
            If Not e.Cancel AndAlso TypeOf e.Node Is UltraTreeNode Then
                Dim args As New CancelableNodeEventArgs(DirectCast(e.Node, UltraTreeNode))
                RaiseEvent BeforeActivate(Me, args)
                e.Cancel = args.Cancel
            End If
            If Not e.Cancel Then MyBase.OnBeforeSelect(e)
        End Sub

        Protected Overrides Sub OnAfterSelect(e As TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            If TypeOf e.Node Is UltraTreeNode Then RaiseEvent AfterActivate(Me, New NodeEventArgs(DirectCast(e.Node, UltraTreeNode)))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' The Windows Forms switch covers the whole tree, so one check-box node gives every
            ' node a check box, and only nodes present at EndInit count; Infragistics sets the
            ' style node by node.
            CheckBoxes = HasCheckBoxNode(MyBase.Nodes)
            EndUpdate()
        End Sub

        Private Shared Function HasCheckBoxNode(nodes As TreeNodeCollection) As Boolean
            For Each n As TreeNode In nodes
                Dim u = TryCast(n, UltraTreeNode)
                If u IsNot Nothing AndAlso u.Override.NodeStyle = NodeStyle.CheckBox Then Return True
                If HasCheckBoxNode(n.Nodes) Then Return True
            Next
            Return False
        End Function
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinTabControl

    ''' <summary>Page of a tab: holds the controls shown while its tab is selected.</summary>
    Public Class UltraTabPageControl
        Inherits Panel
    End Class

    ''' <summary>Page whose controls show on every tab.</summary>
    Public Class UltraTabSharedControlsPage
        Inherits Panel
    End Class

    Public Class UltraTab
        Public Property Text As String = ""
        Public Property Key As String = ""
        Public Property TabPage As UltraTabPageControl
        Public Property Visible As Boolean = True
    End Class

    Public Class UltraTabsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraTab)

        Private ReadOnly owner As UltraTabControl

        Friend Sub New(owner As UltraTabControl)
            Me.owner = owner
        End Sub

        Public Sub AddRange(tabs As UltraTab())
            For Each t In tabs
                Add(t)
            Next
        End Sub

        ''' <summary>
        ''' Only insertion reaches the control in this stub, so removing the selected tab leaves it
        ''' as SelectedTab; Infragistics updates the control on removal too.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As UltraTab)
            MyBase.InsertItem(index, item)
            owner.TabsChanged()
        End Sub
    End Class

    ''' <summary>
    ''' Tab control: a row of tabs over the page of the selected tab. The controls of the shared page are moved onto
    ''' whichever page is shown.
    ''' </summary>
    Public Class UltraTabControl
        Inherits Control
        Implements ISupportInitialize

        Private Const HeaderHeight As Integer = 24
        Private _selectedTab As UltraTab

        Public Event SelectedTabChanged As EventHandler

        Public ReadOnly Property Tabs As UltraTabsCollection
        Public Property SharedControlsPage As UltraTabSharedControlsPage

        Public Sub New()
            Tabs = New UltraTabsCollection(Me)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Public Property SelectedTab As UltraTab
            Get
                Return _selectedTab
            End Get
            Set(value As UltraTab)
                If value Is _selectedTab Then Return
                _selectedTab = value
                ShowSelected()
                RaiseEvent SelectedTabChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Sub TabsChanged()
            If _selectedTab Is Nothing AndAlso Tabs.Count > 0 Then _selectedTab = Tabs(0)
            ShowSelected()
        End Sub

        Private Sub ShowSelected()
            For Each t In Tabs
                If t.TabPage Is Nothing Then Continue For
                Dim isSelected = t Is _selectedTab
                If isSelected Then
                    t.TabPage.SetBounds(1, HeaderHeight, Math.Max(0, Width - 2), Math.Max(0, Height - HeaderHeight - 1))
                    If SharedControlsPage IsNot Nothing Then
                        For Each c In SharedControlsPage.Controls.Cast(Of Control)().ToList()
                            t.TabPage.Controls.Add(c)
                        Next
                    End If
                End If
                t.TabPage.Visible = isSelected
            Next
            Invalidate()
        End Sub

        ''' <summary>
        ''' Hidden tabs still take their width here, leaving a gap in the row, whereas Infragistics
        ''' closes the row up over a hidden tab.
        ''' </summary>
        Private Function TabBounds(index As Integer) As Rectangle
            Dim x = 2
            For i = 0 To index - 1
                x += TextRenderer.MeasureText(Tabs(i).Text, Font).Width + 16
            Next
            Return New Rectangle(x, 2, TextRenderer.MeasureText(Tabs(index).Text, Font).Width + 16, HeaderHeight - 2)
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            For i = 0 To Tabs.Count - 1
                If Tabs(i).Visible AndAlso TabBounds(i).Contains(e.Location) Then SelectedTab = Tabs(i)
            Next
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            ShowSelected()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            For i = 0 To Tabs.Count - 1
                If Not Tabs(i).Visible Then Continue For
                Dim r = TabBounds(i)
                If Tabs(i) Is _selectedTab Then
                    e.Graphics.FillRectangle(SystemBrushes.Window, r)
                End If
                ControlPaint.DrawBorder(e.Graphics, r, SystemColors.ControlDark, ButtonBorderStyle.Solid)
                TextRenderer.DrawText(e.Graphics, Tabs(i).Text, Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
            ControlPaint.DrawBorder(e.Graphics, New Rectangle(0, HeaderHeight - 1, Width, Height - HeaderHeight + 1), SystemColors.ControlDark, ButtonBorderStyle.Solid)
            MyBase.OnPaint(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowSelected()
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinEditors

    ''' <summary>Picture box: shows Image (an Image, or Nothing) scaled into the box when ScaleImage asks for it.</summary>
    Public Class UltraPictureBox
        Inherits PictureBox

        Private _scaleImage As ScaleImage

        Public Property BorderShadowColor As Color
        Public Property ImageTransparentColor As Color

        Public Shadows Property Image As Object
            Get
                Return MyBase.Image
            End Get
            Set(value As Object)
                ' Only an Image object is kept in this stub; other values Infragistics accepts,
                ' such as an image-list index or key, become Nothing.
                MyBase.Image = TryCast(value, Image)
            End Set
        End Property

        Public Property ScaleImage As ScaleImage
            Get
                Return _scaleImage
            End Get
            Set(value As ScaleImage)
                _scaleImage = value
                SizeMode = If(value = ScaleImage.None, PictureBoxSizeMode.Normal, PictureBoxSizeMode.Zoom)
            End Set
        End Property
    End Class

    ''' <summary>Check box (a Windows Forms check box) with an appearance.</summary>
    Public Class UltraCheckEditor
        Inherits CheckBox
        Implements ISupportInitialize

        Public Property Appearance As AppearanceBase = New Infragistics.Win.Appearance()

        Public Property BackColorInternal As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' Appearance colours are copied only here, so later changes to the appearance have no
            ' effect in this stub; Infragistics redraws the editor when they change.
            If Appearance.ForeColor <> Color.Empty Then ForeColor = Appearance.ForeColor
            If Appearance.BackColor <> Color.Empty Then BackColor = Appearance.BackColor
        End Sub
    End Class

End Namespace
