Partial Public Class frmHtsC06_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''InitializeComponent メソッド
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtKanpuchukanNofuGaku
        '
        Me.txtKanpuchukanNofuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanpuchukanNofuGaku.Name = "txtKanpuchukanNofuGaku"
        Me.txtKanpuchukanNofuGaku.ReadOnly = True
        Me.txtKanpuchukanNofuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKanpuchukanNofuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKanpuchukanNofuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKanpuchukanNofuGaku.TabIndex = 65
        Me.txtKanpuchukanNofuGaku.Value = Nothing
        '
        'txtKingaku21
        '
        Me.txtKingaku21.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku21.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku21.Location = New System.Drawing.Point(712, 1048)
        Me.txtKingaku21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku21.Name = "txtKingaku21"
        Me.txtKingaku21.ReadOnly = True
        Me.txtKingaku21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku21.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku21.TabIndex = 33
        Me.txtKingaku21.Value = Nothing
        '
        'txtZeigaku47a
        '
        Me.txtZeigaku47a.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku47a.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku47a.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku47a.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku47a.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku47a.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtZeigaku47a.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku47a.Location = New System.Drawing.Point(392, 867)
        Me.txtZeigaku47a.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku47a.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku47a.Name = "txtZeigaku47a"
        Me.txtZeigaku47a.ReadOnly = True
        Me.txtZeigaku47a.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku47a.Size = New System.Drawing.Size(108, 15)
        Me.txtZeigaku47a.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku47a.TabIndex = 47
        Me.txtZeigaku47a.Value = Nothing
        '
        'txtZeigaku47b
        '
        Me.txtZeigaku47b.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku47b.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku47b.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku47b.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku47b.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku47b.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtZeigaku47b.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku47b.Location = New System.Drawing.Point(392, 851)
        Me.txtZeigaku47b.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku47b.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku47b.Name = "txtZeigaku47b"
        Me.txtZeigaku47b.ReadOnly = True
        Me.txtZeigaku47b.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku47b.Size = New System.Drawing.Size(108, 15)
        Me.txtZeigaku47b.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku47b.TabIndex = 46
        Me.txtZeigaku47b.Value = Nothing
        '
        'txtZeigaku54
        '
        Me.txtZeigaku54.BackColor = System.Drawing.Color.White
        Me.txtZeigaku54.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku54.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku54.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZeigaku54.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku54.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku54.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku54.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku54.Location = New System.Drawing.Point(140, 1048)
        Me.txtZeigaku54.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku54.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku54.Name = "txtZeigaku54"
        Me.txtZeigaku54.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku54.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku54.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku54.TabIndex = 57
        Me.txtZeigaku54.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZeigaku54.Value = Nothing
        '
        'txtTokiChihohojinUp
        '
        Me.txtTokiChihohojinUp.BackColor = System.Drawing.Color.White
        Me.txtTokiChihohojinUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiChihohojinUp.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiChihohojinUp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiChihohojinUp.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokiChihohojinUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiChihohojinUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiChihohojinUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiChihohojinUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiChihohojinUp.Location = New System.Drawing.Point(140, 1238)
        Me.txtTokiChihohojinUp.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiChihohojinUp.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiChihohojinUp.Name = "txtTokiChihohojinUp"
        Me.txtTokiChihohojinUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiChihohojinUp.Size = New System.Drawing.Size(108, 15)
        Me.txtTokiChihohojinUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiChihohojinUp.TabIndex = 61
        Me.txtTokiChihohojinUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokiChihohojinUp.Value = Nothing
        '
        'txtToukiChihohoujin
        '
        Me.txtToukiChihohoujin.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtToukiChihohoujin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiChihohoujin.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtToukiChihohoujin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToukiChihohoujin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToukiChihohoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToukiChihohoujin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToukiChihohoujin.Location = New System.Drawing.Point(140, 1254)
        Me.txtToukiChihohoujin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiChihohoujin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiChihohoujin.Name = "txtToukiChihohoujin"
        Me.txtToukiChihohoujin.ReadOnly = True
        Me.txtToukiChihohoujin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToukiChihohoujin.Size = New System.Drawing.Size(108, 15)
        Me.txtToukiChihohoujin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToukiChihohoujin.TabIndex = 62
        Me.txtToukiChihohoujin.Value = Nothing
        '
        'txtKingaku19b
        '
        Me.txtKingaku19b.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku19b.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku19b.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku19b.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku19b.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku19b.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku19b.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku19b.Location = New System.Drawing.Point(712, 993)
        Me.txtKingaku19b.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku19b.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku19b.Name = "txtKingaku19b"
        Me.txtKingaku19b.ReadOnly = True
        Me.txtKingaku19b.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku19b.Size = New System.Drawing.Size(108, 15)
        Me.txtKingaku19b.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku19b.TabIndex = 32
        Me.txtKingaku19b.Value = Nothing
        '
        'txtKingaku19a
        '
        Me.txtKingaku19a.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku19a.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku19a.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku19a.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku19a.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku19a.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku19a.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku19a.Location = New System.Drawing.Point(712, 977)
        Me.txtKingaku19a.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku19a.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku19a.Name = "txtKingaku19a"
        Me.txtKingaku19a.ReadOnly = True
        Me.txtKingaku19a.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku19a.Size = New System.Drawing.Size(108, 15)
        Me.txtKingaku19a.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku19a.TabIndex = 31
        Me.txtKingaku19a.Value = Nothing
        '
        'txtKingaku13b
        '
        Me.txtKingaku13b.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku13b.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku13b.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku13b.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku13b.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13b.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku13b.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku13b.Location = New System.Drawing.Point(712, 833)
        Me.txtKingaku13b.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku13b.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku13b.Name = "txtKingaku13b"
        Me.txtKingaku13b.ReadOnly = True
        Me.txtKingaku13b.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku13b.Size = New System.Drawing.Size(108, 15)
        Me.txtKingaku13b.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13b.TabIndex = 26
        Me.txtKingaku13b.Value = Nothing
        '
        'txtKingaku13a
        '
        Me.txtKingaku13a.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku13a.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku13a.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku13a.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku13a.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13a.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku13a.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku13a.Location = New System.Drawing.Point(712, 817)
        Me.txtKingaku13a.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku13a.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku13a.Name = "txtKingaku13a"
        Me.txtKingaku13a.ReadOnly = True
        Me.txtKingaku13a.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku13a.Size = New System.Drawing.Size(108, 15)
        Me.txtKingaku13a.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku13a.TabIndex = 25
        Me.txtKingaku13a.Value = Nothing
        '
        'txtZeigaku52
        '
        Me.txtZeigaku52.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku52.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku52.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku52.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku52.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku52.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku52.Location = New System.Drawing.Point(140, 1015)
        Me.txtZeigaku52.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku52.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku52.Name = "txtZeigaku52"
        Me.txtZeigaku52.ReadOnly = True
        Me.txtZeigaku52.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku52.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku52.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku52.TabIndex = 55
        Me.txtZeigaku52.Value = Nothing
        '
        'txtZeigaku51
        '
        Me.txtZeigaku51.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku51.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku51.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku51.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku51.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku51.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku51.Location = New System.Drawing.Point(392, 983)
        Me.txtZeigaku51.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku51.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku51.Name = "txtZeigaku51"
        Me.txtZeigaku51.ReadOnly = True
        Me.txtZeigaku51.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku51.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku51.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku51.TabIndex = 54
        Me.txtZeigaku51.Value = Nothing
        '
        'txtZeigaku50
        '
        Me.txtZeigaku50.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku50.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku50.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku50.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku50.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku50.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku50.Location = New System.Drawing.Point(140, 983)
        Me.txtZeigaku50.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku50.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku50.Name = "txtZeigaku50"
        Me.txtZeigaku50.ReadOnly = True
        Me.txtZeigaku50.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku50.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku50.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku50.TabIndex = 53
        Me.txtZeigaku50.Value = Nothing
        '
        'txtChukanShihonGaku
        '
        Me.txtChukanShihonGaku.BackColor = System.Drawing.Color.White
        Me.txtChukanShihonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanShihonGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChukanShihonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChukanShihonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChukanShihonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShihonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanShihonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShihonGaku.Location = New System.Drawing.Point(140, 919)
        Me.txtChukanShihonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanShihonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanShihonGaku.Name = "txtChukanShihonGaku"
        Me.txtChukanShihonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChukanShihonGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtChukanShihonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShihonGaku.TabIndex = 50
        Me.txtChukanShihonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChukanShihonGaku.Value = Nothing
        '
        'txtChukanFukakachiGaku
        '
        Me.txtChukanFukakachiGaku.BackColor = System.Drawing.Color.White
        Me.txtChukanFukakachiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanFukakachiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChukanFukakachiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChukanFukakachiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChukanFukakachiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanFukakachiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChukanFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanFukakachiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanFukakachiGaku.Location = New System.Drawing.Point(392, 889)
        Me.txtChukanFukakachiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanFukakachiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanFukakachiGaku.Name = "txtChukanFukakachiGaku"
    End Sub

End Class
