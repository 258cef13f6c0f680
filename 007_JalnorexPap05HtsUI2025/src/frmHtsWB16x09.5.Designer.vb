Partial Public Class frmHtsWB16x09
    Inherits frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'txtM2_No19
        '
        Me.txtM2_No19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No19.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No19.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No19.Location = New System.Drawing.Point(434, 738)
        Me.txtM2_No19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No19.MenuRightEnabled = True
        Me.txtM2_No19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No19.Name = "txtM2_No19"
        Me.txtM2_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No19.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No19.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No19.TabIndex = 59
        Me.txtM2_No19.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No19.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No19.Value = Nothing
        '
        'txtM1_No19
        '
        Me.txtM1_No19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No19.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No19.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No19.Location = New System.Drawing.Point(327, 738)
        Me.txtM1_No19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No19.MenuRightEnabled = True
        Me.txtM1_No19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No19.Name = "txtM1_No19"
        Me.txtM1_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No19.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No19.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No19.TabIndex = 26
        Me.txtM1_No19.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No19.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No19.Value = Nothing
        '
        'txtM4_No18
        '
        Me.txtM4_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No18.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM4_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No18.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No18.Location = New System.Drawing.Point(647, 703)
        Me.txtM4_No18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No18.MenuRightEnabled = True
        Me.txtM4_No18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No18.Name = "txtM4_No18"
        Me.txtM4_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No18.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No18.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No18.TabIndex = 116
        Me.txtM4_No18.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM4_No18.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM4_No18.Value = Nothing
        '
        'txtM3_No18
        '
        Me.txtM3_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No18.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No18.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No18.Location = New System.Drawing.Point(541, 703)
        Me.txtM3_No18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No18.MenuRightEnabled = True
        Me.txtM3_No18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No18.Name = "txtM3_No18"
        Me.txtM3_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No18.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No18.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No18.TabIndex = 91
        Me.txtM3_No18.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No18.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No18.Value = Nothing
        '
        'txtM2_No18
        '
        Me.txtM2_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No18.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No18.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No18.Location = New System.Drawing.Point(434, 703)
        Me.txtM2_No18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No18.MenuRightEnabled = True
        Me.txtM2_No18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No18.Name = "txtM2_No18"
        Me.txtM2_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No18.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No18.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No18.TabIndex = 58
        Me.txtM2_No18.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No18.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No18.Value = Nothing
        '
        'txtM1_No18
        '
        Me.txtM1_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No18.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No18.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No18.Location = New System.Drawing.Point(327, 703)
        Me.txtM1_No18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No18.MenuRightEnabled = True
        Me.txtM1_No18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No18.Name = "txtM1_No18"
        Me.txtM1_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No18.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No18.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No18.TabIndex = 25
        Me.txtM1_No18.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No18.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No18.Value = Nothing
        '
        'txtM4_No17
        '
        Me.txtM4_No17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No17.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM4_No17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No17.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No17.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No17.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No17.Location = New System.Drawing.Point(647, 670)
        Me.txtM4_No17.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No17.MenuRightEnabled = True
        Me.txtM4_No17.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No17.Name = "txtM4_No17"
        Me.txtM4_No17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No17.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No17.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No17.TabIndex = 115
        Me.txtM4_No17.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM4_No17.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM4_No17.Value = Nothing
        '
        'txtM3_No17
        '
        Me.txtM3_No17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No17.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No17.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No17.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No17.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No17.Location = New System.Drawing.Point(541, 670)
        Me.txtM3_No17.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No17.MenuRightEnabled = True
        Me.txtM3_No17.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No17.Name = "txtM3_No17"
        Me.txtM3_No17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No17.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No17.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No17.TabIndex = 90
        Me.txtM3_No17.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No17.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No17.Value = Nothing
        '
        'txtM2_No17
        '
        Me.txtM2_No17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No17.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No17.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No17.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No17.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No17.Location = New System.Drawing.Point(434, 670)
        Me.txtM2_No17.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No17.MenuRightEnabled = True
        Me.txtM2_No17.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No17.Name = "txtM2_No17"
        Me.txtM2_No17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No17.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No17.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No17.TabIndex = 57
        Me.txtM2_No17.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No17.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No17.Value = Nothing
        '
        'txtM1_No17
        '
        Me.txtM1_No17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No17.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No17.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No17.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No17.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No17.Location = New System.Drawing.Point(327, 670)
        Me.txtM1_No17.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No17.MenuRightEnabled = True
        Me.txtM1_No17.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No17.Name = "txtM1_No17"
        Me.txtM1_No17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No17.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No17.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No17.TabIndex = 24
        Me.txtM1_No17.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No17.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No17.Value = Nothing
        '
        'txtM4_No23
        '
        Me.txtM4_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No23.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM4_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No23.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No23.Location = New System.Drawing.Point(647, 883)
        Me.txtM4_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No23.MenuRightEnabled = True
        Me.txtM4_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No23.Name = "txtM4_No23"
        Me.txtM4_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No23.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No23.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No23.TabIndex = 120
        Me.txtM4_No23.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM4_No23.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM4_No23.Value = Nothing
        '
        'txtM3_No23
        '
        Me.txtM3_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No23.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No23.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No23.Location = New System.Drawing.Point(541, 883)
        Me.txtM3_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No23.MenuRightEnabled = True
        Me.txtM3_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No23.Name = "txtM3_No23"
        Me.txtM3_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No23.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No23.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No23.TabIndex = 97
        Me.txtM3_No23.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No23.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No23.Value = Nothing
        '
        'txtM2_No23
        '
        Me.txtM2_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No23.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No23.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No23.Location = New System.Drawing.Point(434, 883)
        Me.txtM2_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No23.MenuRightEnabled = True
        Me.txtM2_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No23.Name = "txtM2_No23"
        Me.txtM2_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No23.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No23.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No23.TabIndex = 64
        Me.txtM2_No23.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No23.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No23.Value = Nothing
        '
        'txtM1_No23
        '
        Me.txtM1_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No23.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No23.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No23.Location = New System.Drawing.Point(327, 883)
        Me.txtM1_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No23.MenuRightEnabled = True
        Me.txtM1_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No23.Name = "txtM1_No23"
        Me.txtM1_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No23.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No23.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No23.TabIndex = 31
        Me.txtM1_No23.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No23.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No23.Value = Nothing
        '
        'txtM4_No24
        '
        Me.txtM4_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No24.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM4_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No24.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No24.Location = New System.Drawing.Point(647, 914)
        Me.txtM4_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No24.MenuRightEnabled = True
        Me.txtM4_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No24.Name = "txtM4_No24"
        Me.txtM4_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No24.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No24.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinWrap), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No24.TabIndex = 121
        Me.txtM4_No24.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM4_No24.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM4_No24.Value = Nothing
        '
        'txtM3_No24
        '
        Me.txtM3_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No24.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No24.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No24.Location = New System.Drawing.Point(541, 914)
        Me.txtM3_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No24.MenuRightEnabled = True
        Me.txtM3_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No24.Name = "txtM3_No24"
        Me.txtM3_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No24.Size = New System.Drawing.Size(100, 18)
    End Sub

End Class
