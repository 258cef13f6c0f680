''' <summary>
''' Relays function-key presses from the uclBaseFunction member to subclasses and other code in the
''' same assembly, so they never subscribe to uclBaseFunction directly. Each Handles clause catches
''' one of its 24 key events and re-raises a matching argument-free event of this class, 12
''' unshifted and 12 shifted. No state is kept and no call order is required. Each press passes
''' through unchanged, one-to-one by number.
''' </summary>
<Framework.Library.Attribute.ClassVersion("10.0.0")> Public Class HtsBase

#Region "Private Events"
  Private Sub HtsBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub
#End Region

#Region "Functionボタン処理変数宣言(非Shift)"
  ''' <summary>
  ''' Protected Friend lets derived screens catch these with Handles MyBase.F1KeyDown and so on. The
  ''' events carry no arguments, so a handler knows only which key was pressed.
  ''' </summary>
  Protected Friend Event F1KeyDown()
  Protected Friend Event F2KeyDown()
  Protected Friend Event F3KeyDown()
  Protected Friend Event F4KeyDown()
  Protected Friend Event F5KeyDown()
  Protected Friend Event F6KeyDown()
  Protected Friend Event F7KeyDown()
  Protected Friend Event F8KeyDown()
  Protected Friend Event F9KeyDown()
  Protected Friend Event F10KeyDown()
  Protected Friend Event F11KeyDown()
  Protected Friend Event F12KeyDown()
#End Region

#Region "非Shift"
  ''' <summary>
  ''' Each relay re-raises the matching event for the same number. If no one subscribes, RaiseEvent
  ''' does nothing, so an unused key is simply ignored.
  ''' </summary>
  Private Sub uclBaseFunction_F1KeyDown() Handles uclBaseFunction.F1KeyDown
    RaiseEvent F1KeyDown()
  End Sub

  Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
    RaiseEvent F2KeyDown()
  End Sub

  Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown
    RaiseEvent F3KeyDown()
  End Sub

  Private Sub uclBaseFunction_F4KeyDown() Handles uclBaseFunction.F4KeyDown
    RaiseEvent F4KeyDown()
  End Sub

  Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
    RaiseEvent F5KeyDown()
  End Sub

  Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
    RaiseEvent F6KeyDown()
  End Sub

  Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
    RaiseEvent F7KeyDown()
  End Sub

  Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
    RaiseEvent F8KeyDown()
  End Sub

  Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
    RaiseEvent F9KeyDown()
  End Sub

  ''' <summary>
  ''' F10 goes through the same path as every other key, with no special case.
  ''' </summary>
  Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
    RaiseEvent F10KeyDown()
  End Sub

  Private Sub uclBaseFunction_F11KeyDown() Handles uclBaseFunction.F11KeyDown
    RaiseEvent F11KeyDown()
  End Sub

  Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
    RaiseEvent F12KeyDown()
  End Sub
#End Region

#Region "Functionボタン処理変数宣言(Shift)"
  ''' <summary>
  ''' Shifted keys get their own event set, so a subscriber to F1KeyDown is never called for a
  ''' shifted F1. The screen must handle SF1KeyDown separately.
  ''' </summary>
  Protected Friend Event SF1KeyDown()
  Protected Friend Event SF2KeyDown()
  Protected Friend Event SF3KeyDown()
  Protected Friend Event SF4KeyDown()
  Protected Friend Event SF5KeyDown()
  Protected Friend Event SF6KeyDown()
  Protected Friend Event SF7KeyDown()
  Protected Friend Event SF8KeyDown()
  Protected Friend Event SF9KeyDown()
  Protected Friend Event SF10KeyDown()
  Protected Friend Event SF11KeyDown()
  Protected Friend Event SF12KeyDown()
#End Region

#Region "Shift"
  ''' <summary>
  ''' These relays mirror the unshifted ones: SF1 from uclBaseFunction raises this class's SF1, and
  ''' so on through SF12.
  ''' </summary>
  Private Sub uclBaseFunction_SF1KeyDown() Handles uclBaseFunction.SF1KeyDown
    RaiseEvent SF1KeyDown()
  End Sub
  Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
    RaiseEvent SF2KeyDown()
  End Sub
  Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
    RaiseEvent SF3KeyDown()
  End Sub
  Private Sub uclBaseFunction_SF4KeyDown() Handles uclBaseFunction.SF4KeyDown
    RaiseEvent SF4KeyDown()
  End Sub
  Private Sub uclBaseFunction_SF5KeyDown() Handles uclBaseFunction.SF5KeyDown
    RaiseEvent SF5KeyDown()
  End Sub
  Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
    RaiseEvent SF6KeyDown()
  End Sub
  Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
    RaiseEvent SF7KeyDown()
  End Sub
  Private Sub uclBaseFunction_SF8KeyDown() Handles uclBaseFunction.SF8KeyDown
    RaiseEvent SF8KeyDown()
  End Sub
  Private Sub uclBaseFunction_SF9KeyDown() Handles uclBaseFunction.SF9KeyDown
    RaiseEvent SF9KeyDown()
  End Sub
  Private Sub uclBaseFunction_SF10KeyDown() Handles uclBaseFunction.SF10KeyDown
    RaiseEvent SF10KeyDown()
  End Sub
  Private Sub uclBaseFunction_SF11KeyDown() Handles uclBaseFunction.SF11KeyDown
    RaiseEvent SF11KeyDown()
  End Sub
  ''' <summary>
  ''' SF12 is the last relay, so each of uclBaseFunction's 24 handled key events has exactly one
  ''' matching event here.
  ''' </summary>
  Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
    RaiseEvent SF12KeyDown()
  End Sub
#End Region

End Class
