Partial Class frmHtsWB08x02
    Inherits frmHtsTreePageBase3

    '''<summary>
    '''(InitializeComponent から分離)
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Me.txtM4_No25.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM4_No25.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM4_No25.Value = Nothing
        '
        'cboNo16_Kbn
        '
        Me.cboNo16_Kbn.DescriptionAutoFit = False
        Me.cboNo16_Kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNo16_Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboNo16_Kbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, CType("", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, CType("(9)", Object), Nothing, CType("1", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, CType("(15)", Object), Nothing, CType("2", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboNo16_Kbn.Location = New System.Drawing.Point(195, 588)
        Me.cboNo16_Kbn.MenuCenterEnabled = True
        Me.cboNo16_Kbn.MenuLeftEnabled = True
        Me.cboNo16_Kbn.MenuRightEnabled = True
        Me.cboNo16_Kbn.Name = "cboNo16_Kbn"
        Me.cboNo16_Kbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboNo16_Kbn.Size = New System.Drawing.Size(50, 14)
        Me.cboNo16_Kbn.TabIndex = 0
        Me.cboNo16_Kbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboNo16_Kbn.Value = ""
        '
        'cboNo17_Kbn
        '
        Me.cboNo17_Kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNo17_Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboNo17_Kbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, CType("", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, CType("(10)", Object), Nothing, CType("1", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, CType("(10)×(14)/(13)", Object), Nothing, CType("2", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboNo17_Kbn.Location = New System.Drawing.Point(156, 617)
        Me.cboNo17_Kbn.MenuCenterEnabled = True
        Me.cboNo17_Kbn.MenuLeftEnabled = True
        Me.cboNo17_Kbn.MenuRightEnabled = True
        Me.cboNo17_Kbn.Name = "cboNo17_Kbn"
        Me.cboNo17_Kbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboNo17_Kbn.Size = New System.Drawing.Size(120, 20)
        Me.cboNo17_Kbn.TabIndex = 1
        Me.cboNo17_Kbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboNo17_Kbn.Value = ""
        '
        'txtM1_No09_Over
        '
        Me.txtM1_No09_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No09_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No09_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No09_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No09_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No09_Over.Location = New System.Drawing.Point(328, 352)
        Me.txtM1_No09_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No09_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No09_Over.Name = "txtM1_No09_Over"
        Me.txtM1_No09_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No09_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM1_No09_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09_Over.TabIndex = 10
        Me.txtM1_No09_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No09_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No09_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No09_Over.Value = Nothing
        '
        'txtM2_No09_Over
        '
        Me.txtM2_No09_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No09_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No09_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No09_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No09_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No09_Over.Location = New System.Drawing.Point(435, 352)
        Me.txtM2_No09_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No09_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No09_Over.Name = "txtM2_No09_Over"
        Me.txtM2_No09_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No09_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM2_No09_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09_Over.TabIndex = 51
        Me.txtM2_No09_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No09_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No09_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No09_Over.Value = Nothing
        '
        'txtM3_No09_Over
        '
        Me.txtM3_No09_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No09_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No09_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No09_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No09_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No09_Over.Location = New System.Drawing.Point(542, 352)
        Me.txtM3_No09_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No09_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No09_Over.Name = "txtM3_No09_Over"
        Me.txtM3_No09_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No09_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM3_No09_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09_Over.TabIndex = 92
        Me.txtM3_No09_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No09_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No09_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No09_Over.Value = Nothing
        '
        'txtM4_No09_Over
        '
        Me.txtM4_No09_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No09_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM4_No09_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No09_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No09_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No09_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No09_Over.Location = New System.Drawing.Point(648, 352)
        Me.txtM4_No09_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM4_No09_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM4_No09_Over.Name = "txtM4_No09_Over"
        Me.txtM4_No09_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No09_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM4_No09_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No09_Over.TabIndex = 133
        Me.txtM4_No09_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM4_No09_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No09_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM4_No09_Over.Value = Nothing
        '
        'txtM1_No10_Over
        '
        Me.txtM1_No10_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No10_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No10_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No10_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No10_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No10_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No10_Over.Location = New System.Drawing.Point(328, 382)
        Me.txtM1_No10_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No10_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No10_Over.Name = "txtM1_No10_Over"
        Me.txtM1_No10_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No10_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM1_No10_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No10_Over.TabIndex = 13
        Me.txtM1_No10_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No10_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No10_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No10_Over.Value = Nothing
        '
        'txtM1_No13_Over
        '
        Me.txtM1_No13_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No13_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No13_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No13_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No13_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No13_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No13_Over.Location = New System.Drawing.Point(328, 473)
        Me.txtM1_No13_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No13_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No13_Over.Name = "txtM1_No13_Over"
        Me.txtM1_No13_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No13_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM1_No13_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No13_Over.TabIndex = 20
        Me.txtM1_No13_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No13_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No13_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No13_Over.Value = Nothing
        '
        'txtM1_No14_Over
        '
        Me.txtM1_No14_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No14_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No14_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No14_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No14_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No14_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No14_Over.Location = New System.Drawing.Point(328, 504)
        Me.txtM1_No14_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No14_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No14_Over.Name = "txtM1_No14_Over"
        Me.txtM1_No14_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No14_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM1_No14_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No14_Over.TabIndex = 23
        Me.txtM1_No14_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No14_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No14_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No14_Over.Value = Nothing
        '
        'txtM1_No15_Over
        '
        Me.txtM1_No15_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No15_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No15_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No15_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No15_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No15_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No15_Over.Location = New System.Drawing.Point(328, 539)
        Me.txtM1_No15_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No15_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No15_Over.Name = "txtM1_No15_Over"
        Me.txtM1_No15_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No15_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM1_No15_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No15_Over.TabIndex = 26
        Me.txtM1_No15_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No15_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No15_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No15_Over.Value = Nothing
        '
        'txtM1_No16_Over
        '
        Me.txtM1_No16_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No16_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No16_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No16_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No16_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No16_Over.Location = New System.Drawing.Point(328, 573)
        Me.txtM1_No16_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No16_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No16_Over.Name = "txtM1_No16_Over"
        Me.txtM1_No16_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No16_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM1_No16_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16_Over.TabIndex = 29
        Me.txtM1_No16_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No16_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No16_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No16_Over.Value = Nothing
        '
        'txtM1_No17_Over
        '
        Me.txtM1_No17_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No17_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No17_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No17_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No17_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No17_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No17_Over.Location = New System.Drawing.Point(328, 605)
        Me.txtM1_No17_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No17_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No17_Over.Name = "txtM1_No17_Over"
        Me.txtM1_No17_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No17_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM1_No17_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No17_Over.TabIndex = 32
        Me.txtM1_No17_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No17_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No17_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No17_Over.Value = Nothing
        '
        'txtM2_No10_Over
        '
        Me.txtM2_No10_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No10_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No10_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No10_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No10_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No10_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No10_Over.Location = New System.Drawing.Point(435, 382)
        Me.txtM2_No10_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No10_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No10_Over.Name = "txtM2_No10_Over"
        Me.txtM2_No10_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No10_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM2_No10_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No10_Over.TabIndex = 54
        Me.txtM2_No10_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No10_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No10_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No10_Over.Value = Nothing
        '
        'txtM2_No13_Over
        '
        Me.txtM2_No13_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No13_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No13_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No13_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No13_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No13_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No13_Over.Location = New System.Drawing.Point(435, 473)
        Me.txtM2_No13_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No13_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No13_Over.Name = "txtM2_No13_Over"
        Me.txtM2_No13_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No13_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM2_No13_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No13_Over.TabIndex = 61
        Me.txtM2_No13_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No13_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No13_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No13_Over.Value = Nothing
        '
        'txtM2_No14_Over
        '
        Me.txtM2_No14_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No14_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No14_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No14_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No14_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No14_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No14_Over.Location = New System.Drawing.Point(435, 504)
        Me.txtM2_No14_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No14_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No14_Over.Name = "txtM2_No14_Over"
        Me.txtM2_No14_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No14_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM2_No14_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No14_Over.TabIndex = 64
        Me.txtM2_No14_Over.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No14_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No14_Over.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No14_Over.Value = Nothing
        '
        'txtM2_No15_Over
        '
        Me.txtM2_No15_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No15_Over.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No15_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No15_Over.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No15_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No15_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No15_Over.Location = New System.Drawing.Point(435, 539)

    End Sub

End Class
