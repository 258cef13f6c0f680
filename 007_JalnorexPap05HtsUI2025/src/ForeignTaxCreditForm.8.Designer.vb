Partial Class frmHtsC07x02
	Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtDofukenTokiKojogaku5
        '
        Me.txtDofukenTokiKojogaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenTokiKojogaku5.Location = New System.Drawing.Point(629, 414)
        Me.txtDofukenTokiKojogaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenTokiKojogaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenTokiKojogaku5.Name = "txtDofukenTokiKojogaku5"
        Me.txtDofukenTokiKojogaku5.ReadOnly = True
        Me.txtDofukenTokiKojogaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenTokiKojogaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenTokiKojogaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTokiKojogaku5.TabIndex = 56
        Me.txtDofukenTokiKojogaku5.TabStop = False
        Me.txtDofukenTokiKojogaku5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtDofukenTokiKojogaku5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiKojoYoyugakuGedan
        '
        Me.txtTokiKojoYoyugakuGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoYoyugakuGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoYoyugakuGedan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoYoyugakuGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoYoyugakuGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoYoyugakuGedan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoYoyugakuGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoYoyugakuGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoYoyugakuGedan.Location = New System.Drawing.Point(313, 459)
        Me.txtTokiKojoYoyugakuGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoYoyugakuGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoYoyugakuGedan.Name = "txtTokiKojoYoyugakuGedan"
        Me.txtTokiKojoYoyugakuGedan.ReadOnly = True
        Me.txtTokiKojoYoyugakuGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKojoYoyugakuGedan.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKojoYoyugakuGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoYoyugakuGedan.TabIndex = 12
        Me.txtTokiKojoYoyugakuGedan.TabStop = False
        Me.txtTokiKojoYoyugakuGedan.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKojoYoyugakuGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiKojoYoyugakuJodan
        '
        Me.txtTokiKojoYoyugakuJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoYoyugakuJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoYoyugakuJodan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoYoyugakuJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoYoyugakuJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoYoyugakuJodan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoYoyugakuJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoYoyugakuJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoYoyugakuJodan.Location = New System.Drawing.Point(313, 428)
        Me.txtTokiKojoYoyugakuJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoYoyugakuJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoYoyugakuJodan.Name = "txtTokiKojoYoyugakuJodan"
        Me.txtTokiKojoYoyugakuJodan.ReadOnly = True
        Me.txtTokiKojoYoyugakuJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKojoYoyugakuJodan.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKojoYoyugakuJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoYoyugakuJodan.TabIndex = 11
        Me.txtTokiKojoYoyugakuJodan.TabStop = False
        Me.txtTokiKojoYoyugakuJodan.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKojoYoyugakuJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiKojoForeignZeiGedan
        '
        Me.txtTokiKojoForeignZeiGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoForeignZeiGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoForeignZeiGedan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoForeignZeiGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoForeignZeiGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoForeignZeiGedan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoForeignZeiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoForeignZeiGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoForeignZeiGedan.Location = New System.Drawing.Point(313, 906)
        Me.txtTokiKojoForeignZeiGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoForeignZeiGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoForeignZeiGedan.Name = "txtTokiKojoForeignZeiGedan"
        Me.txtTokiKojoForeignZeiGedan.ReadOnly = True
        Me.txtTokiKojoForeignZeiGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKojoForeignZeiGedan.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKojoForeignZeiGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoForeignZeiGedan.TabIndex = 22
        Me.txtTokiKojoForeignZeiGedan.TabStop = False
        Me.txtTokiKojoForeignZeiGedan.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKojoForeignZeiGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiKojoForeignZeiJodan
        '
        Me.txtTokiKojoForeignZeiJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoForeignZeiJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoForeignZeiJodan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoForeignZeiJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoForeignZeiJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoForeignZeiJodan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoForeignZeiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoForeignZeiJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoForeignZeiJodan.Location = New System.Drawing.Point(313, 874)
        Me.txtTokiKojoForeignZeiJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoForeignZeiJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoForeignZeiJodan.Name = "txtTokiKojoForeignZeiJodan"
        Me.txtTokiKojoForeignZeiJodan.ReadOnly = True
        Me.txtTokiKojoForeignZeiJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKojoForeignZeiJodan.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKojoForeignZeiJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoForeignZeiJodan.TabIndex = 21
        Me.txtTokiKojoForeignZeiJodan.TabStop = False
        Me.txtTokiKojoForeignZeiJodan.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKojoForeignZeiJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKojoMisaiForeignZeiGedan
        '
        Me.txtKojoMisaiForeignZeiGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiForeignZeiGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoMisaiForeignZeiGedan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoMisaiForeignZeiGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiForeignZeiGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiForeignZeiGedan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiForeignZeiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoMisaiForeignZeiGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiForeignZeiGedan.Location = New System.Drawing.Point(313, 713)
        Me.txtKojoMisaiForeignZeiGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoMisaiForeignZeiGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoMisaiForeignZeiGedan.Name = "txtKojoMisaiForeignZeiGedan"
        Me.txtKojoMisaiForeignZeiGedan.ReadOnly = True
        Me.txtKojoMisaiForeignZeiGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoMisaiForeignZeiGedan.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoMisaiForeignZeiGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiForeignZeiGedan.TabIndex = 18
        Me.txtKojoMisaiForeignZeiGedan.TabStop = False
        Me.txtKojoMisaiForeignZeiGedan.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKojoMisaiForeignZeiGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokibunKojoForeignZeiGedan
        '
        Me.txtTokibunKojoForeignZeiGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokibunKojoForeignZeiGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokibunKojoForeignZeiGedan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokibunKojoForeignZeiGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokibunKojoForeignZeiGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokibunKojoForeignZeiGedan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokibunKojoForeignZeiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokibunKojoForeignZeiGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokibunKojoForeignZeiGedan.Location = New System.Drawing.Point(313, 585)
        Me.txtTokibunKojoForeignZeiGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokibunKojoForeignZeiGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokibunKojoForeignZeiGedan.Name = "txtTokibunKojoForeignZeiGedan"
        Me.txtTokibunKojoForeignZeiGedan.ReadOnly = True
        Me.txtTokibunKojoForeignZeiGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokibunKojoForeignZeiGedan.Size = New System.Drawing.Size(95, 21)
        Me.txtTokibunKojoForeignZeiGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokibunKojoForeignZeiGedan.TabIndex = 16
        Me.txtTokibunKojoForeignZeiGedan.TabStop = False
        Me.txtTokibunKojoForeignZeiGedan.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokibunKojoForeignZeiGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKojoMisaiForeignZeiJodan
        '
        Me.txtKojoMisaiForeignZeiJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiForeignZeiJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoMisaiForeignZeiJodan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoMisaiForeignZeiJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiForeignZeiJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiForeignZeiJodan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiForeignZeiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoMisaiForeignZeiJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiForeignZeiJodan.Location = New System.Drawing.Point(313, 681)
        Me.txtKojoMisaiForeignZeiJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoMisaiForeignZeiJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoMisaiForeignZeiJodan.Name = "txtKojoMisaiForeignZeiJodan"
        Me.txtKojoMisaiForeignZeiJodan.ReadOnly = True
        Me.txtKojoMisaiForeignZeiJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoMisaiForeignZeiJodan.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoMisaiForeignZeiJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiForeignZeiJodan.TabIndex = 17
        Me.txtKojoMisaiForeignZeiJodan.TabStop = False
        Me.txtKojoMisaiForeignZeiJodan.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKojoMisaiForeignZeiJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokibunKojoForeignZeiJodan
        '
        Me.txtTokibunKojoForeignZeiJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokibunKojoForeignZeiJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokibunKojoForeignZeiJodan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokibunKojoForeignZeiJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokibunKojoForeignZeiJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokibunKojoForeignZeiJodan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokibunKojoForeignZeiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokibunKojoForeignZeiJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokibunKojoForeignZeiJodan.Location = New System.Drawing.Point(313, 554)
        Me.txtTokibunKojoForeignZeiJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokibunKojoForeignZeiJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokibunKojoForeignZeiJodan.Name = "txtTokibunKojoForeignZeiJodan"
        Me.txtTokibunKojoForeignZeiJodan.ReadOnly = True
        Me.txtTokibunKojoForeignZeiJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokibunKojoForeignZeiJodan.Size = New System.Drawing.Size(95, 21)
        Me.txtTokibunKojoForeignZeiJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokibunKojoForeignZeiJodan.TabIndex = 15
        Me.txtTokibunKojoForeignZeiJodan.TabStop = False
        Me.txtTokibunKojoForeignZeiJodan.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokibunKojoForeignZeiJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiKeiGedan
        '
        Me.txtTokiKeiGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKeiGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKeiGedan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKeiGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKeiGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKeiGedan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKeiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKeiGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKeiGedan.Location = New System.Drawing.Point(313, 523)
        Me.txtTokiKeiGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKeiGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKeiGedan.Name = "txtTokiKeiGedan"
        Me.txtTokiKeiGedan.ReadOnly = True
        Me.txtTokiKeiGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKeiGedan.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKeiGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKeiGedan.TabIndex = 14
        Me.txtTokiKeiGedan.TabStop = False
        Me.txtTokiKeiGedan.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKeiGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiKeiJodan
        '
        Me.txtTokiKeiJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKeiJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKeiJodan.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKeiJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKeiJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKeiJodan.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKeiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKeiJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKeiJodan.Location = New System.Drawing.Point(313, 491)
        Me.txtTokiKeiJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKeiJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKeiJodan.Name = "txtTokiKeiJodan"
        Me.txtTokiKeiJodan.ReadOnly = True
        Me.txtTokiKeiJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKeiJodan.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKeiJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKeiJodan.TabIndex = 13
        Me.txtTokiKeiJodan.TabStop = False
        Me.txtTokiKeiJodan.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKeiJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiShichosonKojoGendogaku
        '
        Me.txtTokiShichosonKojoGendogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiShichosonKojoGendogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiShichosonKojoGendogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiShichosonKojoGendogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiShichosonKojoGendogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiShichosonKojoGendogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShichosonKojoGendogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiShichosonKojoGendogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiShichosonKojoGendogaku.Location = New System.Drawing.Point(313, 391)
        Me.txtTokiShichosonKojoGendogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiShichosonKojoGendogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiShichosonKojoGendogaku.Name = "txtTokiShichosonKojoGendogaku"
        Me.txtTokiShichosonKojoGendogaku.ReadOnly = True
        Me.txtTokiShichosonKojoGendogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiShichosonKojoGendogaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiShichosonKojoGendogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShichosonKojoGendogaku.TabIndex = 10
        Me.txtTokiShichosonKojoGendogaku.TabStop = False
        Me.txtTokiShichosonKojoGendogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiShichosonKojoGendogaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtJigyoNendoTo6
        '
        Me.txtJigyoNendoTo6.ButtonWidth = 11
        Me.txtJigyoNendoTo6.CmbEraWidth = 22
        Me.txtJigyoNendoTo6.CmbNumWidth = 21
        Me.txtJigyoNendoTo6.Day = 0
        Me.txtJigyoNendoTo6.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo6.Era = "令和"
        Me.txtJigyoNendoTo6.EraNumber = 5
        Me.txtJigyoNendoTo6.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo6.EraSetting = True
        Me.txtJigyoNendoTo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo6.Location = New System.Drawing.Point(413, 529)
        Me.txtJigyoNendoTo6.Month = 0
        Me.txtJigyoNendoTo6.Name = "txtJigyoNendoTo6"
        Me.txtJigyoNendoTo6.Size = New System.Drawing.Size(114, 25)
        Me.txtJigyoNendoTo6.TabIndex = 62
        Me.txtJigyoNendoTo6.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo6.Year = 0
        '
        'txtJigyoNendoTo5
        '
        Me.txtJigyoNendoTo5.ButtonWidth = 11
        Me.txtJigyoNendoTo5.CmbEraWidth = 22
        Me.txtJigyoNendoTo5.CmbNumWidth = 21
        Me.txtJigyoNendoTo5.Day = 0
        Me.txtJigyoNendoTo5.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo5.Era = "令和"
        Me.txtJigyoNendoTo5.EraNumber = 5
        Me.txtJigyoNendoTo5.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo5.EraSetting = True
        Me.txtJigyoNendoTo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo5.Location = New System.Drawing.Point(413, 449)
        Me.txtJigyoNendoTo5.Month = 0
        Me.txtJigyoNendoTo5.Name = "txtJigyoNendoTo5"
        Me.txtJigyoNendoTo5.Size = New System.Drawing.Size(114, 25)
        Me.txtJigyoNendoTo5.TabIndex = 54
        Me.txtJigyoNendoTo5.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo5.Year = 0
        '
        'txtJigyoNendoTo4
        '
        Me.txtJigyoNendoTo4.ButtonWidth = 11
        Me.txtJigyoNendoTo4.CmbEraWidth = 22
        Me.txtJigyoNendoTo4.CmbNumWidth = 21
        Me.txtJigyoNendoTo4.Day = 0
        Me.txtJigyoNendoTo4.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.Era = "令和"
        Me.txtJigyoNendoTo4.EraNumber = 5
        Me.txtJigyoNendoTo4.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.EraSetting = True
        Me.txtJigyoNendoTo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo4.Location = New System.Drawing.Point(413, 369)
        Me.txtJigyoNendoTo4.Month = 0
        Me.txtJigyoNendoTo4.Name = "txtJigyoNendoTo4"
        Me.txtJigyoNendoTo4.Size = New System.Drawing.Size(114, 25)
        Me.txtJigyoNendoTo4.TabIndex = 46
        Me.txtJigyoNendoTo4.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.Year = 0
        '
        'lblYokukiKurikoshigakuYokukiKei
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshigakuYokukiKei.Appearance = Appearance11

    End Sub

End Class
