Option Strict Off
Option Explicit On

Partial Public Class frmHtsWB08x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Me.txtM2_No23.Location = New System.Drawing.Point(438, 846)
        Me.txtM2_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No23.Name = "txtM2_No23"
        Me.txtM2_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM2_No23.Size = New System.Drawing.Size(96, 16)
        Me.txtM2_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No23.TabIndex = 81
        Me.txtM2_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtM2_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No23.Value = Nothing
        '
        'txtM2_No24
        '
        Me.txtM2_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No24.ClearAction = GrapeCity.Win.Input.ClearAction.OnBlur
        Me.txtM2_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM2_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No24.Location = New System.Drawing.Point(438, 891)
        Me.txtM2_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No24.Name = "txtM2_No24"
        Me.txtM2_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM2_No24.Size = New System.Drawing.Size(96, 16)
        Me.txtM2_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No24.TabIndex = 82
        Me.txtM2_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtM2_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No24.Value = Nothing
        '
        'txtM2_No25
        '
        Me.txtM2_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No25.ClearAction = GrapeCity.Win.Input.ClearAction.OnBlur
        Me.txtM2_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM2_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No25.Location = New System.Drawing.Point(438, 935)
        Me.txtM2_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No25.Name = "txtM2_No25"
        Me.txtM2_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM2_No25.Size = New System.Drawing.Size(96, 16)
        Me.txtM2_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No25.TabIndex = 83
        Me.txtM2_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtM2_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No25.Value = Nothing
        '
        'txtM3_No18
        '
        Me.txtM3_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No18.ClearAction = GrapeCity.Win.Input.ClearAction.OnBlur
        Me.txtM3_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM3_No18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No18.Location = New System.Drawing.Point(545, 649)
        Me.txtM3_No18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No18.Name = "txtM3_No18"
        Me.txtM3_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No18.Size = New System.Drawing.Size(96, 16)
        Me.txtM3_No18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No18.TabIndex = 117
        Me.txtM3_No18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtM3_No18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No18.Value = Nothing
        '
        'chkM3_No11_Ari
        '
        Me.chkM3_No11_Ari.BackColor = System.Drawing.Color.White
        Me.chkM3_No11_Ari.BackColorInternal = System.Drawing.Color.White
        Me.chkM3_No11_Ari.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM3_No11_Ari.Location = New System.Drawing.Point(550, 420)
        Me.chkM3_No11_Ari.Name = "chkM3_No11_Ari"
        Me.chkM3_No11_Ari.Size = New System.Drawing.Size(16, 16)
        Me.chkM3_No11_Ari.TabIndex = 98
        '
        'chkM3_No11_Nashi
        '
        Me.chkM3_No11_Nashi.BackColor = System.Drawing.Color.White
        Me.chkM3_No11_Nashi.BackColorInternal = System.Drawing.Color.White
        Me.chkM3_No11_Nashi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM3_No11_Nashi.Location = New System.Drawing.Point(590, 420)
        Me.chkM3_No11_Nashi.Name = "chkM3_No11_Nashi"
        Me.chkM3_No11_Nashi.Size = New System.Drawing.Size(16, 16)
        Me.chkM3_No11_Nashi.TabIndex = 99
        '
        'chkM3_No12_Ari
        '
        Me.chkM3_No12_Ari.BackColor = System.Drawing.Color.White
        Me.chkM3_No12_Ari.BackColorInternal = System.Drawing.Color.White
        Me.chkM3_No12_Ari.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM3_No12_Ari.Location = New System.Drawing.Point(550, 451)
        Me.chkM3_No12_Ari.Name = "chkM3_No12_Ari"
        Me.chkM3_No12_Ari.Size = New System.Drawing.Size(16, 16)
        Me.chkM3_No12_Ari.TabIndex = 100
        '
        'chkM3_No12_Nashi
        '
        Me.chkM3_No12_Nashi.BackColor = System.Drawing.Color.White
        Me.chkM3_No12_Nashi.BackColorInternal = System.Drawing.Color.White
        Me.chkM3_No12_Nashi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM3_No12_Nashi.Location = New System.Drawing.Point(590, 451)
        Me.chkM3_No12_Nashi.Name = "chkM3_No12_Nashi"
        Me.chkM3_No12_Nashi.Size = New System.Drawing.Size(16, 16)
        Me.chkM3_No12_Nashi.TabIndex = 101
        '
        'txtM3_No05
        '
        Me.txtM3_No05.BackColor = System.Drawing.Color.White
        Me.txtM3_No05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No05.ClearAction = GrapeCity.Win.Input.ClearAction.OnBlur
        Me.txtM3_No05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM3_No05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM3_No05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM3_No05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No05.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM3_No05.Location = New System.Drawing.Point(563, 236)
        Me.txtM3_No05.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM3_No05.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM3_No05.Name = "txtM3_No05"
        Me.txtM3_No05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No05.Size = New System.Drawing.Size(60, 18)
        Me.txtM3_No05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No05.TabIndex = 88
        Me.txtM3_No05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No05.Value = Nothing
        '
        'txtM3_No06
        '
        Me.txtM3_No06.BackColor = System.Drawing.Color.White
        Me.txtM3_No06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No06.ClearAction = GrapeCity.Win.Input.ClearAction.OnBlur
        Me.txtM3_No06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM3_No06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM3_No06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM3_No06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No06.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM3_No06.Location = New System.Drawing.Point(563, 266)
        Me.txtM3_No06.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM3_No06.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM3_No06.Name = "txtM3_No06"
        Me.txtM3_No06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No06.Size = New System.Drawing.Size(60, 18)
        Me.txtM3_No06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No06.TabIndex = 89
        Me.txtM3_No06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No06.Value = Nothing
        '
        'txtM3_No09_Under
        '
        Me.txtM3_No09_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No09_Under.ClearAction = GrapeCity.Win.Input.ClearAction.OnBlur
        Me.txtM3_No09_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No09_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No09_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No09_Under.Location = New System.Drawing.Point(540, 367)
        Me.txtM3_No09_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No09_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No09_Under.Name = "txtM3_No09_Under"
        Me.txtM3_No09_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No09_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM3_No09_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09_Under.TabIndex = 94
        Me.txtM3_No09_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtM3_No09_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No09_Under.Value = Nothing
        '
        'txtM3_No10_Under
        '
        Me.txtM3_No10_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No10_Under.ClearAction = GrapeCity.Win.Input.ClearAction.OnBlur
        Me.txtM3_No10_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No10_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No10_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No10_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No10_Under.Location = New System.Drawing.Point(540, 397)
        Me.txtM3_No10_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No10_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No10_Under.Name = "txtM3_No10_Under"
        Me.txtM3_No10_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No10_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM3_No10_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No10_Under.TabIndex = 97
        Me.txtM3_No10_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtM3_No10_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No10_Under.Value = Nothing
        '
        'txtM3_No13_Under
        '
        Me.txtM3_No13_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No13_Under.ClearAction = GrapeCity.Win.Input.ClearAction.OnBlur
        Me.txtM3_No13_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No13_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No13_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No13_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No13_Under.Location = New System.Drawing.Point(540, 488)
        Me.txtM3_No13_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No13_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No13_Under.Name = "txtM3_No13_Under"
        Me.txtM3_No13_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No13_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM3_No13_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No13_Under.TabIndex = 104
        Me.txtM3_No13_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtM3_No13_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No13_Under.Value = Nothing
        '
        'txtM3_No08
        '
        Me.txtM3_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No08.HighlightText = True
        Me.txtM3_No08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No08.Location = New System.Drawing.Point(547, 326)
        Me.txtM3_No08.MaxLength = 14
        Me.txtM3_No08.Name = "txtM3_No08"
        Me.txtM3_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No08.Size = New System.Drawing.Size(88, 20)
        Me.txtM3_No08.TabIndex = 91
        Me.txtM3_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM3_No14_Under
        '
        Me.txtM3_No14_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No14_Under.ClearAction = GrapeCity.Win.Input.ClearAction.OnBlur
        Me.txtM3_No14_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No14_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No14_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No14_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No14_Under.Location = New System.Drawing.Point(540, 519)
        Me.txtM3_No14_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No14_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No14_Under.Name = "txtM3_No14_Under"
        Me.txtM3_No14_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No14_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM3_No14_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No14_Under.TabIndex = 107
        Me.txtM3_No14_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtM3_No14_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No14_Under.Value = Nothing
        '
        'txtM3_No09_Over_Tani
        '
        Me.txtM3_No09_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No09_Over_Tani.HighlightText = True
        Me.txtM3_No09_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No09_Over_Tani.Location = New System.Drawing.Point(619, 352)
        Me.txtM3_No09_Over_Tani.MaxLength = 4
        Me.txtM3_No09_Over_Tani.Name = "txtM3_No09_Over_Tani"
        Me.txtM3_No09_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No09_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM3_No09_Over_Tani.TabIndex = 93
        Me.txtM3_No09_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No09_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM3_No15_Under
        '
        Me.txtM3_No15_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No15_Under.ClearAction = GrapeCity.Win.Input.ClearAction.OnBlur
        Me.txtM3_No15_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No15_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No15_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No15_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No15_Under.Location = New System.Drawing.Point(540, 554)
        Me.txtM3_No15_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No15_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No15_Under.Name = "txtM3_No15_Under"
        Me.txtM3_No15_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No15_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM3_No15_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No15_Under.TabIndex = 110
        Me.txtM3_No15_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtM3_No15_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No15_Under.Value = Nothing
        '
        'txtM3_No16_Under
        '
        Me.txtM3_No16_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No16_Under.ClearAction = GrapeCity.Win.Input.ClearAction.OnBlur
        Me.txtM3_No16_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No16_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No16_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No16_Under.Location = New System.Drawing.Point(540, 588)
        Me.txtM3_No16_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No16_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No16_Under.Name = "txtM3_No16_Under"
        Me.txtM3_No16_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No16_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM3_No16_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16_Under.TabIndex = 113
        Me.txtM3_No16_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtM3_No16_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No16_Under.Value = Nothing
        '
        'txtM3_No17_Under
        '
        Me.txtM3_No17_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No17_Under.ClearAction = GrapeCity.Win.Input.ClearAction.OnBlur
        Me.txtM3_No17_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No17_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No17_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No17_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No17_Under.Location = New System.Drawing.Point(540, 623)
        Me.txtM3_No17_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No17_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No17_Under.Name = "txtM3_No17_Under"
        Me.txtM3_No17_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.EditSingleCharRemove, GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No17_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM3_No17_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No17_Under.TabIndex = 116
        Me.txtM3_No17_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtM3_No17_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No17_Under.Value = Nothing
        '
        'txtM3_No10_Over_Tani
        '
        Me.txtM3_No10_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No10_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No10_Over_Tani.HighlightText = True
        Me.txtM3_No10_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No10_Over_Tani.Location = New System.Drawing.Point(619, 382)
        Me.txtM3_No10_Over_Tani.MaxLength = 4
        Me.txtM3_No10_Over_Tani.Name = "txtM3_No10_Over_Tani"
        Me.txtM3_No10_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
        Me.txtM3_No10_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM3_No10_Over_Tani.TabIndex = 96
        Me.txtM3_No10_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No10_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM3_No13_Over_Tani
        '
        Me.txtM3_No13_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No13_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No13_Over_Tani.HighlightText = True
        Me.txtM3_No13_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No13_Over_Tani.Location = New System.Drawing.Point(619, 473)
        Me.txtM3_No13_Over_Tani.MaxLength = 4
        Me.txtM3_No13_Over_Tani.Name = "txtM3_No13_Over_Tani"
        Me.txtM3_No13_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlExit, GrapeCity.Win.Input.KeyActions.ControlPrevious})
    End Sub

End Class
