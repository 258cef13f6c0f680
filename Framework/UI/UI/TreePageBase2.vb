Imports System.Drawing
Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' One page of a tree input screen (TreeInputBase2): a panel shown right of the tree when its node is picked.
    ''' Before another page is picked the page checks (PageCheck) and saves (PageSave) its input; the confirm
    ''' button moves on. While the page is shown, the screen's function keys reach it as its FnKeyDown events.
    ''' </summary>
    Public Class TreePageBase2
        Inherits UserControl

        Public Event F1KeyDown()
        Public Event F2KeyDown()
        Public Event F3KeyDown()
        Public Event F4KeyDown()
        Public Event F5KeyDown()
        Public Event F6KeyDown()
        Public Event F7KeyDown()
        Public Event F8KeyDown()
        Public Event F9KeyDown()
        Public Event F10KeyDown()
        Public Event F11KeyDown()
        Public Event F12KeyDown()
        Public Event SF1KeyDown()
        Public Event SF2KeyDown()
        Public Event SF3KeyDown()
        Public Event SF4KeyDown()
        Public Event SF5KeyDown()
        Public Event SF6KeyDown()
        Public Event SF7KeyDown()
        Public Event SF8KeyDown()
        Public Event SF9KeyDown()
        Public Event SF10KeyDown()
        Public Event SF11KeyDown()
        Public Event SF12KeyDown()

        ''' <summary>The confirm button: the next page, or closing on the last page. It keeps to the page's bottom right corner as the page grows.</summary>
        Protected Friend WithEvents btnAffirmation As JalnorexButton

        Public Sub New()
            Me.btnAffirmation = New JalnorexButton()
            Me.SuspendLayout()
            Me.btnAffirmation.Name = "btnAffirmation"
            Me.btnAffirmation.Text = "確認"
            Me.btnAffirmation.Location = New Point(736, 540)
            Me.btnAffirmation.Size = New Size(88, 32)
            Me.btnAffirmation.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            Me.Controls.Add(Me.btnAffirmation)
            Me.Size = New Size(832, 580)
            Me.ResumeLayout(False)
        End Sub

        ''' <summary>The tree input screen that shows this page.</summary>
        Public ReadOnly Property TreeBase As TreeInputBase2
            Get
                Return TryCast(Me.ParentForm, TreeInputBase2)
            End Get
        End Property

        ''' <summary>True when no page follows this one in the tree.</summary>
        Public ReadOnly Property IsLastPage As Boolean
            Get
                Return Me.TreeBase Is Nothing OrElse Me.TreeBase.IsLastPage(Me)
            End Get
        End Property

        ''' <summary>The function-key bar of the screen.</summary>
        Protected ReadOnly Property FunctionControler As JalnorexFunctionControl
            Get
                If Me.TreeBase Is Nothing Then Return Nothing
                Return Me.TreeBase.FunctionControl
            End Get
        End Property

        ''' <summary>Checks the page's input; True when there is an error (the page stays shown), as the pages' overrides use it.</summary>
        Protected Friend Overridable Function PageCheck() As Boolean
            Return Not Me.Validate()
        End Function

        ''' <summary>Writes the page's input into the screen's data.</summary>
        Protected Friend Overridable Function PageSave() As Boolean
            Return True
        End Function

        ''' <summary>
        ''' Called before another page is picked (and when the screen closes): check, then save. True keeps the page
        ''' shown (the change or close is cancelled), as the pages' overrides use it; their PageSave result is not a check.
        ''' </summary>
        Protected Friend Overridable Function PageBeforeSelect() As Boolean
            If PageCheck() Then Return True
            PageSave()
            Return False
        End Function

        ''' <summary>Called after the page has been picked and shown.</summary>
        Protected Friend Overridable Sub PageAfterSelect()
        End Sub

        ''' <summary>Takes the error marks off every input control inside container.</summary>
        Protected Sub ClearErrorField(ByVal container As Control)
            For Each c As Control In container.Controls
                Dim field As IErrorField = TryCast(c, IErrorField)
                If field IsNot Nothing Then field.ClearError()
                If c.HasChildren Then ClearErrorField(c)
            Next
        End Sub

        Friend Sub RaiseFunctionKeyDown(ByVal number As Integer, ByVal shift As Boolean)
            If shift Then
                Select Case number
                    Case 1 : RaiseEvent SF1KeyDown()
                    Case 2 : RaiseEvent SF2KeyDown()
                    Case 3 : RaiseEvent SF3KeyDown()
                    Case 4 : RaiseEvent SF4KeyDown()
                    Case 5 : RaiseEvent SF5KeyDown()
                    Case 6 : RaiseEvent SF6KeyDown()
                    Case 7 : RaiseEvent SF7KeyDown()
                    Case 8 : RaiseEvent SF8KeyDown()
                    Case 9 : RaiseEvent SF9KeyDown()
                    Case 10 : RaiseEvent SF10KeyDown()
                    Case 11 : RaiseEvent SF11KeyDown()
                    Case 12 : RaiseEvent SF12KeyDown()
                End Select
            Else
                Select Case number
                    Case 1 : RaiseEvent F1KeyDown()
                    Case 2 : RaiseEvent F2KeyDown()
                    Case 3 : RaiseEvent F3KeyDown()
                    Case 4 : RaiseEvent F4KeyDown()
                    Case 5 : RaiseEvent F5KeyDown()
                    Case 6 : RaiseEvent F6KeyDown()
                    Case 7 : RaiseEvent F7KeyDown()
                    Case 8 : RaiseEvent F8KeyDown()
                    Case 9 : RaiseEvent F9KeyDown()
                    Case 10 : RaiseEvent F10KeyDown()
                    Case 11 : RaiseEvent F11KeyDown()
                    Case 12 : RaiseEvent F12KeyDown()
                End Select
            End If
        End Sub

    End Class

End Namespace
