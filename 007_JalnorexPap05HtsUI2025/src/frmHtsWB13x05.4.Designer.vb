Partial Public Class frmHtsWB13x05
    Inherits frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtM4_No20
        '
        Me.txtM4_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No20.Location = New System.Drawing.Point(556, 574)
        Me.txtM4_No20.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM4_No20.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM4_No20.Name = "txtM4_No20"
        Me.txtM4_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No20.Size = New System.Drawing.Size(88, 16)
        Me.txtM4_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No20.TabIndex = 115
        Me.txtM4_No20.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM4_No20.Value = Nothing
        '
        'txtM3_No20
        '
        Me.txtM3_No20.BackColor = System.Drawing.Color.White
        Me.txtM3_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No20.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM3_No20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM3_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No20.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No20.Location = New System.Drawing.Point(465, 574)
        Me.txtM3_No20.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM3_No20.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM3_No20.Name = "txtM3_No20"
        Me.txtM3_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No20.Size = New System.Drawing.Size(88, 16)
        Me.txtM3_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No20.TabIndex = 84
        Me.txtM3_No20.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No20.Value = Nothing
        '
        'txtM2_No20
        '
        Me.txtM2_No20.BackColor = System.Drawing.Color.White
        Me.txtM2_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No20.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM2_No20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM2_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No20.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No20.Location = New System.Drawing.Point(374, 574)
        Me.txtM2_No20.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM2_No20.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM2_No20.Name = "txtM2_No20"
        Me.txtM2_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No20.Size = New System.Drawing.Size(88, 16)
        Me.txtM2_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No20.TabIndex = 53
        Me.txtM2_No20.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No20.Value = Nothing
        '
        'txtM1_No20
        '
        Me.txtM1_No20.BackColor = System.Drawing.Color.White
        Me.txtM1_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No20.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM1_No20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM1_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No20.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No20.Location = New System.Drawing.Point(283, 574)
        Me.txtM1_No20.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM1_No20.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM1_No20.Name = "txtM1_No20"
        Me.txtM1_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No20.Size = New System.Drawing.Size(88, 16)
        Me.txtM1_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No20.TabIndex = 21
        Me.txtM1_No20.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No20.Value = Nothing
        '
        'txtM5_No21
        '
        Me.txtM5_No21.BackColor = System.Drawing.Color.White
        Me.txtM5_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No21.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM5_No21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM5_No21.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM5_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM5_No21.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM5_No21.Location = New System.Drawing.Point(648, 594)
        Me.txtM5_No21.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM5_No21.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM5_No21.Name = "txtM5_No21"
        Me.txtM5_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM5_No21.Size = New System.Drawing.Size(88, 16)
        Me.txtM5_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No21.TabIndex = 136
        Me.txtM5_No21.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM5_No21.Value = Nothing
        '
        'txtM4_No21
        '
        Me.txtM4_No21.BackColor = System.Drawing.Color.White
        Me.txtM4_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No21.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM4_No21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM4_No21.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM4_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No21.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No21.Location = New System.Drawing.Point(556, 594)
        Me.txtM4_No21.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM4_No21.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM4_No21.Name = "txtM4_No21"
        Me.txtM4_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No21.Size = New System.Drawing.Size(88, 16)
        Me.txtM4_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No21.TabIndex = 116
        Me.txtM4_No21.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM4_No21.Value = Nothing
        '
        'txtM3_No21
        '
        Me.txtM3_No21.BackColor = System.Drawing.Color.White
        Me.txtM3_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No21.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM3_No21.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM3_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No21.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No21.Location = New System.Drawing.Point(465, 594)
        Me.txtM3_No21.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM3_No21.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM3_No21.Name = "txtM3_No21"
        Me.txtM3_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No21.Size = New System.Drawing.Size(88, 16)
        Me.txtM3_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No21.TabIndex = 85
        Me.txtM3_No21.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No21.Value = Nothing
        '
        'txtM2_No21
        '
        Me.txtM2_No21.BackColor = System.Drawing.Color.White
        Me.txtM2_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No21.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM2_No21.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM2_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No21.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No21.Location = New System.Drawing.Point(374, 594)
        Me.txtM2_No21.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM2_No21.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM2_No21.Name = "txtM2_No21"
        Me.txtM2_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No21.Size = New System.Drawing.Size(88, 16)
        Me.txtM2_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No21.TabIndex = 54
        Me.txtM2_No21.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No21.Value = Nothing
        '
        'txtM1_No21
        '
        Me.txtM1_No21.BackColor = System.Drawing.Color.White
        Me.txtM1_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No21.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM1_No21.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM1_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No21.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No21.Location = New System.Drawing.Point(283, 594)
        Me.txtM1_No21.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM1_No21.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM1_No21.Name = "txtM1_No21"
        Me.txtM1_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No21.Size = New System.Drawing.Size(88, 16)
        Me.txtM1_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No21.TabIndex = 22
        Me.txtM1_No21.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No21.Value = Nothing
        '
        'txtM5_No16
        '
        Me.txtM5_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No16.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM5_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No16.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No16.Location = New System.Drawing.Point(651, 481)
        Me.txtM5_No16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No16.Name = "txtM5_No16"
        Me.txtM5_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM5_No16.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No16.TabIndex = 134
        Me.txtM5_No16.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM5_No16.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM5_No16.Value = Nothing
        '
        'txtM4_No16
        '
        Me.txtM4_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No16.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM4_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No16.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No16.Location = New System.Drawing.Point(560, 481)
        Me.txtM4_No16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No16.Name = "txtM4_No16"
        Me.txtM4_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No16.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No16.TabIndex = 111
        Me.txtM4_No16.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM4_No16.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM4_No16.Value = Nothing
        '
        'txtM3_No16
        '
        Me.txtM3_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No16.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No16.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No16.Location = New System.Drawing.Point(469, 481)
        Me.txtM3_No16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No16.Name = "txtM3_No16"
        Me.txtM3_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No16.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16.TabIndex = 80
        Me.txtM3_No16.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No16.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No16.Value = Nothing
        '
        'txtM2_No16
        '
        Me.txtM2_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No16.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No16.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No16.Location = New System.Drawing.Point(377, 481)
        Me.txtM2_No16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No16.Name = "txtM2_No16"
        Me.txtM2_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No16.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16.TabIndex = 49
        Me.txtM2_No16.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No16.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No16.Value = Nothing
        '
        'txtM1_No16
        '
        Me.txtM1_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No16.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No16.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No16.Location = New System.Drawing.Point(286, 481)
        Me.txtM1_No16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No16.Name = "txtM1_No16"
        Me.txtM1_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No16.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16.TabIndex = 17
        Me.txtM1_No16.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No16.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No16.Value = Nothing
        '
        'txtM5_No22
        '
        Me.txtM5_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No22.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM5_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No22.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No22.Location = New System.Drawing.Point(651, 624)
        Me.txtM5_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No22.Name = "txtM5_No22"
        Me.txtM5_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM5_No22.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No22.TabIndex = 137
        Me.txtM5_No22.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM5_No22.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM5_No22.Value = Nothing
        '
        'txtM4_No22
        '
        Me.txtM4_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No22.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM4_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No22.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No22.Location = New System.Drawing.Point(560, 624)
        Me.txtM4_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No22.Name = "txtM4_No22"
        Me.txtM4_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No22.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No22.TabIndex = 117
        Me.txtM4_No22.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM4_No22.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    End Sub

End Class
