Partial Public Class frmHtsWB08x02
    Inherits frmHtsTreePageBase3

    '''<summary>
    '''InitializeComponent() メソッド呼び出しを必要とします。
    '''コード エディターを使用してこのメソッドの内容を変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(frmHtsWB08x02))
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No16_Over_Tani, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No17_Over_Tani, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No16_Over_Tani, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No20, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No17_Over_Tani, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No19, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No17_Over_Tani, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No21, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No19, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No20, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No19, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No22, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No20, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No21, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No20, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No23, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No21, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No22, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No21, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No24, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No22, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No23, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No22, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No25, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No23, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No24, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No23, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No25, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No24, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No25, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No24, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No25, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo26, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo27, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtKomonsakiName, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoFrom, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoTo, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No09_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No09_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No09_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No09_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No10_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No13_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No14_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No15_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No16_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No17_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No10_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No13_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No14_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No15_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No16_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No17_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No10_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No13_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No14_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No15_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No16_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No17_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No10_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No13_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No14_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No15_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No16_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No17_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.lblNo16_Kbn, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.cboNo16_Kbn, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.lblNo17_Kbn, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.cboNo17_Kbn, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No07, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No07, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No07, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No07, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No01, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No01, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No01, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No01, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No03, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No03, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No03, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No03, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM1_No04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM2_No04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM3_No04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtM4_No04, 0)
        Me.picReportImage.Image = CType(resources.GetObject("picReportImage.Image"), Object)
        Me.picReportImage.Margin = New System.Windows.Forms.Padding(0)
        Me.picReportImage.Size = New System.Drawing.Size(801, 1134)
        Me.picReportImage.TabIndex = 58
        Me.txtKomonsakiName.Location = New System.Drawing.Point(507, 73)
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(389, 83)
        Me.txtJigyoNendoFrom.Location = New System.Drawing.Point(389, 62)
        Me.txtM1_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No18.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM1_No18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No18.Location = New System.Drawing.Point(331, 649)
        Me.txtM1_No18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No18.Name = "txtM1_No18"
        Me.txtM1_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No18.Size = New System.Drawing.Size(96, 16)
        Me.txtM1_No18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No18.TabIndex = 35
        Me.txtM1_No18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM1_No18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No18.Value = Nothing
        Me.chkM1_No11_Ari.BackColor = System.Drawing.Color.White
        Me.chkM1_No11_Ari.BackColorInternal = System.Drawing.Color.White
        Me.chkM1_No11_Ari.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM1_No11_Ari.Location = New System.Drawing.Point(336, 420)
        Me.chkM1_No11_Ari.Name = "chkM1_No11_Ari"
        Me.chkM1_No11_Ari.Size = New System.Drawing.Size(16, 16)
        Me.chkM1_No11_Ari.TabIndex = 16
        Me.txtM1_No05.BackColor = System.Drawing.Color.White
        Me.txtM1_No05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No05.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM1_No05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM1_No05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM1_No05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No05.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM1_No05.Location = New System.Drawing.Point(349, 236)
        Me.txtM1_No05.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM1_No05.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM1_No05.Name = "txtM1_No05"
        Me.txtM1_No05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No05.Size = New System.Drawing.Size(60, 18)
        Me.txtM1_No05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No05.TabIndex = 6
        Me.txtM1_No05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No05.Value = Nothing
        Me.txtM1_No06.BackColor = System.Drawing.Color.White
        Me.txtM1_No06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No06.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM1_No06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM1_No06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM1_No06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No06.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM1_No06.Location = New System.Drawing.Point(349, 266)
        Me.txtM1_No06.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM1_No06.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM1_No06.Name = "txtM1_No06"
        Me.txtM1_No06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No06.Size = New System.Drawing.Size(60, 18)
        Me.txtM1_No06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No06.TabIndex = 7
        Me.txtM1_No06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No06.Value = Nothing
        Me.txtM1_No09_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No09_Under.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No09_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No09_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No09_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No09_Under.Location = New System.Drawing.Point(326, 367)
        Me.txtM1_No09_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No09_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No09_Under.Name = "txtM1_No09_Under"
        Me.txtM1_No09_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No09_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM1_No09_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09_Under.TabIndex = 12
        Me.txtM1_No09_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM1_No09_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No09_Under.Value = Nothing
        Me.chkM1_No11_Nashi.BackColor = System.Drawing.Color.White
        Me.chkM1_No11_Nashi.BackColorInternal = System.Drawing.Color.White
        Me.chkM1_No11_Nashi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM1_No11_Nashi.Location = New System.Drawing.Point(376, 420)
        Me.chkM1_No11_Nashi.Name = "chkM1_No11_Nashi"
        Me.chkM1_No11_Nashi.Size = New System.Drawing.Size(16, 16)
        Me.chkM1_No11_Nashi.TabIndex = 17
        Me.txtM1_No10_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No10_Under.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No10_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No10_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No10_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No10_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No10_Under.Location = New System.Drawing.Point(326, 397)
        Me.txtM1_No10_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No10_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No10_Under.Name = "txtM1_No10_Under"
        Me.txtM1_No10_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No10_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM1_No10_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No10_Under.TabIndex = 15
        Me.txtM1_No10_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM1_No10_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No10_Under.Value = Nothing
        Me.txtM1_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No08.HighlightText = True
        Me.txtM1_No08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No08.Location = New System.Drawing.Point(334, 326)
        Me.txtM1_No08.MaxLength = 14
        Me.txtM1_No08.Name = "txtM1_No08"
        Me.txtM1_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No08.Size = New System.Drawing.Size(88, 20)
        Me.txtM1_No08.TabIndex = 9
        Me.txtM1_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No09_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No09_Over_Tani.HighlightText = True
        Me.txtM1_No09_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No09_Over_Tani.Location = New System.Drawing.Point(405, 352)
        Me.txtM1_No09_Over_Tani.MaxLength = 4
        Me.txtM1_No09_Over_Tani.Name = "txtM1_No09_Over_Tani"
        Me.txtM1_No09_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No09_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM1_No09_Over_Tani.TabIndex = 11
        Me.txtM1_No09_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No09_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No10_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No10_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No10_Over_Tani.HighlightText = True
        Me.txtM1_No10_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No10_Over_Tani.Location = New System.Drawing.Point(405, 382)
        Me.txtM1_No10_Over_Tani.MaxLength = 4
        Me.txtM1_No10_Over_Tani.Name = "txtM1_No10_Over_Tani"
        Me.txtM1_No10_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No10_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM1_No10_Over_Tani.TabIndex = 14
        Me.txtM1_No10_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No10_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No13_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No13_Under.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No13_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No13_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No13_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No13_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No13_Under.Location = New System.Drawing.Point(326, 488)
        Me.txtM1_No13_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No13_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No13_Under.Name = "txtM1_No13_Under"
        Me.txtM1_No13_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No13_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM1_No13_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No13_Under.TabIndex = 22
        Me.txtM1_No13_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM1_No13_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No13_Under.Value = Nothing
        Me.txtM1_No13_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No13_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No13_Over_Tani.HighlightText = True
        Me.txtM1_No13_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No13_Over_Tani.Location = New System.Drawing.Point(405, 473)
        Me.txtM1_No13_Over_Tani.MaxLength = 4
        Me.txtM1_No13_Over_Tani.Name = "txtM1_No13_Over_Tani"
        Me.txtM1_No13_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No13_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM1_No13_Over_Tani.TabIndex = 21
        Me.txtM1_No13_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No13_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No14_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No14_Under.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No14_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No14_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No14_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No14_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No14_Under.Location = New System.Drawing.Point(326, 519)
        Me.txtM1_No14_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No14_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No14_Under.Name = "txtM1_No14_Under"
        Me.txtM1_No14_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No14_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM1_No14_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No14_Under.TabIndex = 25
        Me.txtM1_No14_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM1_No14_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No14_Under.Value = Nothing
        Me.txtM1_No14_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No14_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No14_Over_Tani.HighlightText = True
        Me.txtM1_No14_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No14_Over_Tani.Location = New System.Drawing.Point(405, 504)
        Me.txtM1_No14_Over_Tani.MaxLength = 4
        Me.txtM1_No14_Over_Tani.Name = "txtM1_No14_Over_Tani"
        Me.txtM1_No14_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No14_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM1_No14_Over_Tani.TabIndex = 24
        Me.txtM1_No14_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No14_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.chkM1_No12_Ari.BackColor = System.Drawing.Color.White
        Me.chkM1_No12_Ari.BackColorInternal = System.Drawing.Color.White
        Me.chkM1_No12_Ari.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM1_No12_Ari.Location = New System.Drawing.Point(336, 451)
        Me.chkM1_No12_Ari.Name = "chkM1_No12_Ari"
        Me.chkM1_No12_Ari.Size = New System.Drawing.Size(16, 16)
        Me.chkM1_No12_Ari.TabIndex = 18
        Me.chkM1_No12_Nashi.BackColor = System.Drawing.Color.White
        Me.chkM1_No12_Nashi.BackColorInternal = System.Drawing.Color.White
        Me.chkM1_No12_Nashi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM1_No12_Nashi.Location = New System.Drawing.Point(376, 451)
        Me.chkM1_No12_Nashi.Name = "chkM1_No12_Nashi"
        Me.chkM1_No12_Nashi.Size = New System.Drawing.Size(16, 16)
        Me.chkM1_No12_Nashi.TabIndex = 19
        Me.txtM1_No15_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No15_Under.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No15_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No15_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No15_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No15_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No15_Under.Location = New System.Drawing.Point(326, 554)
        Me.txtM1_No15_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No15_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No15_Under.Name = "txtM1_No15_Under"
        Me.txtM1_No15_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No15_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM1_No15_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No15_Under.TabIndex = 28
        Me.txtM1_No15_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM1_No15_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No15_Under.Value = Nothing
        Me.txtM1_No15_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No15_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No15_Over_Tani.HighlightText = True
        Me.txtM1_No15_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No15_Over_Tani.Location = New System.Drawing.Point(405, 539)
        Me.txtM1_No15_Over_Tani.MaxLength = 4
        Me.txtM1_No15_Over_Tani.Name = "txtM1_No15_Over_Tani"
        Me.txtM1_No15_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No15_Over_Tani.Size = New System.Drawing.Size(22, 14)
    End Sub

End Class
