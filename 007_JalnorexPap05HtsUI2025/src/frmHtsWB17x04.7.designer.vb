Partial Class frmHtsWB17x04
    Inherits frmHtsTreePageBase3

    ''' <summary>
    ''' デザイナ サポートに必要なメソッドです。このメソッドの内容を 
    ''' コード エディタで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtM3_No20_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No20_Under.Name = "txtM3_No20_Under"
        Me.txtM3_No20_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No20_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM3_No20_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No20_Under.TabIndex = 154
        Me.txtM3_No20_Under.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No20_Under.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No20_Under.Value = Nothing
        '
        'txtM2_No20_Under
        '
        Me.txtM2_No20_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No20_Under.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No20_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No20_Under.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No20_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No20_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No20_Under.Location = New System.Drawing.Point(492, 700)
        Me.txtM2_No20_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No20_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No20_Under.Name = "txtM2_No20_Under"
        Me.txtM2_No20_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No20_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM2_No20_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No20_Under.TabIndex = 97
        Me.txtM2_No20_Under.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No20_Under.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No20_Under.Value = Nothing
        '
        'txtM1_No20_Under
        '
        Me.txtM1_No20_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No20_Under.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No20_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No20_Under.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No20_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No20_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No20_Under.Location = New System.Drawing.Point(343, 700)
        Me.txtM1_No20_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No20_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No20_Under.Name = "txtM1_No20_Under"
        Me.txtM1_No20_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No20_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM1_No20_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No20_Under.TabIndex = 40
        Me.txtM1_No20_Under.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No20_Under.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No20_Under.Value = Nothing
        '
        'txtM3_No20_Over
        '
        Me.txtM3_No20_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No20_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No20_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No20_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No20_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No20_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No20_Over.Location = New System.Drawing.Point(641, 685)
        Me.txtM3_No20_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No20_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No20_Over.Name = "txtM3_No20_Over"
        Me.txtM3_No20_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No20_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM3_No20_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No20_Over.TabIndex = 153
        Me.txtM3_No20_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No20_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No20_Over.Value = Nothing
        '
        'txtM2_No20_Over
        '
        Me.txtM2_No20_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No20_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No20_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No20_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No20_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No20_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No20_Over.Location = New System.Drawing.Point(492, 685)
        Me.txtM2_No20_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No20_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No20_Over.Name = "txtM2_No20_Over"
        Me.txtM2_No20_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No20_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM2_No20_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No20_Over.TabIndex = 96
        Me.txtM2_No20_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No20_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No20_Over.Value = Nothing
        '
        'txtM1_No20_Over
        '
        Me.txtM1_No20_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No20_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No20_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No20_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No20_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No20_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No20_Over.Location = New System.Drawing.Point(343, 685)
        Me.txtM1_No20_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No20_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No20_Over.Name = "txtM1_No20_Over"
        Me.txtM1_No20_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No20_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM1_No20_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No20_Over.TabIndex = 39
        Me.txtM1_No20_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No20_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No20_Over.Value = Nothing
        '
        'txtM3_No22_Under
        '
        Me.txtM3_No22_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No22_Under.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No22_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No22_Under.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No22_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No22_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No22_Under.Location = New System.Drawing.Point(641, 760)
        Me.txtM3_No22_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No22_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No22_Under.Name = "txtM3_No22_Under"
        Me.txtM3_No22_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No22_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM3_No22_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No22_Under.TabIndex = 157
        Me.txtM3_No22_Under.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No22_Under.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No22_Under.Value = Nothing
        '
        'txtM2_No22_Under
        '
        Me.txtM2_No22_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No22_Under.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No22_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No22_Under.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No22_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No22_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No22_Under.Location = New System.Drawing.Point(492, 760)
        Me.txtM2_No22_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No22_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No22_Under.Name = "txtM2_No22_Under"
        Me.txtM2_No22_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No22_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM2_No22_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No22_Under.TabIndex = 100
        Me.txtM2_No22_Under.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No22_Under.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No22_Under.Value = Nothing
        '
        'txtM1_No22_Under
        '
        Me.txtM1_No22_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No22_Under.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No22_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No22_Under.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No22_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No22_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No22_Under.Location = New System.Drawing.Point(343, 760)
        Me.txtM1_No22_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No22_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No22_Under.Name = "txtM1_No22_Under"
        Me.txtM1_No22_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No22_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM1_No22_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No22_Under.TabIndex = 43
        Me.txtM1_No22_Under.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No22_Under.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No22_Under.Value = Nothing
        '
        'txtM3_No22_Over
        '
        Me.txtM3_No22_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No22_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No22_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No22_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No22_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No22_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No22_Over.Location = New System.Drawing.Point(641, 745)
        Me.txtM3_No22_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No22_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No22_Over.Name = "txtM3_No22_Over"
        Me.txtM3_No22_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No22_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM3_No22_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No22_Over.TabIndex = 156
        Me.txtM3_No22_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No22_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No22_Over.Value = Nothing
        '
        'txtM2_No22_Over
        '
        Me.txtM2_No22_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No22_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No22_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No22_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No22_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No22_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No22_Over.Location = New System.Drawing.Point(492, 745)
        Me.txtM2_No22_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No22_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No22_Over.Name = "txtM2_No22_Over"
        Me.txtM2_No22_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No22_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM2_No22_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No22_Over.TabIndex = 99
        Me.txtM2_No22_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No22_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No22_Over.Value = Nothing
        '
        'txtM1_No22_Over
        '
        Me.txtM1_No22_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No22_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No22_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No22_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No22_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No22_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No22_Over.Location = New System.Drawing.Point(343, 745)
        Me.txtM1_No22_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No22_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No22_Over.Name = "txtM1_No22_Over"
        Me.txtM1_No22_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No22_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM1_No22_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No22_Over.TabIndex = 42
        Me.txtM1_No22_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No22_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No22_Over.Value = Nothing
        '
        'txtM3_No24_Under
        '
        Me.txtM3_No24_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No24_Under.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No24_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No24_Under.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No24_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No24_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No24_Under.Location = New System.Drawing.Point(641, 821)
        Me.txtM3_No24_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No24_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No24_Under.Name = "txtM3_No24_Under"
        Me.txtM3_No24_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No24_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM3_No24_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No24_Under.TabIndex = 160
        Me.txtM3_No24_Under.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No24_Under.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No24_Under.Value = Nothing
        '
        'txtM2_No24_Under
        '
        Me.txtM2_No24_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No24_Under.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No24_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No24_Under.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No24_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No24_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No24_Under.Location = New System.Drawing.Point(492, 821)
        Me.txtM2_No24_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No24_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No24_Under.Name = "txtM2_No24_Under"
        Me.txtM2_No24_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No24_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM2_No24_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No24_Under.TabIndex = 103
        Me.txtM2_No24_Under.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No24_Under.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No24_Under.Value = Nothing
        '
        'txtM1_No24_Under
        '
        Me.txtM1_No24_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No24_Under.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No24_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No24_Under.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No24_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No24_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No24_Under.Location = New System.Drawing.Point(343, 821)
        Me.txtM1_No24_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No24_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No24_Under.Name = "txtM1_No24_Under"
        Me.txtM1_No24_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No24_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM1_No24_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No24_Under.TabIndex = 46
        Me.txtM1_No24_Under.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No24_Under.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No24_Under.Value = Nothing
        '
        'txtM3_No24_Over
        '
        Me.txtM3_No24_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No24_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No24_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No24_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No24_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No24_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No24_Over.Location = New System.Drawing.Point(641, 806)
        Me.txtM3_No24_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No24_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No24_Over.Name = "txtM3_No24_Over"
        Me.txtM3_No24_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No24_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM3_No24_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No24_Over.TabIndex = 159
    End Sub

End Class
