Partial Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'txtShiteiKintoWarigaku7
        '
        Me.txtShiteiKintoWarigaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiKintoWarigaku7.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku7.Location = New System.Drawing.Point(714, 907)
        Me.txtShiteiKintoWarigaku7.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtShiteiKintoWarigaku7.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtShiteiKintoWarigaku7.Name = "txtShiteiKintoWarigaku7"
        Me.txtShiteiKintoWarigaku7.ReadOnly = True
        Me.txtShiteiKintoWarigaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiKintoWarigaku7.Size = New System.Drawing.Size(88, 21)
        Me.txtShiteiKintoWarigaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku7.TabIndex = 76
        Me.txtShiteiKintoWarigaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiKintoWarigaku7.Value = Nothing
        '
        'txtShiteiKintoWarigaku6
        '
        Me.txtShiteiKintoWarigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiteiKintoWarigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiKintoWarigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiKintoWarigaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiKintoWarigaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiKintoWarigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiKintoWarigaku6.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku6.Location = New System.Drawing.Point(714, 874)
        Me.txtShiteiKintoWarigaku6.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtShiteiKintoWarigaku6.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtShiteiKintoWarigaku6.Name = "txtShiteiKintoWarigaku6"
        Me.txtShiteiKintoWarigaku6.ReadOnly = True
        Me.txtShiteiKintoWarigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiKintoWarigaku6.Size = New System.Drawing.Size(88, 21)
        Me.txtShiteiKintoWarigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku6.TabIndex = 71
        Me.txtShiteiKintoWarigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiKintoWarigaku6.Value = Nothing
        '
        'txtShiteiKintoWarigaku5
        '
        Me.txtShiteiKintoWarigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiteiKintoWarigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiKintoWarigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiKintoWarigaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiKintoWarigaku5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiKintoWarigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiKintoWarigaku5.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku5.Location = New System.Drawing.Point(714, 841)
        Me.txtShiteiKintoWarigaku5.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtShiteiKintoWarigaku5.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtShiteiKintoWarigaku5.Name = "txtShiteiKintoWarigaku5"
        Me.txtShiteiKintoWarigaku5.ReadOnly = True
        Me.txtShiteiKintoWarigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiKintoWarigaku5.Size = New System.Drawing.Size(88, 21)
        Me.txtShiteiKintoWarigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku5.TabIndex = 66
        Me.txtShiteiKintoWarigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiKintoWarigaku5.Value = Nothing
        '
        'txtShiteiKintoWarigaku4
        '
        Me.txtShiteiKintoWarigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiteiKintoWarigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiKintoWarigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiKintoWarigaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiKintoWarigaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiKintoWarigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiKintoWarigaku4.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku4.Location = New System.Drawing.Point(714, 808)
        Me.txtShiteiKintoWarigaku4.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtShiteiKintoWarigaku4.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtShiteiKintoWarigaku4.Name = "txtShiteiKintoWarigaku4"
        Me.txtShiteiKintoWarigaku4.ReadOnly = True
        Me.txtShiteiKintoWarigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiKintoWarigaku4.Size = New System.Drawing.Size(88, 21)
        Me.txtShiteiKintoWarigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku4.TabIndex = 61
        Me.txtShiteiKintoWarigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiKintoWarigaku4.Value = Nothing
        '
        'txtShiteiKintoWarigaku3
        '
        Me.txtShiteiKintoWarigaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiteiKintoWarigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiKintoWarigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiKintoWarigaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiKintoWarigaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiKintoWarigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiKintoWarigaku3.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku3.Location = New System.Drawing.Point(714, 775)
        Me.txtShiteiKintoWarigaku3.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtShiteiKintoWarigaku3.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtShiteiKintoWarigaku3.Name = "txtShiteiKintoWarigaku3"
        Me.txtShiteiKintoWarigaku3.ReadOnly = True
        Me.txtShiteiKintoWarigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiKintoWarigaku3.Size = New System.Drawing.Size(88, 21)
        Me.txtShiteiKintoWarigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku3.TabIndex = 56
        Me.txtShiteiKintoWarigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiKintoWarigaku3.Value = Nothing
        '
        'txtShiteiKintoWarigaku2
        '
        Me.txtShiteiKintoWarigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiteiKintoWarigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiKintoWarigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiKintoWarigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiKintoWarigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiKintoWarigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiKintoWarigaku2.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku2.Location = New System.Drawing.Point(714, 741)
        Me.txtShiteiKintoWarigaku2.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtShiteiKintoWarigaku2.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtShiteiKintoWarigaku2.Name = "txtShiteiKintoWarigaku2"
        Me.txtShiteiKintoWarigaku2.ReadOnly = True
        Me.txtShiteiKintoWarigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiKintoWarigaku2.Size = New System.Drawing.Size(88, 21)
        Me.txtShiteiKintoWarigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku2.TabIndex = 51
        Me.txtShiteiKintoWarigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiKintoWarigaku2.Value = Nothing
        '
        'txtShiteiJugyoshaSu9
        '
        Me.txtShiteiJugyoshaSu9.BackColor = System.Drawing.Color.White
        Me.txtShiteiJugyoshaSu9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu9.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiJugyoshaSu9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiJugyoshaSu9.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiJugyoshaSu9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiJugyoshaSu9.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu9.Location = New System.Drawing.Point(598, 973)
        Me.txtShiteiJugyoshaSu9.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtShiteiJugyoshaSu9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu9.Name = "txtShiteiJugyoshaSu9"
        Me.txtShiteiJugyoshaSu9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiJugyoshaSu9.Size = New System.Drawing.Size(65, 21)
        Me.txtShiteiJugyoshaSu9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu9.TabIndex = 85
        Me.txtShiteiJugyoshaSu9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiJugyoshaSu9.Value = Nothing
        '
        'txtShiteiJugyoshaSu8
        '
        Me.txtShiteiJugyoshaSu8.BackColor = System.Drawing.Color.White
        Me.txtShiteiJugyoshaSu8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu8.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiJugyoshaSu8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiJugyoshaSu8.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiJugyoshaSu8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiJugyoshaSu8.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu8.Location = New System.Drawing.Point(598, 940)
        Me.txtShiteiJugyoshaSu8.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtShiteiJugyoshaSu8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu8.Name = "txtShiteiJugyoshaSu8"
        Me.txtShiteiJugyoshaSu8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiJugyoshaSu8.Size = New System.Drawing.Size(65, 21)
        Me.txtShiteiJugyoshaSu8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu8.TabIndex = 80
        Me.txtShiteiJugyoshaSu8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiJugyoshaSu8.Value = Nothing
        '
        'txtShiteiJugyoshaSu7
        '
        Me.txtShiteiJugyoshaSu7.BackColor = System.Drawing.Color.White
        Me.txtShiteiJugyoshaSu7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu7.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiJugyoshaSu7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiJugyoshaSu7.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiJugyoshaSu7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiJugyoshaSu7.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu7.Location = New System.Drawing.Point(598, 907)
        Me.txtShiteiJugyoshaSu7.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtShiteiJugyoshaSu7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu7.Name = "txtShiteiJugyoshaSu7"
        Me.txtShiteiJugyoshaSu7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiJugyoshaSu7.Size = New System.Drawing.Size(65, 21)
        Me.txtShiteiJugyoshaSu7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu7.TabIndex = 75
        Me.txtShiteiJugyoshaSu7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiJugyoshaSu7.Value = Nothing
        '
        'txtShiteiJugyoshaSu6
        '
        Me.txtShiteiJugyoshaSu6.BackColor = System.Drawing.Color.White
        Me.txtShiteiJugyoshaSu6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiJugyoshaSu6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiJugyoshaSu6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiJugyoshaSu6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiJugyoshaSu6.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu6.Location = New System.Drawing.Point(598, 874)
        Me.txtShiteiJugyoshaSu6.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtShiteiJugyoshaSu6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu6.Name = "txtShiteiJugyoshaSu6"
        Me.txtShiteiJugyoshaSu6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiJugyoshaSu6.Size = New System.Drawing.Size(65, 21)
        Me.txtShiteiJugyoshaSu6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu6.TabIndex = 70
        Me.txtShiteiJugyoshaSu6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiJugyoshaSu6.Value = Nothing
        '
        'txtShiteiJugyoshaSu5
        '
        Me.txtShiteiJugyoshaSu5.BackColor = System.Drawing.Color.White
        Me.txtShiteiJugyoshaSu5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiJugyoshaSu5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiJugyoshaSu5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiJugyoshaSu5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiJugyoshaSu5.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu5.Location = New System.Drawing.Point(598, 841)
        Me.txtShiteiJugyoshaSu5.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtShiteiJugyoshaSu5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu5.Name = "txtShiteiJugyoshaSu5"
        Me.txtShiteiJugyoshaSu5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiJugyoshaSu5.Size = New System.Drawing.Size(65, 21)
        Me.txtShiteiJugyoshaSu5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu5.TabIndex = 65
        Me.txtShiteiJugyoshaSu5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiJugyoshaSu5.Value = Nothing
        '
        'txtShiteiJugyoshaSu4
        '
        Me.txtShiteiJugyoshaSu4.BackColor = System.Drawing.Color.White
        Me.txtShiteiJugyoshaSu4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiJugyoshaSu4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiJugyoshaSu4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiJugyoshaSu4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiJugyoshaSu4.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu4.Location = New System.Drawing.Point(598, 808)
        Me.txtShiteiJugyoshaSu4.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtShiteiJugyoshaSu4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu4.Name = "txtShiteiJugyoshaSu4"
        Me.txtShiteiJugyoshaSu4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiJugyoshaSu4.Size = New System.Drawing.Size(65, 21)
        Me.txtShiteiJugyoshaSu4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu4.TabIndex = 60
        Me.txtShiteiJugyoshaSu4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiJugyoshaSu4.Value = Nothing
        '
        'txtShiteiJugyoshaSu3
        '
        Me.txtShiteiJugyoshaSu3.BackColor = System.Drawing.Color.White
        Me.txtShiteiJugyoshaSu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiJugyoshaSu3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiJugyoshaSu3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiJugyoshaSu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiJugyoshaSu3.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu3.Location = New System.Drawing.Point(598, 775)
        Me.txtShiteiJugyoshaSu3.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtShiteiJugyoshaSu3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu3.Name = "txtShiteiJugyoshaSu3"
        Me.txtShiteiJugyoshaSu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiJugyoshaSu3.Size = New System.Drawing.Size(65, 21)
        Me.txtShiteiJugyoshaSu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu3.TabIndex = 55
        Me.txtShiteiJugyoshaSu3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiJugyoshaSu3.Value = Nothing
        '
        'txtShiteiJugyoshaSu2
        '
        Me.txtShiteiJugyoshaSu2.BackColor = System.Drawing.Color.White
        Me.txtShiteiJugyoshaSu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiJugyoshaSu2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiJugyoshaSu2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiJugyoshaSu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiJugyoshaSu2.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtShiteiJugyoshaSu2.Location = New System.Drawing.Point(598, 741)
        Me.txtShiteiJugyoshaSu2.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtShiteiJugyoshaSu2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiJugyoshaSu2.Name = "txtShiteiJugyoshaSu2"
        Me.txtShiteiJugyoshaSu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiteiJugyoshaSu2.Size = New System.Drawing.Size(65, 21)
        Me.txtShiteiJugyoshaSu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiJugyoshaSu2.TabIndex = 50
        Me.txtShiteiJugyoshaSu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiteiJugyoshaSu2.Value = Nothing
        '
        'txtShiteiTsukisu9
        '
        Me.txtShiteiTsukisu9.BackColor = System.Drawing.Color.White
        Me.txtShiteiTsukisu9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiTsukisu9.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtShiteiTsukisu9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiTsukisu9.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiTsukisu9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShiteiTsukisu9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiTsukisu9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
