Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.txtD1NofuJigyoZeiShihonGaku.Location = New System.Drawing.Point(140, 1388)
        Me.txtD1NofuJigyoZeiShihonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1NofuJigyoZeiShihonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1NofuJigyoZeiShihonGaku.Name = "txtD1NofuJigyoZeiShihonGaku"
        Me.txtD1NofuJigyoZeiShihonGaku.ReadOnly = True
        Me.txtD1NofuJigyoZeiShihonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1NofuJigyoZeiShihonGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1NofuJigyoZeiShihonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1NofuJigyoZeiShihonGaku.TabIndex = 60
        Me.txtD1NofuJigyoZeiShihonGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1NofuJigyoZeiShihonGaku.Value = Nothing
        '
        'txtD1NofuJigyoZeiFukakachiGaku
        '
        Me.txtD1NofuJigyoZeiFukakachiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1NofuJigyoZeiFukakachiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1NofuJigyoZeiFukakachiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1NofuJigyoZeiFukakachiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1NofuJigyoZeiFukakachiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1NofuJigyoZeiFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtD1NofuJigyoZeiFukakachiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1NofuJigyoZeiFukakachiGaku.Location = New System.Drawing.Point(392, 1356)
        Me.txtD1NofuJigyoZeiFukakachiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1NofuJigyoZeiFukakachiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1NofuJigyoZeiFukakachiGaku.Name = "txtD1NofuJigyoZeiFukakachiGaku"
        Me.txtD1NofuJigyoZeiFukakachiGaku.ReadOnly = True
        Me.txtD1NofuJigyoZeiFukakachiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1NofuJigyoZeiFukakachiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1NofuJigyoZeiFukakachiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1NofuJigyoZeiFukakachiGaku.TabIndex = 59
        Me.txtD1NofuJigyoZeiFukakachiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1NofuJigyoZeiFukakachiGaku.Value = Nothing
        '
        'txtD3ChukanFukakachiGaku
        '
        Me.txtD3ChukanFukakachiGaku.BackColor = System.Drawing.Color.White
        Me.txtD3ChukanFukakachiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ChukanFukakachiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ChukanFukakachiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ChukanFukakachiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ChukanFukakachiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ChukanFukakachiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ChukanFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ChukanFukakachiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ChukanFukakachiGaku.Location = New System.Drawing.Point(392, 1242)
        Me.txtD3ChukanFukakachiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ChukanFukakachiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ChukanFukakachiGaku.Name = "txtD3ChukanFukakachiGaku"
        Me.txtD3ChukanFukakachiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ChukanFukakachiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ChukanFukakachiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ChukanFukakachiGaku.TabIndex = 54
        Me.txtD3ChukanFukakachiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ChukanFukakachiGaku.Value = Nothing
        '
        'txtD3ChukanShihonGaku
        '
        Me.txtD3ChukanShihonGaku.BackColor = System.Drawing.Color.White
        Me.txtD3ChukanShihonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ChukanShihonGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ChukanShihonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ChukanShihonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ChukanShihonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ChukanShihonGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ChukanShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ChukanShihonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ChukanShihonGaku.Location = New System.Drawing.Point(140, 1274)
        Me.txtD3ChukanShihonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ChukanShihonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ChukanShihonGaku.Name = "txtD3ChukanShihonGaku"
        Me.txtD3ChukanShihonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ChukanShihonGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ChukanShihonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ChukanShihonGaku.TabIndex = 55
        Me.txtD3ChukanShihonGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ChukanShihonGaku.Value = Nothing
        '
        'txtD1ChukanFukakachiGaku
        '
        Me.txtD1ChukanFukakachiGaku.BackColor = System.Drawing.Color.White
        Me.txtD1ChukanFukakachiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ChukanFukakachiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1ChukanFukakachiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ChukanFukakachiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ChukanFukakachiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ChukanFukakachiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ChukanFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ChukanFukakachiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ChukanFukakachiGaku.Location = New System.Drawing.Point(392, 1160)
        Me.txtD1ChukanFukakachiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ChukanFukakachiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ChukanFukakachiGaku.Name = "txtD1ChukanFukakachiGaku"
        Me.txtD1ChukanFukakachiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ChukanFukakachiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ChukanFukakachiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ChukanFukakachiGaku.TabIndex = 51
        Me.txtD1ChukanFukakachiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1ChukanFukakachiGaku.Value = Nothing
        '
        'txtD3ShihonZeiGaku
        '
        Me.txtD3ShihonZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShihonZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShihonZeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ShihonZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShihonZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShihonZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShihonZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShihonZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShihonZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShihonZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShihonZeiGaku.Location = New System.Drawing.Point(392, 950)
        Me.txtD3ShihonZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShihonZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShihonZeiGaku.Name = "txtD3ShihonZeiGaku"
        Me.txtD3ShihonZeiGaku.ReadOnly = True
        Me.txtD3ShihonZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShihonZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShihonZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShihonZeiGaku.TabIndex = 3220
        Me.txtD3ShihonZeiGaku.TabStop = False
        Me.txtD3ShihonZeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ShihonZeiGaku.Value = Nothing
        '
        'txtD3FukakachiZeiGaku
        '
        Me.txtD3FukakachiZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3FukakachiZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3FukakachiZeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3FukakachiZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3FukakachiZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3FukakachiZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3FukakachiZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3FukakachiZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3FukakachiZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3FukakachiZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3FukakachiZeiGaku.Location = New System.Drawing.Point(392, 887)
        Me.txtD3FukakachiZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3FukakachiZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3FukakachiZeiGaku.Name = "txtD3FukakachiZeiGaku"
        Me.txtD3FukakachiZeiGaku.ReadOnly = True
        Me.txtD3FukakachiZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3FukakachiZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3FukakachiZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3FukakachiZeiGaku.TabIndex = 3219
        Me.txtD3FukakachiZeiGaku.TabStop = False
        Me.txtD3FukakachiZeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3FukakachiZeiGaku.Value = Nothing
        '
        'txtD1ShihonZeiGaku
        '
        Me.txtD1ShihonZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShihonZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShihonZeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1ShihonZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShihonZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShihonZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShihonZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShihonZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShihonZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShihonZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShihonZeiGaku.Location = New System.Drawing.Point(392, 695)
        Me.txtD1ShihonZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShihonZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShihonZeiGaku.Name = "txtD1ShihonZeiGaku"
        Me.txtD1ShihonZeiGaku.ReadOnly = True
        Me.txtD1ShihonZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ShihonZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShihonZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShihonZeiGaku.TabIndex = 3218
        Me.txtD1ShihonZeiGaku.TabStop = False
        Me.txtD1ShihonZeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1ShihonZeiGaku.Value = Nothing
        '
        'txtD1FukakachiZeiGaku
        '
        Me.txtD1FukakachiZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1FukakachiZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1FukakachiZeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1FukakachiZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1FukakachiZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1FukakachiZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1FukakachiZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1FukakachiZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1FukakachiZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1FukakachiZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1FukakachiZeiGaku.Location = New System.Drawing.Point(392, 631)
        Me.txtD1FukakachiZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1FukakachiZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1FukakachiZeiGaku.Name = "txtD1FukakachiZeiGaku"
        Me.txtD1FukakachiZeiGaku.ReadOnly = True
        Me.txtD1FukakachiZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1FukakachiZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1FukakachiZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1FukakachiZeiGaku.TabIndex = 3217
        Me.txtD1FukakachiZeiGaku.TabStop = False
        Me.txtD1FukakachiZeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1FukakachiZeiGaku.Value = Nothing
        '
        'txtD3FukakachiSogaku
        '
        Me.txtD3FukakachiSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3FukakachiSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3FukakachiSogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3FukakachiSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3FukakachiSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3FukakachiSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3FukakachiSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3FukakachiSogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3FukakachiSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3FukakachiSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3FukakachiSogaku.Location = New System.Drawing.Point(187, 856)
        Me.txtD3FukakachiSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3FukakachiSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3FukakachiSogaku.Name = "txtD3FukakachiSogaku"
        Me.txtD3FukakachiSogaku.ReadOnly = True
        Me.txtD3FukakachiSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3FukakachiSogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3FukakachiSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3FukakachiSogaku.TabIndex = 3216
        Me.txtD3FukakachiSogaku.TabStop = False
        Me.txtD3FukakachiSogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3FukakachiSogaku.Value = Nothing
        '
        'txtD3FukakachiKazeiGaku
        '
        Me.txtD3FukakachiKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3FukakachiKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3FukakachiKazeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3FukakachiKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3FukakachiKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3FukakachiKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3FukakachiKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3FukakachiKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3FukakachiKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3FukakachiKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3FukakachiKazeiGaku.Location = New System.Drawing.Point(187, 887)
        Me.txtD3FukakachiKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3FukakachiKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3FukakachiKazeiGaku.Name = "txtD3FukakachiKazeiGaku"
        Me.txtD3FukakachiKazeiGaku.ReadOnly = True
        Me.txtD3FukakachiKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3FukakachiKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3FukakachiKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3FukakachiKazeiGaku.TabIndex = 3215
        Me.txtD3FukakachiKazeiGaku.TabStop = False
        Me.txtD3FukakachiKazeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3FukakachiKazeiGaku.Value = Nothing
        '
        'txtD3ShihonSogaku
        '
        Me.txtD3ShihonSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShihonSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShihonSogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ShihonSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShihonSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShihonSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShihonSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShihonSogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShihonSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShihonSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShihonSogaku.Location = New System.Drawing.Point(187, 918)
        Me.txtD3ShihonSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShihonSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShihonSogaku.Name = "txtD3ShihonSogaku"
        Me.txtD3ShihonSogaku.ReadOnly = True
        Me.txtD3ShihonSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShihonSogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShihonSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShihonSogaku.TabIndex = 3214
        Me.txtD3ShihonSogaku.TabStop = False
        Me.txtD3ShihonSogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ShihonSogaku.Value = Nothing
        '
        'txtD3ShihonKazeiGaku
        '
        Me.txtD3ShihonKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShihonKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShihonKazeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ShihonKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShihonKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShihonKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShihonKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShihonKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShihonKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShihonKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShihonKazeiGaku.Location = New System.Drawing.Point(187, 950)
        Me.txtD3ShihonKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShihonKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShihonKazeiGaku.Name = "txtD3ShihonKazeiGaku"
        Me.txtD3ShihonKazeiGaku.ReadOnly = True
        Me.txtD3ShihonKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShihonKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShihonKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShihonKazeiGaku.TabIndex = 3213
        Me.txtD3ShihonKazeiGaku.TabStop = False
        Me.txtD3ShihonKazeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ShihonKazeiGaku.Value = Nothing
        '
        'txtD1FukakachiSogaku
        '
        Me.txtD1FukakachiSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1FukakachiSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1FukakachiSogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1FukakachiSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1FukakachiSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1FukakachiSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1FukakachiSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1FukakachiSogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1FukakachiSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1FukakachiSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1FukakachiSogaku.Location = New System.Drawing.Point(187, 599)
        Me.txtD1FukakachiSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1FukakachiSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1FukakachiSogaku.Name = "txtD1FukakachiSogaku"
        Me.txtD1FukakachiSogaku.ReadOnly = True
    End Sub
End Class
