Partial Public Class frmHtsWB09x02
    Inherits frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'txtNo29_1
        '
        txtNo29_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo29_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo29_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo29_1.Location = New System.Drawing.Point(514, 403)
        txtNo29_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo29_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo29_1.Name = "txtNo29_1"
        txtNo29_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo29_1.Size = New System.Drawing.Size(95, 15)
        txtNo29_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo29_1.TabIndex = 45
        txtNo29_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo29_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo29_1.Value = Nothing
        '
        'txtNo29_2
        '
        txtNo29_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo29_2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo29_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo29_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo29_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo29_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo29_2.Location = New System.Drawing.Point(625, 403)
        txtNo29_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo29_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo29_2.Name = "txtNo29_2"
        txtNo29_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo29_2.Size = New System.Drawing.Size(95, 15)
        txtNo29_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo29_2.TabIndex = 46
        txtNo29_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo29_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo29_2.Value = Nothing
        '
        'txtNo30_1
        '
        txtNo30_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo30_1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo30_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo30_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo30_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo30_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo30_1.Location = New System.Drawing.Point(514, 429)
        txtNo30_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo30_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo30_1.Name = "txtNo30_1"
        txtNo30_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo30_1.Size = New System.Drawing.Size(95, 15)
        txtNo30_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo30_1.TabIndex = 48
        txtNo30_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo30_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo30_1.Value = Nothing
        '
        'txtNo30_2
        '
        txtNo30_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo30_2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo30_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo30_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo30_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo30_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo30_2.Location = New System.Drawing.Point(625, 429)
        txtNo30_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo30_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo30_2.Name = "txtNo30_2"
        txtNo30_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo30_2.Size = New System.Drawing.Size(95, 15)
        txtNo30_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo30_2.TabIndex = 49
        txtNo30_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo30_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo30_2.Value = Nothing
        '
        'txtNo31_1
        '
        txtNo31_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo31_1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo31_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo31_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo31_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo31_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo31_1.Location = New System.Drawing.Point(514, 454)
        txtNo31_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo31_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo31_1.Name = "txtNo31_1"
        txtNo31_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo31_1.Size = New System.Drawing.Size(95, 15)
        txtNo31_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo31_1.TabIndex = 50
        txtNo31_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo31_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo31_1.Value = Nothing
        '
        'txtNo31_2
        '
        txtNo31_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo31_2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo31_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo31_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo31_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo31_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo31_2.Location = New System.Drawing.Point(625, 454)
        txtNo31_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo31_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo31_2.Name = "txtNo31_2"
        txtNo31_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo31_2.Size = New System.Drawing.Size(95, 15)
        txtNo31_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo31_2.TabIndex = 51
        txtNo31_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo31_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo31_2.Value = Nothing
        '
        'txtNo32_1
        '
        txtNo32_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo32_1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo32_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo32_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo32_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo32_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo32_1.Location = New System.Drawing.Point(514, 488)
        txtNo32_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo32_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo32_1.Name = "txtNo32_1"
        txtNo32_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo32_1.Size = New System.Drawing.Size(95, 15)
        txtNo32_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo32_1.TabIndex = 52
        txtNo32_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo32_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo32_1.Value = Nothing
        '
        'txtNo32_2
        '
        txtNo32_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo32_2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo32_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo32_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo32_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo32_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo32_2.Location = New System.Drawing.Point(625, 488)
        txtNo32_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo32_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo32_2.Name = "txtNo32_2"
        txtNo32_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo32_2.Size = New System.Drawing.Size(95, 15)
        txtNo32_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo32_2.TabIndex = 53
        txtNo32_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo32_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo32_2.Value = Nothing
        '
        'txtNo33_1
        '
        txtNo33_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo33_1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo33_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo33_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo33_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo33_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo33_1.Location = New System.Drawing.Point(514, 535)
        txtNo33_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo33_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo33_1.Name = "txtNo33_1"
        txtNo33_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo33_1.Size = New System.Drawing.Size(95, 15)
        txtNo33_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo33_1.TabIndex = 54
        txtNo33_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo33_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo33_1.Value = Nothing
        '
        'txtNo33_2
        '
        txtNo33_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo33_2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo33_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo33_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo33_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo33_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo33_2.Location = New System.Drawing.Point(625, 535)
        txtNo33_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo33_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo33_2.Name = "txtNo33_2"
        txtNo33_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo33_2.Size = New System.Drawing.Size(95, 15)
        txtNo33_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo33_2.TabIndex = 55
        txtNo33_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo33_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo33_2.Value = Nothing
        '
        'txtNo34_1
        '
        txtNo34_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo34_1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo34_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo34_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo34_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo34_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo34_1.Location = New System.Drawing.Point(514, 581)
        txtNo34_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo34_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo34_1.Name = "txtNo34_1"
        txtNo34_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo34_1.Size = New System.Drawing.Size(95, 15)
        txtNo34_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo34_1.TabIndex = 56
        txtNo34_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo34_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo34_1.Value = Nothing
        '
        'txtNo34_2
        '
        txtNo34_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo34_2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo34_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo34_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo34_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo34_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo34_2.Location = New System.Drawing.Point(625, 581)
        txtNo34_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo34_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo34_2.Name = "txtNo34_2"
        txtNo34_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo34_2.Size = New System.Drawing.Size(95, 15)
        txtNo34_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo34_2.TabIndex = 57
        txtNo34_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo34_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo34_2.Value = Nothing
        '
        'txtNo35_1
        '
        txtNo35_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo35_1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo35_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo35_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo35_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo35_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo35_1.Location = New System.Drawing.Point(271, 666)
        txtNo35_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo35_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo35_1.Name = "txtNo35_1"
        txtNo35_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo35_1.Size = New System.Drawing.Size(95, 15)
        txtNo35_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo35_1.TabIndex = 58
        txtNo35_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo35_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo35_1.Value = Nothing
        '
        'txtNo35_2
        '
        txtNo35_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo35_2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo35_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo35_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo35_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo35_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo35_2.Location = New System.Drawing.Point(389, 666)
        txtNo35_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo35_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo35_2.Name = "txtNo35_2"
        txtNo35_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo35_2.Size = New System.Drawing.Size(95, 15)
        txtNo35_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo35_2.TabIndex = 59
        txtNo35_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo35_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo35_2.Value = Nothing
        '
        'txtNo35_3
        '
        txtNo35_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo35_3.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo35_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo35_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo35_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo35_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo35_3.Location = New System.Drawing.Point(507, 666)
        txtNo35_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo35_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo35_3.Name = "txtNo35_3"
        txtNo35_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo35_3.Size = New System.Drawing.Size(95, 15)
        txtNo35_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo35_3.TabIndex = 60
        txtNo35_3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo35_3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo35_3.Value = Nothing
        '
        'txtNo35_4
        '
        txtNo35_4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo35_4.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo35_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo35_4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo35_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo35_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo35_4.Location = New System.Drawing.Point(626, 666)
        txtNo35_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo35_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo35_4.Name = "txtNo35_4"
        txtNo35_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.Open, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo35_4.Size = New System.Drawing.Size(95, 15)
        txtNo35_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo35_4.TabIndex = 61
        txtNo35_4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        txtNo35_4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo35_4.Value = Nothing
        '
        'txtNo36_1
        '
        txtNo36_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo36_1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        txtNo36_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo36_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtNo36_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo36_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo36_1.Location = New System.Drawing.Point(271, 685)
    End Sub

End Class
