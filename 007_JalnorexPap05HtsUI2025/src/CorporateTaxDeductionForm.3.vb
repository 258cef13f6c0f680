Partial Class frmHtsB06x15
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblSoto3.BackColorInternal = System.Drawing.Color.Transparent
        lblSoto3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblSoto3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSoto3.Location = New System.Drawing.Point(624, 1028)
        lblSoto3.Name = "lblSoto3"
        lblSoto3.Size = New System.Drawing.Size(16, 14)
        lblSoto3.TabIndex = 299
        lblSoto3.Text = "外"
        '
        'JalnorexLine41
        '
        JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine41.Location = New System.Drawing.Point(1, 1020)
        JalnorexLine41.Name = "JalnorexLine41"
        JalnorexLine41.Size = New System.Drawing.Size(825, 1)
        JalnorexLine41.TabIndex = 292
        JalnorexLine41.TabStop = False
        '
        'JalnorexLine39
        '
        JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine39.Location = New System.Drawing.Point(1, 1080)
        JalnorexLine39.Name = "JalnorexLine39"
        JalnorexLine39.Size = New System.Drawing.Size(825, 1)
        JalnorexLine39.TabIndex = 289
        JalnorexLine39.TabStop = False
        '
        'lblZenkiLimitChokaToukiKojoGaku2
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        lblZenkiLimitChokaToukiKojoGaku2.Appearance = Appearance41
        lblZenkiLimitChokaToukiKojoGaku2.BackColorInternal = System.Drawing.Color.Transparent
        lblZenkiLimitChokaToukiKojoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblZenkiLimitChokaToukiKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZenkiLimitChokaToukiKojoGaku2.Location = New System.Drawing.Point(441, 606)
        lblZenkiLimitChokaToukiKojoGaku2.Name = "lblZenkiLimitChokaToukiKojoGaku2"
        lblZenkiLimitChokaToukiKojoGaku2.Size = New System.Drawing.Size(231, 18)
        lblZenkiLimitChokaToukiKojoGaku2.TabIndex = 0
        lblZenkiLimitChokaToukiKojoGaku2.Text = "(19)－(20)"
        '
        'lblZenkiLimitChokaToukiKojoGaku1
        '
        Appearance42.TextVAlignAsString = "Middle"
        lblZenkiLimitChokaToukiKojoGaku1.Appearance = Appearance42
        lblZenkiLimitChokaToukiKojoGaku1.BackColorInternal = System.Drawing.Color.Transparent
        lblZenkiLimitChokaToukiKojoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblZenkiLimitChokaToukiKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZenkiLimitChokaToukiKojoGaku1.JustifyFull = True
        lblZenkiLimitChokaToukiKojoGaku1.Location = New System.Drawing.Point(441, 586)
        lblZenkiLimitChokaToukiKojoGaku1.Name = "lblZenkiLimitChokaToukiKojoGaku1"
        lblZenkiLimitChokaToukiKojoGaku1.Size = New System.Drawing.Size(231, 18)
        lblZenkiLimitChokaToukiKojoGaku1.TabIndex = 0
        lblZenkiLimitChokaToukiKojoGaku1.Text = "当期繰越税額控除額"
        '
        'lblZenkiZeiChokaKoseiGaku2
        '
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        lblZenkiZeiChokaKoseiGaku2.Appearance = Appearance43
        lblZenkiZeiChokaKoseiGaku2.BackColorInternal = System.Drawing.Color.Transparent
        lblZenkiZeiChokaKoseiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblZenkiZeiChokaKoseiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZenkiZeiChokaKoseiGaku2.Location = New System.Drawing.Point(441, 545)
        lblZenkiZeiChokaKoseiGaku2.Name = "lblZenkiZeiChokaKoseiGaku2"
        lblZenkiZeiChokaKoseiGaku2.Size = New System.Drawing.Size(231, 18)
        lblZenkiZeiChokaKoseiGaku2.TabIndex = 0
        lblZenkiZeiChokaKoseiGaku2.Text = "(別表六(六)「8の④」)"
        '
        'lblZenkiZeiChokaKoseiGaku1
        '
        Appearance44.TextVAlignAsString = "Middle"
        lblZenkiZeiChokaKoseiGaku1.Appearance = Appearance44
        lblZenkiZeiChokaKoseiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        lblZenkiZeiChokaKoseiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblZenkiZeiChokaKoseiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblZenkiZeiChokaKoseiGaku1.JustifyFull = True
        lblZenkiZeiChokaKoseiGaku1.Location = New System.Drawing.Point(441, 525)
        lblZenkiZeiChokaKoseiGaku1.Name = "lblZenkiZeiChokaKoseiGaku1"
        lblZenkiZeiChokaKoseiGaku1.Size = New System.Drawing.Size(231, 18)
        lblZenkiZeiChokaKoseiGaku1.TabIndex = 0
        lblZenkiZeiChokaKoseiGaku1.Text = "調整前法人税額超過構成額"
        '
        'lblTokiZeiChokaKoseiGaku2
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        lblTokiZeiChokaKoseiGaku2.Appearance = Appearance45
        lblTokiZeiChokaKoseiGaku2.BackColorInternal = System.Drawing.Color.Transparent
        lblTokiZeiChokaKoseiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblTokiZeiChokaKoseiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTokiZeiChokaKoseiGaku2.Location = New System.Drawing.Point(37, 670)
        lblTokiZeiChokaKoseiGaku2.Name = "lblTokiZeiChokaKoseiGaku2"
        lblTokiZeiChokaKoseiGaku2.Size = New System.Drawing.Size(215, 18)
        lblTokiZeiChokaKoseiGaku2.TabIndex = 0
        lblTokiZeiChokaKoseiGaku2.Text = "(別表六(六)「8の⑤」)"
        '
        'lblTokiZeiChokaKoseiGaku1
        '
        Appearance46.TextVAlignAsString = "Middle"
        lblTokiZeiChokaKoseiGaku1.Appearance = Appearance46
        lblTokiZeiChokaKoseiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        lblTokiZeiChokaKoseiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblTokiZeiChokaKoseiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTokiZeiChokaKoseiGaku1.JustifyFull = True
        lblTokiZeiChokaKoseiGaku1.Location = New System.Drawing.Point(37, 642)
        lblTokiZeiChokaKoseiGaku1.Name = "lblTokiZeiChokaKoseiGaku1"
        lblTokiZeiChokaKoseiGaku1.Size = New System.Drawing.Size(215, 18)
        lblTokiZeiChokaKoseiGaku1.TabIndex = 0
        lblTokiZeiChokaKoseiGaku1.Text = "調整前法人税額超過構成額"
        '
        'lblTokiZeiKojoKanoGaku2
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        lblTokiZeiKojoKanoGaku2.Appearance = Appearance47
        lblTokiZeiKojoKanoGaku2.BackColorInternal = System.Drawing.Color.Transparent
        lblTokiZeiKojoKanoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblTokiZeiKojoKanoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTokiZeiKojoKanoGaku2.Location = New System.Drawing.Point(37, 610)
        lblTokiZeiKojoKanoGaku2.Name = "lblTokiZeiKojoKanoGaku2"
        lblTokiZeiKojoKanoGaku2.Size = New System.Drawing.Size(215, 20)
        lblTokiZeiKojoKanoGaku2.TabIndex = 0
        lblTokiZeiKojoKanoGaku2.Text = "((11)と(13)のうち少ない金額)"
        '
        'lblTokiZeiKojoKanoGaku1
        '
        Appearance48.TextVAlignAsString = "Middle"
        lblTokiZeiKojoKanoGaku1.Appearance = Appearance48
        lblTokiZeiKojoKanoGaku1.BackColorInternal = System.Drawing.Color.Transparent
        lblTokiZeiKojoKanoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblTokiZeiKojoKanoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTokiZeiKojoKanoGaku1.JustifyFull = True
        lblTokiZeiKojoKanoGaku1.Location = New System.Drawing.Point(37, 582)
        lblTokiZeiKojoKanoGaku1.Name = "lblTokiZeiKojoKanoGaku1"
        lblTokiZeiKojoKanoGaku1.Size = New System.Drawing.Size(215, 18)
        lblTokiZeiKojoKanoGaku1.TabIndex = 0
        lblTokiZeiKojoKanoGaku1.Text = "当期税額控除可能額"
        '
        'txtZenkiLimitChokaToukiKojoGaku
        '
        Me.txtZenkiLimitChokaToukiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiLimitChokaToukiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiLimitChokaToukiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZenkiLimitChokaToukiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZenkiLimitChokaToukiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiLimitChokaToukiKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZenkiLimitChokaToukiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZenkiLimitChokaToukiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiLimitChokaToukiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiLimitChokaToukiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZenkiLimitChokaToukiKojoGaku.Location = New System.Drawing.Point(704, 594)
        Me.txtZenkiLimitChokaToukiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiLimitChokaToukiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiLimitChokaToukiKojoGaku.Name = "txtZenkiLimitChokaToukiKojoGaku"
        Me.txtZenkiLimitChokaToukiKojoGaku.ReadOnly = True
        Me.txtZenkiLimitChokaToukiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenkiLimitChokaToukiKojoGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtZenkiLimitChokaToukiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.RightInside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiLimitChokaToukiKojoGaku.TabIndex = 12
        Me.txtZenkiLimitChokaToukiKojoGaku.TabStop = False
        Me.txtZenkiLimitChokaToukiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiLimitChokaToukiKojoGaku.Value = Nothing
        '
        'txtZenkiZeiChokaKoseiGaku
        '
        Me.txtZenkiZeiChokaKoseiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiZeiChokaKoseiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiZeiChokaKoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZenkiZeiChokaKoseiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZenkiZeiChokaKoseiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiZeiChokaKoseiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZenkiZeiChokaKoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZenkiZeiChokaKoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiZeiChokaKoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiZeiChokaKoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZenkiZeiChokaKoseiGaku.Location = New System.Drawing.Point(704, 534)
        Me.txtZenkiZeiChokaKoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiZeiChokaKoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiZeiChokaKoseiGaku.Name = "txtZenkiZeiChokaKoseiGaku"
        Me.txtZenkiZeiChokaKoseiGaku.ReadOnly = True
        Me.txtZenkiZeiChokaKoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenkiZeiChokaKoseiGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtZenkiZeiChokaKoseiGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.RightInside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiZeiChokaKoseiGaku.TabIndex = 11
        Me.txtZenkiZeiChokaKoseiGaku.TabStop = False
        Me.txtZenkiZeiChokaKoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiZeiChokaKoseiGaku.Value = Nothing
        '
        'txtTokiZeiChokaKoseiGaku
        '
        Me.txtTokiZeiChokaKoseiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZeiChokaKoseiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiZeiChokaKoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTokiZeiChokaKoseiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiZeiChokaKoseiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZeiChokaKoseiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiZeiChokaKoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiZeiChokaKoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZeiChokaKoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiZeiChokaKoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiZeiChokaKoseiGaku.Location = New System.Drawing.Point(296, 654)
        Me.txtTokiZeiChokaKoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiZeiChokaKoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiZeiChokaKoseiGaku.Name = "txtTokiZeiChokaKoseiGaku"
        Me.txtTokiZeiChokaKoseiGaku.ReadOnly = True
        Me.txtTokiZeiChokaKoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiZeiChokaKoseiGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtTokiZeiChokaKoseiGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.RightInside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZeiChokaKoseiGaku.TabIndex = 6
        Me.txtTokiZeiChokaKoseiGaku.TabStop = False
        Me.txtTokiZeiChokaKoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiZeiChokaKoseiGaku.Value = Nothing
        '
        'txtTokiZeiKojoKanoGaku
        '
        Me.txtTokiZeiKojoKanoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZeiKojoKanoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiZeiKojoKanoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTokiZeiKojoKanoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiZeiKojoKanoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZeiKojoKanoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiZeiKojoKanoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiZeiKojoKanoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZeiKojoKanoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiZeiKojoKanoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiZeiKojoKanoGaku.Location = New System.Drawing.Point(296, 594)
        Me.txtTokiZeiKojoKanoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiZeiKojoKanoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiZeiKojoKanoGaku.Name = "txtTokiZeiKojoKanoGaku"
        Me.txtTokiZeiKojoKanoGaku.ReadOnly = True
        Me.txtTokiZeiKojoKanoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiZeiKojoKanoGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtTokiZeiKojoKanoGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.RightInside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZeiKojoKanoGaku.TabIndex = 5
        Me.txtTokiZeiKojoKanoGaku.TabStop = False
        Me.txtTokiZeiKojoKanoGaku.Tag = ""
        Me.txtTokiZeiKojoKanoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiZeiKojoKanoGaku.Value = Nothing
        '
        'txtYokukiChoka2YokukiKurikoshiSoto
        '
        Me.txtYokukiChoka2YokukiKurikoshiSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChoka2YokukiKurikoshiSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChoka2YokukiKurikoshiSoto.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtYokukiChoka2YokukiKurikoshiSoto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChoka2YokukiKurikoshiSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChoka2YokukiKurikoshiSoto.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChoka2YokukiKurikoshiSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChoka2YokukiKurikoshiSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka2YokukiKurikoshiSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChoka2YokukiKurikoshiSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChoka2YokukiKurikoshiSoto.Location = New System.Drawing.Point(668, 908)
        Me.txtYokukiChoka2YokukiKurikoshiSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChoka2YokukiKurikoshiSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChoka2YokukiKurikoshiSoto.Name = "txtYokukiChoka2YokukiKurikoshiSoto"
        Me.txtYokukiChoka2YokukiKurikoshiSoto.ReadOnly = True
        Me.txtYokukiChoka2YokukiKurikoshiSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiChoka2YokukiKurikoshiSoto.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChoka2YokukiKurikoshiSoto.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.RightInside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka2YokukiKurikoshiSoto.TabIndex = 23
        Me.txtYokukiChoka2YokukiKurikoshiSoto.TabStop = False
        Me.txtYokukiChoka2YokukiKurikoshiSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiChoka2YokukiKurikoshiSoto.Value = Nothing
        '
        'txtYokukiChokaToukiShutokuYokukiKurikoshiSoto
        '
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.Location = New System.Drawing.Point(668, 1028)
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.Name = "txtYokukiChokaToukiShutokuYokukiKurikoshiSoto"
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.ReadOnly = True
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.RightInside, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.TabIndex = 30
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.TabStop = False
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto.Value = Nothing
        '
        'lblKuriShutoku19
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        lblKuriShutoku19.Appearance = Appearance49
        lblKuriShutoku19.BackColorInternal = System.Drawing.Color.Transparent
        lblKuriShutoku19.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKuriShutoku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKuriShutoku19.Location = New System.Drawing.Point(420, 968)
        lblKuriShutoku19.Name = "lblKuriShutoku19"
        lblKuriShutoku19.Size = New System.Drawing.Size(32, 14)
        lblKuriShutoku19.TabIndex = 0
        lblKuriShutoku19.Text = "(19)"
        '
        'lblSoto2
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        lblSoto2.Appearance = Appearance50
        lblSoto2.BackColorInternal = System.Drawing.Color.Transparent
        lblSoto2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblSoto2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSoto2.Location = New System.Drawing.Point(624, 908)
        lblSoto2.Name = "lblSoto2"
        lblSoto2.Size = New System.Drawing.Size(16, 14)
        lblSoto2.TabIndex = 0
        lblSoto2.Text = "外"
        '
        'JalnorexLine35
        '
        JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine35.Location = New System.Drawing.Point(1, 1168)
        JalnorexLine35.Name = "JalnorexLine35"
        JalnorexLine35.Size = New System.Drawing.Size(825, 1)
        JalnorexLine35.TabIndex = 0
        JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine34.Location = New System.Drawing.Point(1, 1140)
        JalnorexLine34.Name = "JalnorexLine34"
        JalnorexLine34.Size = New System.Drawing.Size(825, 1)
        JalnorexLine34.TabIndex = 286
        JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine33.Location = New System.Drawing.Point(1, 780)
        JalnorexLine33.Name = "JalnorexLine33"
        JalnorexLine33.Size = New System.Drawing.Size(825, 1)
        JalnorexLine33.TabIndex = 285
        JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine32.Location = New System.Drawing.Point(192, 816)
        JalnorexLine32.Name = "JalnorexLine32"
        JalnorexLine32.Size = New System.Drawing.Size(634, 1)
        JalnorexLine32.TabIndex = 281
        JalnorexLine32.TabStop = False
        '
        'JalnorexLine30
        '
        JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine30.Location = New System.Drawing.Point(616, 780)
        JalnorexLine30.Name = "JalnorexLine30"
        JalnorexLine30.Size = New System.Drawing.Size(1, 360)
        JalnorexLine30.TabIndex = 279
        JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine29.Location = New System.Drawing.Point(192, 780)
        JalnorexLine29.Name = "JalnorexLine29"
        JalnorexLine29.Size = New System.Drawing.Size(1, 360)
        JalnorexLine29.TabIndex = 278
        JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine28.Location = New System.Drawing.Point(416, 633)
        JalnorexLine28.Name = "JalnorexLine28"
        JalnorexLine28.Size = New System.Drawing.Size(410, 1)
        JalnorexLine28.TabIndex = 277
        JalnorexLine28.TabStop = False
        '
        'lblNo22
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        lblNo22.Appearance = Appearance51
        lblNo22.BackColorInternal = System.Drawing.Color.Transparent
        lblNo22.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblNo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblNo22.Location = New System.Drawing.Point(676, 671)
        lblNo22.Name = "lblNo22"
        lblNo22.Size = New System.Drawing.Size(20, 49)
        lblNo22.TabIndex = 274
        lblNo22.Text = "22"
        '
        'JalnorexLine23
        '
        JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine23.Location = New System.Drawing.Point(440, 574)
        JalnorexLine23.Name = "JalnorexLine23"
        JalnorexLine23.Size = New System.Drawing.Size(386, 1)
        JalnorexLine23.TabIndex = 272
        JalnorexLine23.TabStop = False
        '
        'JalnorexLine21
        '
        JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine21.Location = New System.Drawing.Point(0, 754)
        JalnorexLine21.Name = "JalnorexLine21"
        JalnorexLine21.Size = New System.Drawing.Size(824, 1)
        JalnorexLine21.TabIndex = 271
        JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine20.Location = New System.Drawing.Point(24, 694)
        JalnorexLine20.Name = "JalnorexLine20"
        JalnorexLine20.Size = New System.Drawing.Size(393, 1)
        JalnorexLine20.TabIndex = 270
        JalnorexLine20.TabStop = False
        '
        'lblNo15
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        lblNo15.Appearance = Appearance52
        lblNo15.BackColorInternal = System.Drawing.Color.Transparent
        lblNo15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblNo15.Location = New System.Drawing.Point(267, 635)
        lblNo15.Name = "lblNo15"
        lblNo15.Size = New System.Drawing.Size(20, 59)
        lblNo15.TabIndex = 268
        lblNo15.Text = "15"
        '
        'lblNo14
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        lblNo14.Appearance = Appearance53
        lblNo14.BackColorInternal = System.Drawing.Color.Transparent
        lblNo14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblNo14.Location = New System.Drawing.Point(267, 575)
        lblNo14.Name = "lblNo14"
        lblNo14.Size = New System.Drawing.Size(20, 59)
        lblNo14.TabIndex = 267
        lblNo14.Text = "14"
        '
        'JalnorexLine18
        '
        JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine18.Location = New System.Drawing.Point(24, 574)
        JalnorexLine18.Name = "JalnorexLine18"
        JalnorexLine18.Size = New System.Drawing.Size(393, 1)
        JalnorexLine18.TabIndex = 266
        JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine17.Location = New System.Drawing.Point(24, 514)
    End Sub

End Class
