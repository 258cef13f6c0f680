Partial Public Class frmHtsNoufuList

    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsNoufuListTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtJigyozeiDofukenminzeiKei6_2
        '
        Me.txtJigyozeiDofukenminzeiKei6_2.Location = New System.Drawing.Point(711, 441)
        Me.txtJigyozeiDofukenminzeiKei6_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei6_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiDofukenminzeiKei6_2.Name = "txtJigyozeiDofukenminzeiKei6_2"
        Me.txtJigyozeiDofukenminzeiKei6_2.ReadOnly = True
        Me.txtJigyozeiDofukenminzeiKei6_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyozeiDofukenminzeiKei6_2.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozeiDofukenminzeiKei6_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei6_2.TabIndex = 0
        Me.txtJigyozeiDofukenminzeiKei6_2.TabStop = False
        Me.txtJigyozeiDofukenminzeiKei6_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozeiDofukenminzeiKei6_2.Value = Nothing
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine30.Location = New System.Drawing.Point(592, 439)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine30.TabIndex = 2057
        Me.JalnorexLine30.TabStop = False
        '
        'txtJigyozeiDofukenminzeiKei4
        '
        Me.txtJigyozeiDofukenminzeiKei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozeiDofukenminzeiKei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei4.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyozeiDofukenminzeiKei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyozeiDofukenminzeiKei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozeiDofukenminzeiKei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyozeiDofukenminzeiKei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyozeiDofukenminzeiKei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozeiDofukenminzeiKei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozeiDofukenminzeiKei4.Location = New System.Drawing.Point(479, 441)
        Me.txtJigyozeiDofukenminzeiKei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiDofukenminzeiKei4.Name = "txtJigyozeiDofukenminzeiKei4"
        Me.txtJigyozeiDofukenminzeiKei4.ReadOnly = True
        Me.txtJigyozeiDofukenminzeiKei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyozeiDofukenminzeiKei4.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozeiDofukenminzeiKei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei4.TabIndex = 0
        Me.txtJigyozeiDofukenminzeiKei4.TabStop = False
        Me.txtJigyozeiDofukenminzeiKei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozeiDofukenminzeiKei4.Value = Nothing
        '
        'txtJigyozeiDofukenminzeiKei3_2
        '
        Me.txtJigyozeiDofukenminzeiKei3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozeiDofukenminzeiKei3_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei3_2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyozeiDofukenminzeiKei3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyozeiDofukenminzeiKei3_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozeiDofukenminzeiKei3_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyozeiDofukenminzeiKei3_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyozeiDofukenminzeiKei3_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozeiDofukenminzeiKei3_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozeiDofukenminzeiKei3_2.Location = New System.Drawing.Point(363, 441)
        Me.txtJigyozeiDofukenminzeiKei3_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei3_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiDofukenminzeiKei3_2.Name = "txtJigyozeiDofukenminzeiKei3_2"
        Me.txtJigyozeiDofukenminzeiKei3_2.ReadOnly = True
        Me.txtJigyozeiDofukenminzeiKei3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyozeiDofukenminzeiKei3_2.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozeiDofukenminzeiKei3_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei3_2.TabIndex = 0
        Me.txtJigyozeiDofukenminzeiKei3_2.TabStop = False
        Me.txtJigyozeiDofukenminzeiKei3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozeiDofukenminzeiKei3_2.Value = Nothing
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine28.Location = New System.Drawing.Point(360, 439)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine28.TabIndex = 2053
        Me.JalnorexLine28.TabStop = False
        '
        'txtJigyozeiDofukenminzeiKei3_1
        '
        Me.txtJigyozeiDofukenminzeiKei3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozeiDofukenminzeiKei3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei3_1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyozeiDofukenminzeiKei3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyozeiDofukenminzeiKei3_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozeiDofukenminzeiKei3_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyozeiDofukenminzeiKei3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyozeiDofukenminzeiKei3_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozeiDofukenminzeiKei3_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozeiDofukenminzeiKei3_1.Location = New System.Drawing.Point(363, 417)
        Me.txtJigyozeiDofukenminzeiKei3_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei3_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiDofukenminzeiKei3_1.Name = "txtJigyozeiDofukenminzeiKei3_1"
        Me.txtJigyozeiDofukenminzeiKei3_1.ReadOnly = True
        Me.txtJigyozeiDofukenminzeiKei3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyozeiDofukenminzeiKei3_1.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozeiDofukenminzeiKei3_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei3_1.TabIndex = 0
        Me.txtJigyozeiDofukenminzeiKei3_1.TabStop = False
        Me.txtJigyozeiDofukenminzeiKei3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozeiDofukenminzeiKei3_1.Value = Nothing
        '
        'txtJigyozeiDofukenminzeiKei2
        '
        Me.txtJigyozeiDofukenminzeiKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozeiDofukenminzeiKei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyozeiDofukenminzeiKei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyozeiDofukenminzeiKei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozeiDofukenminzeiKei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyozeiDofukenminzeiKei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyozeiDofukenminzeiKei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozeiDofukenminzeiKei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozeiDofukenminzeiKei2.Location = New System.Drawing.Point(247, 441)
        Me.txtJigyozeiDofukenminzeiKei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiDofukenminzeiKei2.Name = "txtJigyozeiDofukenminzeiKei2"
        Me.txtJigyozeiDofukenminzeiKei2.ReadOnly = True
        Me.txtJigyozeiDofukenminzeiKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyozeiDofukenminzeiKei2.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozeiDofukenminzeiKei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei2.TabIndex = 0
        Me.txtJigyozeiDofukenminzeiKei2.TabStop = False
        Me.txtJigyozeiDofukenminzeiKei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozeiDofukenminzeiKei2.Value = Nothing
        '
        'txtJigyozeiDofukenminzeiKei1
        '
        Me.txtJigyozeiDofukenminzeiKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozeiDofukenminzeiKei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyozeiDofukenminzeiKei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyozeiDofukenminzeiKei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozeiDofukenminzeiKei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyozeiDofukenminzeiKei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyozeiDofukenminzeiKei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozeiDofukenminzeiKei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozeiDofukenminzeiKei1.Location = New System.Drawing.Point(131, 441)
        Me.txtJigyozeiDofukenminzeiKei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiDofukenminzeiKei1.Name = "txtJigyozeiDofukenminzeiKei1"
        Me.txtJigyozeiDofukenminzeiKei1.ReadOnly = True
        Me.txtJigyozeiDofukenminzeiKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyozeiDofukenminzeiKei1.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozeiDofukenminzeiKei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei1.TabIndex = 0
        Me.txtJigyozeiDofukenminzeiKei1.TabStop = False
        Me.txtJigyozeiDofukenminzeiKei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozeiDofukenminzeiKei1.Value = Nothing
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine29.Location = New System.Drawing.Point(3, 463)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine29.TabIndex = 2048
        Me.JalnorexLine29.TabStop = False
        '
        'txtJigyozeiDofukenminzeiKei5_2
        '
        Me.txtJigyozeiDofukenminzeiKei5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozeiDofukenminzeiKei5_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei5_2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtJigyozeiDofukenminzeiKei5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyozeiDofukenminzeiKei5_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozeiDofukenminzeiKei5_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyozeiDofukenminzeiKei5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyozeiDofukenminzeiKei5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozeiDofukenminzeiKei5_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozeiDofukenminzeiKei5_2.Location = New System.Drawing.Point(595, 441)
        Me.txtJigyozeiDofukenminzeiKei5_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiDofukenminzeiKei5_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiDofukenminzeiKei5_2.Name = "txtJigyozeiDofukenminzeiKei5_2"
        Me.txtJigyozeiDofukenminzeiKei5_2.ReadOnly = True
        Me.txtJigyozeiDofukenminzeiKei5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyozeiDofukenminzeiKei5_2.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozeiDofukenminzeiKei5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiDofukenminzeiKei5_2.TabIndex = 0
        Me.txtJigyozeiDofukenminzeiKei5_2.TabStop = False
        Me.txtJigyozeiDofukenminzeiKei5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozeiDofukenminzeiKei5_2.Value = Nothing
        '
        'txtDofukenminzeiKei6
        '
        Me.txtDofukenminzeiKei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenminzeiKei6.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtDofukenminzeiKei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenminzeiKei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenminzeiKei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenminzeiKei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei6.Location = New System.Drawing.Point(711, 393)
        Me.txtDofukenminzeiKei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenminzeiKei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenminzeiKei6.Name = "txtDofukenminzeiKei6"
        Me.txtDofukenminzeiKei6.ReadOnly = True
        Me.txtDofukenminzeiKei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenminzeiKei6.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenminzeiKei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei6.TabIndex = 0
        Me.txtDofukenminzeiKei6.TabStop = False
        Me.txtDofukenminzeiKei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenminzeiKei6.Value = Nothing
        '
        'txtDofukenminzeiKei4
        '
        Me.txtDofukenminzeiKei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenminzeiKei4.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtDofukenminzeiKei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenminzeiKei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenminzeiKei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenminzeiKei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei4.Location = New System.Drawing.Point(479, 393)
        Me.txtDofukenminzeiKei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenminzeiKei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenminzeiKei4.Name = "txtDofukenminzeiKei4"
        Me.txtDofukenminzeiKei4.ReadOnly = True
        Me.txtDofukenminzeiKei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenminzeiKei4.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenminzeiKei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei4.TabIndex = 0
        Me.txtDofukenminzeiKei4.TabStop = False
        Me.txtDofukenminzeiKei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenminzeiKei4.Value = Nothing
        '
        'txtDofukenminzeiKei3_2
        '
        Me.txtDofukenminzeiKei3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei3_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenminzeiKei3_2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtDofukenminzeiKei3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenminzeiKei3_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei3_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenminzeiKei3_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei3_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenminzeiKei3_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei3_2.Location = New System.Drawing.Point(363, 393)
        Me.txtDofukenminzeiKei3_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenminzeiKei3_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenminzeiKei3_2.Name = "txtDofukenminzeiKei3_2"
        Me.txtDofukenminzeiKei3_2.ReadOnly = True
        Me.txtDofukenminzeiKei3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenminzeiKei3_2.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenminzeiKei3_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei3_2.TabIndex = 0
        Me.txtDofukenminzeiKei3_2.TabStop = False
        Me.txtDofukenminzeiKei3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenminzeiKei3_2.Value = Nothing
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine24.Location = New System.Drawing.Point(360, 391)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine24.TabIndex = 2041
        Me.JalnorexLine24.TabStop = False
        '
        'txtDofukenminzeiKei3_1
        '
        Me.txtDofukenminzeiKei3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenminzeiKei3_1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtDofukenminzeiKei3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenminzeiKei3_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei3_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenminzeiKei3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei3_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenminzeiKei3_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei3_1.Location = New System.Drawing.Point(363, 369)
        Me.txtDofukenminzeiKei3_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenminzeiKei3_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenminzeiKei3_1.Name = "txtDofukenminzeiKei3_1"
        Me.txtDofukenminzeiKei3_1.ReadOnly = True
        Me.txtDofukenminzeiKei3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenminzeiKei3_1.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenminzeiKei3_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei3_1.TabIndex = 0
        Me.txtDofukenminzeiKei3_1.TabStop = False
        Me.txtDofukenminzeiKei3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenminzeiKei3_1.Value = Nothing
        '
        'txtDofukenminzeiKei2
        '
        Me.txtDofukenminzeiKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenminzeiKei2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtDofukenminzeiKei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenminzeiKei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenminzeiKei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenminzeiKei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei2.Location = New System.Drawing.Point(247, 393)
        Me.txtDofukenminzeiKei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenminzeiKei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenminzeiKei2.Name = "txtDofukenminzeiKei2"
        Me.txtDofukenminzeiKei2.ReadOnly = True
        Me.txtDofukenminzeiKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenminzeiKei2.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenminzeiKei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei2.TabIndex = 0
        Me.txtDofukenminzeiKei2.TabStop = False
        Me.txtDofukenminzeiKei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenminzeiKei2.Value = Nothing
        '
        'txtDofukenminzeiKei1
        '
        Me.txtDofukenminzeiKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenminzeiKei1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtDofukenminzeiKei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenminzeiKei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenminzeiKei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenminzeiKei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei1.Location = New System.Drawing.Point(131, 393)
        Me.txtDofukenminzeiKei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenminzeiKei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenminzeiKei1.Name = "txtDofukenminzeiKei1"
        Me.txtDofukenminzeiKei1.ReadOnly = True
        Me.txtDofukenminzeiKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenminzeiKei1.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenminzeiKei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei1.TabIndex = 0
        Me.txtDofukenminzeiKei1.TabStop = False
        Me.txtDofukenminzeiKei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenminzeiKei1.Value = Nothing

    End Sub

End Class
