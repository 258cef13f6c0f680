Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' Opens screens by their FormID and keeps the tree of open screens (the menu at its root, each screen under
    ''' the screen that opened it), so that a screen can find its parent, a parent learns when a child closed,
    ''' and Shift+F12 closes them all.
    ''' </summary>
    Public Class FormController

        Public Shared ReadOnly Property Instance As New FormController()

        ''' <summary>One open screen in the tree.</summary>
        Public Class FormNode
            Public Property Form As FormBase
            Public Property Parent As FormNode
            Public ReadOnly Property Children As New List(Of FormNode)
        End Class

        Private m_Root As FormNode

        ''' <summary>The node of the first screen shown (the menu).</summary>
        Public ReadOnly Property RootNode As FormNode
            Get
                Return m_Root
            End Get
        End Property

        ''' <summary>Puts a screen that shows itself (the menu) into the tree; the first becomes the root.</summary>
        Friend Sub Register(ByVal form As FormBase)
            If FindNode(form) IsNot Nothing Then Return
            If m_Root Is Nothing Then
                m_Root = New FormNode With {.Form = form}
                AddHandler form.FormClosed, AddressOf Form_Closed
            End If
        End Sub

        ''' <summary>Shows form modally over owner, with owner's user context and holder; the child stays in the tree while open.</summary>
        Public Function ShowDialog(ByVal form As Form, ByVal owner As FormBase, Optional ByVal holder As DataHolder = Nothing) As DialogResult
            Dim node As FormNode = Nothing
            Dim child As FormBase = TryCast(form, FormBase)
            If child IsNot Nothing Then
                Prepare(child, owner, holder)
                node = AddNode(child, owner)
            End If
            Try
                Return form.ShowDialog(owner)
            Finally
                If node IsNot Nothing AndAlso node.Parent IsNot Nothing Then node.Parent.Children.Remove(node)
            End Try
        End Function

        ''' <summary>Opens the screen of formID as a new child window of owner.</summary>
        Friend Function OpenNew(ByVal formID As String, ByVal owner As FormBase, ByVal holder As DataHolder) As Boolean
            Dim child As FormBase = CreateForm(formID)
            If child Is Nothing Then Return False
            Prepare(child, owner, holder)
            AddNode(child, owner)
            AddHandler child.FormClosed, AddressOf Form_Closed
            If child.IsModalDialog Then
                child.ShowDialog(owner)
                child.Dispose()
            Else
                child.Show(owner)
            End If
            Return True
        End Function

        ''' <summary>Shows the screen of formID under owner: brings it forward when owner already has it open, else opens it. True when shown.</summary>
        Public Function OpenAppend(ByVal formID As String, ByVal owner As FormBase, ByVal holder As DataHolder) As Boolean
            Dim open As FormNode = FindChild(owner, formID)
            If open IsNot Nothing Then
                If holder IsNot Nothing Then open.Form.DataHolder = holder
                ShowWindow(open.Form)
                Return True
            End If
            Return OpenNew(formID, owner, holder)
        End Function

        ''' <summary>Closes owner's child screen of formID; notifyParent tells owner through ChildFormClosed.</summary>
        Public Sub CloseAt(ByVal owner As FormBase, ByVal formID As String, ByVal notifyParent As Boolean)
            Dim open As FormNode = FindChild(owner, formID)
            If open Is Nothing Then Return
            If Not notifyParent Then RemoveHandler open.Form.FormClosed, AddressOf Form_Closed
            open.Form.Close()
            If Not notifyParent Then RemoveNode(open)
        End Sub

        ''' <summary>The screen that opened form, or Nothing for the menu or a screen outside the tree.</summary>
        Public Function FindParentForm(ByVal form As FormBase) As FormBase
            Dim node As FormNode = FindNode(form)
            If node Is Nothing OrElse node.Parent Is Nothing Then Return Nothing
            Return node.Parent.Form
        End Function

        Public Sub ShowWindow(ByVal form As Form)
            If form.WindowState = FormWindowState.Minimized Then form.WindowState = FormWindowState.Normal
            form.Show()
            form.Activate()
        End Sub

        ''' <summary>Closes every screen, the deepest first, the menu last.</summary>
        Public Sub AllClose()
            If m_Root Is Nothing Then Return
            CloseTree(m_Root)
        End Sub

        ''' <summary>A copy of userContext that the caller may change without touching the screen's own.</summary>
        Public Function Copy2NewUserContext(ByVal userContext As UserContextData) As UserContextData
            Using stream As New MemoryStream()
                Dim formatter As New BinaryFormatter()
                formatter.Serialize(stream, userContext)
                stream.Position = 0
                Return DirectCast(formatter.Deserialize(stream), UserContextData)
            End Using
        End Function

        Private Function CloseTree(ByVal node As FormNode) As Boolean
            For Each child As FormNode In node.Children.ToArray()
                If Not CloseTree(child) Then Return False
            Next
            If node.Form.IsDisposed Then Return True
            node.Form.Close()
            ' A screen that refused to close (e.Cancel) stops the closing of its parents.
            Return node.Form.IsDisposed OrElse Not node.Form.Visible
        End Function

        Private Shared Sub Prepare(ByVal child As FormBase, ByVal owner As FormBase, ByVal holder As DataHolder)
            If child.UserContext Is Nothing AndAlso owner IsNot Nothing Then child.UserContext = owner.UserContext
            If holder IsNot Nothing Then child.DataHolder = holder
        End Sub

        ''' <summary>The screen class named formID in the program's assemblies; Nothing (with a message) when it is not in the build.</summary>
        Private Shared Function CreateForm(ByVal formID As String) As FormBase
            Dim found As Type = TypeFinder.Find(formID, GetType(FormBase), System.Reflection.Assembly.GetEntryAssembly())
            If found IsNot Nothing Then Return DirectCast(Activator.CreateInstance(found), FormBase)
            UIUtil.ShowErrorMessage(String.Format("画面 {0} はこのビルドにまだ含まれていません。", formID), MessageBoxButtons.OK, MessageBoxIcon.Exclamation, False)
            Return Nothing
        End Function

        Private Function AddNode(ByVal child As FormBase, ByVal owner As FormBase) As FormNode
            Dim parent As FormNode = If(owner Is Nothing, Nothing, FindNode(owner))
            If parent Is Nothing AndAlso owner IsNot Nothing Then
                Register(owner)
                parent = FindNode(owner)
            End If
            Dim node As New FormNode With {.Form = child, .Parent = parent}
            If parent IsNot Nothing Then parent.Children.Add(node)
            Return node
        End Function

        Private Sub Form_Closed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
            Dim node As FormNode = FindNode(DirectCast(sender, FormBase))
            If node Is Nothing Then Return
            RemoveNode(node)
            If node.Parent IsNot Nothing AndAlso Not node.Parent.Form.IsDisposed Then
                node.Parent.Form.ChildFormClosed(node.Form.FormID)
            End If
        End Sub

        Private Sub RemoveNode(ByVal node As FormNode)
            If node.Parent IsNot Nothing Then
                node.Parent.Children.Remove(node)
            ElseIf node Is m_Root Then
                m_Root = Nothing
            End If
        End Sub

        Private Function FindChild(ByVal owner As FormBase, ByVal formID As String) As FormNode
            Dim parent As FormNode = FindNode(owner)
            If parent Is Nothing Then Return Nothing
            Return parent.Children.FirstOrDefault(Function(n) n.Form.FormID = formID AndAlso Not n.Form.IsDisposed)
        End Function

        Private Function FindNode(ByVal form As FormBase) As FormNode
            If m_Root Is Nothing Then Return Nothing
            Return FindNode(m_Root, form)
        End Function

        Private Shared Function FindNode(ByVal node As FormNode, ByVal form As FormBase) As FormNode
            If node.Form Is form Then Return node
            For Each child As FormNode In node.Children
                Dim found As FormNode = FindNode(child, form)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

    End Class

End Namespace
