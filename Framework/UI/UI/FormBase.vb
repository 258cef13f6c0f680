Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.UI

    ''' <summary>
    ''' Base of every screen: the user context it works for, the data handed over by the screen that opened it,
    ''' its header and its function-key bar. F1..F12 and Shift+F1..F12 (keys or bar buttons) are raised as the
    ''' form's FnKeyDown / SFnKeyDown events; other screens are opened through FormController by their FormID.
    ''' </summary>
    Public Class FormBase
        Inherits Form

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

        Protected Friend WithEvents uclBaseHeader As JalnorexHeaderControl
        Protected Friend WithEvents uclBaseFunction As JalnorexFunctionControl

        ''' <summary>The function-key bar that drives the key events (a screen may place its own).</summary>
        Private m_Function As JalnorexFunctionControl
        Private m_FormID As String

        Public Sub New()
            MyBase.New()
            Me.uclBaseHeader = New JalnorexHeaderControl()
            Me.uclBaseFunction = New JalnorexFunctionControl()
            Me.SuspendLayout()
            Me.uclBaseHeader.Name = "uclBaseHeader"
            Me.uclBaseHeader.Dock = DockStyle.Top
            Me.uclBaseHeader.TabStop = False
            Me.uclBaseFunction.Name = "uclBaseFunction"
            Me.uclBaseFunction.Dock = DockStyle.Bottom
            Me.uclBaseFunction.TabStop = False
            Me.uclBaseFunction.F12KeyText = "終了"
            Me.uclBaseFunction.SF12KeyText = "全終了"
            Me.Controls.Add(Me.uclBaseFunction)
            Me.Controls.Add(Me.uclBaseHeader)
            Me.AutoScaleMode = AutoScaleMode.None
            Me.ClientSize = New System.Drawing.Size(1016, 696)
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.KeyPreview = True
            Me.ResumeLayout(False)
            UseFunctionControl(Me.uclBaseFunction)
        End Sub

        ''' <summary>Who works on which client and fiscal year.</summary>
        Public Property UserContext As UserContextData

        ''' <summary>The data handed over by the screen that opened this one.</summary>
        Public Property DataHolder As DataHolder

        ''' <summary>The screen's ID, by which FormController finds and opens it: its class name unless set.</summary>
        Public Property FormID As String
            Get
                Return If(String.IsNullOrEmpty(m_FormID), Me.GetType().Name, m_FormID)
            End Get
            Set(ByVal value As String)
                m_FormID = value
            End Set
        End Property

        ''' <summary>The help topic of the screen.</summary>
        Public Property HelpID As String

        ''' <summary>The screen opens as a dialog over its parent (NextFormOpen, OpenAppend wait until it closes).</summary>
        Public Property IsModalDialog As Boolean

        ''' <summary>Opens the screen of formID as a child of this screen, handing it holder.</summary>
        Public Function NextFormOpen(ByVal formID As String, ByVal holder As DataHolder) As Boolean
            Return FormController.Instance.OpenNew(formID, Me, holder)
        End Function

        ''' <summary>Called when a child screen opened by NextFormOpen/OpenAppend has closed.</summary>
        Public Overridable Sub ChildFormClosed(ByVal childFormName As String)
        End Sub

        Public Sub CloseMe()
            Me.Close()
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            AdoptPlacedControls()
            If Me.UserContext IsNot Nothing Then
                FillHeader()
            End If
            FormController.Instance.Register(Me)
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>
        ''' A screen whose designer places its own header or function bar uses those: the base ones are taken off
        ''' and the key events follow the placed bar.
        ''' </summary>
        Private Sub AdoptPlacedControls()
            Dim placedFunction As JalnorexFunctionControl = Me.Controls.OfType(Of JalnorexFunctionControl)().FirstOrDefault(Function(c) c IsNot uclBaseFunction)
            If placedFunction IsNot Nothing Then
                Me.Controls.Remove(uclBaseFunction)
                UseFunctionControl(placedFunction)
            End If
            If Me.Controls.OfType(Of JalnorexHeaderControl)().Any(Function(c) c IsNot uclBaseHeader) Then Me.Controls.Remove(uclBaseHeader)
            ' A base bar that would cover a control the screen's designer placed (not docked) is taken off too: such a screen
            ' (a small dialog, as the return input's check window frmHtsKenzan) lays its own buttons where the bar would lie.
            Me.PerformLayout()
            For Each bar As Control In New Control() {uclBaseHeader, uclBaseFunction}
                If Me.Controls.Contains(bar) AndAlso Me.Controls.Cast(Of Control)().Any(Function(c) c IsNot bar AndAlso c.Dock = DockStyle.None AndAlso c.Bounds.IntersectsWith(bar.Bounds)) Then Me.Controls.Remove(bar)
            Next
        End Sub

        Private Sub FillHeader()
            Dim header As JalnorexHeaderControl = Me.Controls.OfType(Of JalnorexHeaderControl)().FirstOrDefault()
            If header Is Nothing Then Return
            header.FormTitle = Me.Text
            header.ActiveSubSystem = Me.UserContext.SubSystemID
            header.KomonNumber = Me.UserContext.Komonsaki.KomonsakiID
            header.KomonName = Me.UserContext.Komonsaki.Name
            header.NendoFrom = Me.UserContext.Komonsaki.FromJigyoNendo.ToString("yyyy/MM/dd")
            header.NendoTo = Me.UserContext.Komonsaki.ToJigyoNendo.ToString("yyyy/MM/dd")
            header.IsKanendo = Me.UserContext.IsKanendo
        End Sub

        Private Sub UseFunctionControl(ByVal control As JalnorexFunctionControl)
            If m_Function IsNot Nothing Then RemoveHandler m_Function.FunctionKeyDown, AddressOf Function_KeyDown
            m_Function = control
            AddHandler m_Function.FunctionKeyDown, AddressOf Function_KeyDown
        End Sub

        Private m_WmClose As Boolean

        ''' <summary>
        ''' A dialog closed by setting its DialogResult in code tells FormClosing CloseReason.None, a close by Close or the
        ''' window's close box UserClosing, as the screens tell them apart (menu 72's second screen turns a user close into OK,
        ''' which closes its parent too, and keeps F2's Cancel, back to the parent). Mono reports UserClosing for both.
        ''' </summary>
        Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
            If Not (Me.Modal AndAlso Not m_WmClose AndAlso e.CloseReason = CloseReason.UserClosing) Then
                MyBase.OnFormClosing(e)
                Return
            End If
            Dim byCode As New FormClosingEventArgs(CloseReason.None, e.Cancel)
            MyBase.OnFormClosing(byCode)
            e.Cancel = byCode.Cancel
        End Sub

        Protected Overrides Sub WndProc(ByRef m As Message)
            Const WM_CLOSE As Integer = &H10
            If m.Msg <> WM_CLOSE Then
                MyBase.WndProc(m)
                Return
            End If
            m_WmClose = True
            Try
                MyBase.WndProc(m)
            Finally
                m_WmClose = False
            End Try
        End Sub

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
            Dim key As Keys = keyData And Keys.KeyCode
            If key >= Keys.F1 AndAlso key <= Keys.F12 AndAlso (keyData And (Keys.Control Or Keys.Alt)) = Keys.None AndAlso Not FocusedOwnsKey(keyData) Then
                If m_Function IsNot Nothing Then m_Function.PerformKey(key - Keys.F1 + 1, (keyData And Keys.Shift) = Keys.Shift)
                Return True
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        ''' <summary>True when the focused control keeps this key for itself (a sheet's edit key).</summary>
        Private Function FocusedOwnsKey(ByVal keyData As Keys) As Boolean
            Dim active As Control = Me.ActiveControl
            While TypeOf active Is ContainerControl AndAlso DirectCast(active, ContainerControl).ActiveControl IsNot Nothing
                active = DirectCast(active, ContainerControl).ActiveControl
            End While
            Dim owner As IOwnKeys = TryCast(active, IOwnKeys)
            Return owner IsNot Nothing AndAlso owner.OwnsKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If m_Function IsNot Nothing Then m_Function.ShowShiftKeys(e.Shift)
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
            If m_Function IsNot Nothing Then m_Function.ShowShiftKeys(e.Shift)
            MyBase.OnKeyUp(e)
        End Sub

        Private Sub Function_KeyDown(ByVal number As Integer, ByVal shift As Boolean)
            OnFunctionKeyDown(number, shift)
        End Sub

        ''' <summary>The function-key bar this screen's keys drive.</summary>
        Friend ReadOnly Property FunctionControl As JalnorexFunctionControl
            Get
                Return m_Function
            End Get
        End Property

        ''' <summary>Raises the event of key F(number) or Shift+F(number).</summary>
        Friend Overridable Sub OnFunctionKeyDown(ByVal number As Integer, ByVal shift As Boolean)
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
