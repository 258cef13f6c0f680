Partial Public Class frmHtsWB16x09
    Inherits frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'txtM2_No15
        '
        Me.txtM2_No15.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM2_No15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No15.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No15.Location = New System.Drawing.Point(434, 601)
        Me.txtM2_No15.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No15.MenuRightEnabled = True
        Me.txtM2_No15.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No15.Name = "txtM2_No15"
        Me.txtM2_No15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No15.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No15.TabIndex = 55
        Me.txtM2_No15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No15.Value = Nothing
        '
        'txtM1_No15
        '
        Me.txtM1_No15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No15.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM1_No15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No15.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No15.Location = New System.Drawing.Point(327, 601)
        Me.txtM1_No15.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No15.MenuRightEnabled = True
        Me.txtM1_No15.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No15.Name = "txtM1_No15"
        Me.txtM1_No15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No15.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No15.TabIndex = 22
        Me.txtM1_No15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No15.Value = Nothing
        '
        'txtM4_No14
        '
        Me.txtM4_No14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No14.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM4_No14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No14.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No14.Location = New System.Drawing.Point(647, 567)
        Me.txtM4_No14.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No14.MenuRightEnabled = True
        Me.txtM4_No14.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No14.Name = "txtM4_No14"
        Me.txtM4_No14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No14.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No14.TabIndex = 112
        Me.txtM4_No14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No14.Value = Nothing
        '
        'txtM3_No14
        '
        Me.txtM3_No14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No14.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM3_No14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No14.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No14.Location = New System.Drawing.Point(541, 567)
        Me.txtM3_No14.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No14.MenuRightEnabled = True
        Me.txtM3_No14.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No14.Name = "txtM3_No14"
        Me.txtM3_No14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No14.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No14.TabIndex = 87
        Me.txtM3_No14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No14.Value = Nothing
        '
        'txtM2_No14
        '
        Me.txtM2_No14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No14.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM2_No14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No14.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No14.Location = New System.Drawing.Point(434, 567)
        Me.txtM2_No14.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No14.MenuRightEnabled = True
        Me.txtM2_No14.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No14.Name = "txtM2_No14"
        Me.txtM2_No14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No14.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No14.TabIndex = 54
        Me.txtM2_No14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No14.Value = Nothing
        '
        'txtM1_No14
        '
        Me.txtM1_No14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No14.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM1_No14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No14.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No14.Location = New System.Drawing.Point(327, 567)
        Me.txtM1_No14.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No14.MenuRightEnabled = True
        Me.txtM1_No14.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No14.Name = "txtM1_No14"
        Me.txtM1_No14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No14.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No14.TabIndex = 21
        Me.txtM1_No14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No14.Value = Nothing
        '
        'txtM4_No21
        '
        Me.txtM4_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No21.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM4_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No21.Location = New System.Drawing.Point(647, 806)
        Me.txtM4_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No21.MenuRightEnabled = True
        Me.txtM4_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No21.Name = "txtM4_No21"
        Me.txtM4_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No21.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No21.TabIndex = 119
        Me.txtM4_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No21.Value = Nothing
        '
        'txtM3_No21
        '
        Me.txtM3_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No21.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM3_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No21.Location = New System.Drawing.Point(541, 806)
        Me.txtM3_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No21.MenuRightEnabled = True
        Me.txtM3_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No21.Name = "txtM3_No21"
        Me.txtM3_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No21.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No21.TabIndex = 94
        Me.txtM3_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No21.Value = Nothing
        '
        'txtM2_No21
        '
        Me.txtM2_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No21.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM2_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No21.Location = New System.Drawing.Point(434, 806)
        Me.txtM2_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No21.MenuRightEnabled = True
        Me.txtM2_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No21.Name = "txtM2_No21"
        Me.txtM2_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No21.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No21.TabIndex = 61
        Me.txtM2_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No21.Value = Nothing
        '
        'txtM1_No21
        '
        Me.txtM1_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No21.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM1_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No21.Location = New System.Drawing.Point(327, 806)
        Me.txtM1_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No21.MenuRightEnabled = True
        Me.txtM1_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No21.Name = "txtM1_No21"
        Me.txtM1_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No21.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No21.TabIndex = 28
        Me.txtM1_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No21.Value = Nothing
        '
        'txtM4_No20
        '
        Me.txtM4_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No20.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM4_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No20.Location = New System.Drawing.Point(647, 771)
        Me.txtM4_No20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No20.MenuRightEnabled = True
        Me.txtM4_No20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No20.Name = "txtM4_No20"
        Me.txtM4_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No20.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No20.TabIndex = 118
        Me.txtM4_No20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No20.Value = Nothing
        '
        'txtM3_No20
        '
        Me.txtM3_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No20.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM3_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No20.Location = New System.Drawing.Point(541, 771)
        Me.txtM3_No20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No20.MenuRightEnabled = True
        Me.txtM3_No20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No20.Name = "txtM3_No20"
        Me.txtM3_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No20.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No20.TabIndex = 93
        Me.txtM3_No20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No20.Value = Nothing
        '
        'txtM2_No20
        '
        Me.txtM2_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No20.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM2_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No20.Location = New System.Drawing.Point(434, 771)
        Me.txtM2_No20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No20.MenuRightEnabled = True
        Me.txtM2_No20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No20.Name = "txtM2_No20"
        Me.txtM2_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No20.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No20.TabIndex = 60
        Me.txtM2_No20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No20.Value = Nothing
        '
        'txtM1_No20
        '
        Me.txtM1_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No20.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM1_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No20.Location = New System.Drawing.Point(327, 771)
        Me.txtM1_No20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No20.MenuRightEnabled = True
        Me.txtM1_No20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No20.Name = "txtM1_No20"
        Me.txtM1_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No20.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No20.TabIndex = 27
        Me.txtM1_No20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No20.Value = Nothing
        '
        'txtM4_No19
        '
        Me.txtM4_No19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No19.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM4_No19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No19.Location = New System.Drawing.Point(647, 738)
        Me.txtM4_No19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No19.MenuRightEnabled = True
        Me.txtM4_No19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No19.Name = "txtM4_No19"
        Me.txtM4_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No19.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No19.TabIndex = 117
        Me.txtM4_No19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No19.Value = Nothing
        '
        'txtM3_No19
        '
        Me.txtM3_No19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No19.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM3_No19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No19.Location = New System.Drawing.Point(541, 738)
        Me.txtM3_No19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No19.MenuRightEnabled = True
        Me.txtM3_No19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No19.Name = "txtM3_No19"
        Me.txtM3_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No19.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No19.TabIndex = 92
        Me.txtM3_No19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No19.Value = Nothing
    End Sub

End Class
