Partial Class frmHtsB03x01f
    Inherits frmHtsTreePageBase

  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart4()
    '
    'lblRyuhoKojoGaku3
    '
    Me.lblRyuhoKojoGaku3.Size = New System.Drawing.Size(19, 22)
    Me.lblRyuhoKojoGaku3.TabIndex = 628
    Me.lblRyuhoKojoGaku3.Text = "34"
    '
    'lblShotokuKijunGaku2
    '
    Dim lblShotokuKijunGaku23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    lblShotokuKijunGaku23.TextHAlignAsString = "Center"
    lblShotokuKijunGaku23.TextVAlignAsString = "Middle"
    Me.lblShotokuKijunGaku2.Appearance = lblShotokuKijunGaku23
    Me.lblShotokuKijunGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
    Me.lblShotokuKijunGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShotokuKijunGaku2.Location = New System.Drawing.Point(650, 751)
    Me.lblShotokuKijunGaku2.Name = "lblShotokuKijunGaku2"
    Me.lblShotokuKijunGaku2.Size = New System.Drawing.Size(19, 22)
    Me.lblShotokuKijunGaku2.TabIndex = 627
    Me.lblShotokuKijunGaku2.Text = "33"
    '
    'lblShotokuShipEkikinSannyuGaku1
    '
    Dim lblShotokuShipEkikinSannyuGaku1_3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    lblShotokuShipEkikinSannyuGaku1_3.TextVAlignAsString = "Bottom"
    Me.lblShotokuShipEkikinSannyuGaku1.Appearance = lblShotokuShipEkikinSannyuGaku1_3
    Me.lblShotokuShipEkikinSannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShotokuShipEkikinSannyuGaku1.JustifyFull = True
    Me.lblShotokuShipEkikinSannyuGaku1.JustifyPaddingLeft = 5
    Me.lblShotokuShipEkikinSannyuGaku1.JustifyPaddingRight = 5
    Me.lblShotokuShipEkikinSannyuGaku1.Location = New System.Drawing.Point(416, 199)
    Me.lblShotokuShipEkikinSannyuGaku1.Name = "lblShotokuShipEkikinSannyuGaku1"
    Me.lblShotokuShipEkikinSannyuGaku1.Size = New System.Drawing.Size(233, 17)
    Me.lblShotokuShipEkikinSannyuGaku1.TabIndex = 626
    Me.lblShotokuShipEkikinSannyuGaku1.Text = "対外船舶運航事業者の日本船舶による"
    '
    'lblShotokuShipEkikinSannyuGaku2
    '
    Dim lblShotokuShipEkikinSannyuGaku2_3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    lblShotokuShipEkikinSannyuGaku2_3.TextVAlignAsString = "Top"
    Me.lblShotokuShipEkikinSannyuGaku2.Appearance = lblShotokuShipEkikinSannyuGaku2_3
    Me.lblShotokuShipEkikinSannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShotokuShipEkikinSannyuGaku2.JustifyFull = True
    Me.lblShotokuShipEkikinSannyuGaku2.JustifyPaddingLeft = 5
    Me.lblShotokuShipEkikinSannyuGaku2.JustifyPaddingRight = 5
    Me.lblShotokuShipEkikinSannyuGaku2.Location = New System.Drawing.Point(416, 220)
    Me.lblShotokuShipEkikinSannyuGaku2.Name = "lblShotokuShipEkikinSannyuGaku2"
    Me.lblShotokuShipEkikinSannyuGaku2.Size = New System.Drawing.Size(233, 17)
    Me.lblShotokuShipEkikinSannyuGaku2.TabIndex = 624
    Me.lblShotokuShipEkikinSannyuGaku2.Text = "収入金額に係る所得の金額の益金算入額"
    '
    'lblShotokuShipSonkinSannyuGaku1
    '
    Dim lblShotokuShipSonkinSannyuGaku13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    lblShotokuShipSonkinSannyuGaku13.TextHAlignAsString = "Center"
    lblShotokuShipSonkinSannyuGaku13.TextVAlignAsString = "Middle"
    Me.lblShotokuShipSonkinSannyuGaku1.Appearance = lblShotokuShipSonkinSannyuGaku13
    Me.lblShotokuShipSonkinSannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShotokuShipSonkinSannyuGaku1.JustifyFull = True
    Me.lblShotokuShipSonkinSannyuGaku1.JustifyPaddingLeft = 5
    Me.lblShotokuShipSonkinSannyuGaku1.JustifyPaddingRight = 5
    Me.lblShotokuShipSonkinSannyuGaku1.Location = New System.Drawing.Point(416, 153)
    Me.lblShotokuShipSonkinSannyuGaku1.Name = "lblShotokuShipSonkinSannyuGaku1"
    Me.lblShotokuShipSonkinSannyuGaku1.Size = New System.Drawing.Size(233, 17)
    Me.lblShotokuShipSonkinSannyuGaku1.TabIndex = 623
    Me.lblShotokuShipSonkinSannyuGaku1.Text = "対外船舶運航事業者の日本船舶による"
    '
    'lblShotokuShipSonkinSannyuGaku2
    '
    Dim lblShotokuShipSonkinSannyuGaku23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    lblShotokuShipSonkinSannyuGaku23.TextHAlignAsString = "Center"
    lblShotokuShipSonkinSannyuGaku23.TextVAlignAsString = "Middle"
    Me.lblShotokuShipSonkinSannyuGaku2.Appearance = lblShotokuShipSonkinSannyuGaku23
    Me.lblShotokuShipSonkinSannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShotokuShipSonkinSannyuGaku2.JustifyFull = True
    Me.lblShotokuShipSonkinSannyuGaku2.JustifyPaddingLeft = 5
    Me.lblShotokuShipSonkinSannyuGaku2.JustifyPaddingRight = 5
    Me.lblShotokuShipSonkinSannyuGaku2.Location = New System.Drawing.Point(416, 172)
    Me.lblShotokuShipSonkinSannyuGaku2.Name = "lblShotokuShipSonkinSannyuGaku2"
    Me.lblShotokuShipSonkinSannyuGaku2.Size = New System.Drawing.Size(233, 17)
    Me.lblShotokuShipSonkinSannyuGaku2.TabIndex = 621
    Me.lblShotokuShipSonkinSannyuGaku2.Text = "収入金額に係る所得の金額の損金算入額"
    '
    'txtShotokuShipEkikinSannyuGaku
    '
    Me.txtShotokuShipEkikinSannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtShotokuShipEkikinSannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtShotokuShipEkikinSannyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtShotokuShipEkikinSannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
    Me.txtShotokuShipEkikinSannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtShotokuShipEkikinSannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
    Me.txtShotokuShipEkikinSannyuGaku.Location = New System.Drawing.Point(676, 206)
    Me.txtShotokuShipEkikinSannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtShotokuShipEkikinSannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtShotokuShipEkikinSannyuGaku.Name = "txtShotokuShipEkikinSannyuGaku"
    Me.txtShotokuShipEkikinSannyuGaku.ReadOnly = True
    Me.txtShotokuShipEkikinSannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtShotokuShipEkikinSannyuGaku.Size = New System.Drawing.Size(137, 21)
    Me.txtShotokuShipEkikinSannyuGaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinButtonAlignment), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtShotokuShipEkikinSannyuGaku.TabIndex = 7
    Me.txtShotokuShipEkikinSannyuGaku.Value = Nothing
    '
    'txtShotokuShipSonkinSannyuGaku
    '
    Me.txtShotokuShipSonkinSannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtShotokuShipSonkinSannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtShotokuShipSonkinSannyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtShotokuShipSonkinSannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
    Me.txtShotokuShipSonkinSannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtShotokuShipSonkinSannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
    Me.txtShotokuShipSonkinSannyuGaku.Location = New System.Drawing.Point(676, 160)
    Me.txtShotokuShipSonkinSannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtShotokuShipSonkinSannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtShotokuShipSonkinSannyuGaku.Name = "txtShotokuShipSonkinSannyuGaku"
    Me.txtShotokuShipSonkinSannyuGaku.ReadOnly = True
    Me.txtShotokuShipSonkinSannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtShotokuShipSonkinSannyuGaku.Size = New System.Drawing.Size(137, 21)
    Me.txtShotokuShipSonkinSannyuGaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinButtonAlignment), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtShotokuShipSonkinSannyuGaku.TabIndex = 6
    Me.txtShotokuShipSonkinSannyuGaku.Value = Nothing
    '
    'JalnorexLine48
    '
    Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine48.Location = New System.Drawing.Point(416, 239)
    Me.JalnorexLine48.Name = "JalnorexLine48"
    Me.JalnorexLine48.Size = New System.Drawing.Size(406, 1)
    Me.JalnorexLine48.TabIndex = 618
    Me.JalnorexLine48.TabStop = False
    '
    'JalnorexLine21
    '
    Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine21.Location = New System.Drawing.Point(416, 194)
    Me.JalnorexLine21.Name = "JalnorexLine21"
    Me.JalnorexLine21.Size = New System.Drawing.Size(406, 1)
    Me.JalnorexLine21.TabIndex = 617
    Me.JalnorexLine21.TabStop = False
    '
    'txtShotokuForeignEkikinFusannyuGaku
    '
    Me.txtShotokuForeignEkikinFusannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtShotokuForeignEkikinFusannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtShotokuForeignEkikinFusannyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtShotokuForeignEkikinFusannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
    Me.txtShotokuForeignEkikinFusannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtShotokuForeignEkikinFusannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
    Me.txtShotokuForeignEkikinFusannyuGaku.Location = New System.Drawing.Point(250, 513)
    Me.txtShotokuForeignEkikinFusannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtShotokuForeignEkikinFusannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtShotokuForeignEkikinFusannyuGaku.Name = "txtShotokuForeignEkikinFusannyuGaku"
    Me.txtShotokuForeignEkikinFusannyuGaku.ReadOnly = True
    Me.txtShotokuForeignEkikinFusannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtShotokuForeignEkikinFusannyuGaku.Size = New System.Drawing.Size(137, 21)
    Me.txtShotokuForeignEkikinFusannyuGaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinButtonAlignment), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtShotokuForeignEkikinFusannyuGaku.TabIndex = 4
    Me.txtShotokuForeignEkikinFusannyuGaku.Value = Nothing
    '
    'lblShotokuForeignEkikinFusannyuGaku3
    '
    Dim lblShotokuForeignEkikinFusannyuGaku3_3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    lblShotokuForeignEkikinFusannyuGaku3_3.TextHAlignAsString = "Center"
    lblShotokuForeignEkikinFusannyuGaku3_3.TextVAlignAsString = "Middle"
    Me.lblShotokuForeignEkikinFusannyuGaku3.Appearance = lblShotokuForeignEkikinFusannyuGaku3_3
    Me.lblShotokuForeignEkikinFusannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShotokuForeignEkikinFusannyuGaku3.JustifyFull = True
    Me.lblShotokuForeignEkikinFusannyuGaku3.Location = New System.Drawing.Point(25, 525)
    Me.lblShotokuForeignEkikinFusannyuGaku3.Name = "lblShotokuForeignEkikinFusannyuGaku3"
    Me.lblShotokuForeignEkikinFusannyuGaku3.Size = New System.Drawing.Size(200, 15)
    Me.lblShotokuForeignEkikinFusannyuGaku3.TabIndex = 613
    Me.lblShotokuForeignEkikinFusannyuGaku3.Text = "(別表八(二)｢26｣)＋(別表十七(三の七)"
    '
    'lblShotokuForeignEkikinFusannyuGaku2
    '
    Dim lblShotokuForeignEkikinFusannyuGaku2_3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    lblShotokuForeignEkikinFusannyuGaku2_3.TextVAlignAsString = "Middle"
    Me.lblShotokuForeignEkikinFusannyuGaku2.Appearance = lblShotokuForeignEkikinFusannyuGaku2_3
    Me.lblShotokuForeignEkikinFusannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShotokuForeignEkikinFusannyuGaku2.JustifyFull = True
    Me.lblShotokuForeignEkikinFusannyuGaku2.Location = New System.Drawing.Point(25, 510)
    Me.lblShotokuForeignEkikinFusannyuGaku2.Name = "lblShotokuForeignEkikinFusannyuGaku2"
    Me.lblShotokuForeignEkikinFusannyuGaku2.Size = New System.Drawing.Size(200, 15)
    Me.lblShotokuForeignEkikinFusannyuGaku2.TabIndex = 614
    Me.lblShotokuForeignEkikinFusannyuGaku2.Text = "配当等の益金不算入額"
    '
    'lblShotokuForeignEkikinFusannyuGaku1
    '
    Dim lblShotokuForeignEkikinFusannyuGaku1_3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    lblShotokuForeignEkikinFusannyuGaku1_3.TextHAlignAsString = "Center"
    lblShotokuForeignEkikinFusannyuGaku1_3.TextVAlignAsString = "Middle"
    Me.lblShotokuForeignEkikinFusannyuGaku1.Appearance = lblShotokuForeignEkikinFusannyuGaku1_3
    Me.lblShotokuForeignEkikinFusannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShotokuForeignEkikinFusannyuGaku1.JustifyFull = True
    Me.lblShotokuForeignEkikinFusannyuGaku1.Location = New System.Drawing.Point(25, 493)
    Me.lblShotokuForeignEkikinFusannyuGaku1.Name = "lblShotokuForeignEkikinFusannyuGaku1"
    Me.lblShotokuForeignEkikinFusannyuGaku1.Size = New System.Drawing.Size(200, 17)
    Me.lblShotokuForeignEkikinFusannyuGaku1.TabIndex = 612
    Me.lblShotokuForeignEkikinFusannyuGaku1.Text = "外国子会社等から受ける剰余金の"
    '
    'JalnorexLine1
    '
    Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine1.Location = New System.Drawing.Point(25, 376)
    Me.JalnorexLine1.Name = "JalnorexLine1"
    Me.JalnorexLine1.Size = New System.Drawing.Size(369, 1)
    Me.JalnorexLine1.TabIndex = 68
    Me.JalnorexLine1.TabStop = False
    '
    'JalnorexLine7
    '
    Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine7.Location = New System.Drawing.Point(416, 611)
    Me.JalnorexLine7.Name = "JalnorexLine7"
    Me.JalnorexLine7.Size = New System.Drawing.Size(406, 1)
    Me.JalnorexLine7.TabIndex = 436
    Me.JalnorexLine7.TabStop = False
    '
    'JalnorexLine9
    '
    Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine9.Location = New System.Drawing.Point(416, 338)
    Me.JalnorexLine9.Name = "JalnorexLine9"
    Me.JalnorexLine9.Size = New System.Drawing.Size(406, 1)
    Me.JalnorexLine9.TabIndex = 438
    Me.JalnorexLine9.TabStop = False
    '
    'JalnorexLine39
    '
    Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
    Me.JalnorexLine39.Location = New System.Drawing.Point(415, 1)
    Me.JalnorexLine39.Name = "JalnorexLine39"
    Me.JalnorexLine39.Size = New System.Drawing.Size(1, 785)
    Me.JalnorexLine39.TabIndex = 467
    Me.JalnorexLine39.TabStop = False
    '
    'lblShotokuKijunGaku1
    '
    Dim lblShotokuKijunGaku13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    lblShotokuKijunGaku13.TextVAlignAsString = "Bottom"
    Me.lblShotokuKijunGaku1.Appearance = lblShotokuKijunGaku13
    Me.lblShotokuKijunGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblShotokuKijunGaku1.JustifyFull = True
    Me.lblShotokuKijunGaku1.JustifyPaddingLeft = 5
    Me.lblShotokuKijunGaku1.JustifyPaddingRight = 5
    Me.lblShotokuKijunGaku1.Location = New System.Drawing.Point(416, 739)
    Me.lblShotokuKijunGaku1.Name = "lblShotokuKijunGaku1"
    Me.lblShotokuKijunGaku1.Size = New System.Drawing.Size(233, 20)
    Me.lblShotokuKijunGaku1.TabIndex = 504
    Me.lblShotokuKijunGaku1.Text = "所得基準額"
    '
    'JalnorexLine20
    '
    Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine20.Location = New System.Drawing.Point(25, 238)
    Me.JalnorexLine20.Name = "JalnorexLine20"
    Me.JalnorexLine20.Size = New System.Drawing.Size(368, 1)
    Me.JalnorexLine20.TabIndex = 448
    Me.JalnorexLine20.TabStop = False
    '
    'JalnorexLine47
    '
    Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine47.Location = New System.Drawing.Point(416, 659)
    Me.JalnorexLine47.Name = "JalnorexLine47"
    Me.JalnorexLine47.Size = New System.Drawing.Size(406, 1)
    Me.JalnorexLine47.TabIndex = 611
    Me.JalnorexLine47.TabStop = False
    '
    'JalnorexLine46
    '
    Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine46.Location = New System.Drawing.Point(416, 699)
    Me.JalnorexLine46.Name = "JalnorexLine46"
    Me.JalnorexLine46.Size = New System.Drawing.Size(406, 1)
    Me.JalnorexLine46.TabIndex = 610
    Me.JalnorexLine46.TabStop = False
    '
    'JalnorexLine44
    '
    Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine44.Location = New System.Drawing.Point(415, 736)
    Me.JalnorexLine44.Name = "JalnorexLine44"
    Me.JalnorexLine44.Size = New System.Drawing.Size(407, 1)
    Me.JalnorexLine44.TabIndex = 609
    Me.JalnorexLine44.TabStop = False
    '
    'JalnorexLine4
    '
    Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine4.Location = New System.Drawing.Point(416, 47)
    Me.JalnorexLine4.Name = "JalnorexLine4"
    Me.JalnorexLine4.Size = New System.Drawing.Size(406, 1)
    Me.JalnorexLine4.TabIndex = 433
    Me.JalnorexLine4.TabStop = False
    '
    'JalnorexLine42
    '
    Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    Me.JalnorexLine42.Location = New System.Drawing.Point(25, 490)
    Me.JalnorexLine42.Name = "JalnorexLine42"
    Me.JalnorexLine42.Size = New System.Drawing.Size(369, 1)
    Me.JalnorexLine42.TabIndex = 606
    Me.JalnorexLine42.TabStop = False
    '
    'txtShotokuKijunGakuRate
    '
    Me.txtShotokuKijunGakuRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtShotokuKijunGakuRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtShotokuKijunGakuRate.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtShotokuKijunGakuRate.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtShotokuKijunGakuRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtShotokuKijunGakuRate.DisabledForeColor = System.Drawing.Color.Black
    Me.txtShotokuKijunGakuRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "", "")
    Me.txtShotokuKijunGakuRate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtShotokuKijunGakuRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtShotokuKijunGakuRate.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")
    Me.txtShotokuKijunGakuRate.Location = New System.Drawing.Point(513, 762)
    Me.txtShotokuKijunGakuRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
    Me.txtShotokuKijunGakuRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtShotokuKijunGakuRate.Name = "txtShotokuKijunGakuRate"
    Me.txtShotokuKijunGakuRate.ReadOnly = True
    Me.txtShotokuKijunGakuRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtShotokuKijunGakuRate.Size = New System.Drawing.Size(64, 21)
    Me.txtShotokuKijunGakuRate.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinButtonAlignment), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtShotokuKijunGakuRate.TabIndex = 29
    Me.txtShotokuKijunGakuRate.TabStop = False
    Me.txtShotokuKijunGakuRate.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
    Me.txtShotokuKijunGakuRate.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
    Me.txtShotokuKijunGakuRate.Value = Nothing
    '
    'lblEn2
    '
    Dim lblEn23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    lblEn23.TextHAlignAsString = "Center"
    lblEn23.TextVAlignAsString = "Middle"
    Me.lblEn2.Appearance = lblEn23
    Me.lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblEn2.Location = New System.Drawing.Point(799, 6)
    Me.lblEn2.Name = "lblEn2"
    Me.lblEn2.Size = New System.Drawing.Size(18, 16)
    Me.lblEn2.TabIndex = 601
    Me.lblEn2.Text = "円"
    '
    'txtTsumitateKishu
    '
    Me.txtTsumitateKishu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtTsumitateKishu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtTsumitateKishu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtTsumitateKishu.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtTsumitateKishu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtTsumitateKishu.DisabledForeColor = System.Drawing.Color.Black
    Me.txtTsumitateKishu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtTsumitateKishu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtTsumitateKishu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtTsumitateKishu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
    Me.txtTsumitateKishu.Location = New System.Drawing.Point(250, 92)
    Me.txtTsumitateKishu.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
    Me.txtTsumitateKishu.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
    Me.txtTsumitateKishu.Name = "txtTsumitateKishu"
    Me.txtTsumitateKishu.ReadOnly = True
    Me.txtTsumitateKishu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtTsumitateKishu.Size = New System.Drawing.Size(137, 21)
    Me.txtTsumitateKishu.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinButtonAlignment), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtTsumitateKishu.TabIndex = 3
    Me.txtTsumitateKishu.TabStop = False
    Me.txtTsumitateKishu.Value = Nothing
    '
    'txtTsumitateShihonkinPercentGaku
    '
    Me.txtTsumitateShihonkinPercentGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtTsumitateShihonkinPercentGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtTsumitateShihonkinPercentGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtTsumitateShihonkinPercentGaku.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtTsumitateShihonkinPercentGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtTsumitateShihonkinPercentGaku.DisabledForeColor = System.Drawing.Color.Black
    Me.txtTsumitateShihonkinPercentGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtTsumitateShihonkinPercentGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtTsumitateShihonkinPercentGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtTsumitateShihonkinPercentGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtTsumitateShihonkinPercentGaku.Location = New System.Drawing.Point(250, 54)
    Me.txtTsumitateShihonkinPercentGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtTsumitateShihonkinPercentGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtTsumitateShihonkinPercentGaku.Name = "txtTsumitateShihonkinPercentGaku"
    Me.txtTsumitateShihonkinPercentGaku.ReadOnly = True
    Me.txtTsumitateShihonkinPercentGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtTsumitateShihonkinPercentGaku.Size = New System.Drawing.Size(137, 21)
    Me.txtTsumitateShihonkinPercentGaku.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinButtonAlignment), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtTsumitateShihonkinPercentGaku.TabIndex = 2
    Me.txtTsumitateShihonkinPercentGaku.TabStop = False
    Me.txtTsumitateShihonkinPercentGaku.Value = Nothing
    '
    'txtTsumitateShihonkin
    '
    Me.txtTsumitateShihonkin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtTsumitateShihonkin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtTsumitateShihonkin.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtTsumitateShihonkin.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtTsumitateShihonkin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtTsumitateShihonkin.DisabledForeColor = System.Drawing.Color.Black
    Me.txtTsumitateShihonkin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtTsumitateShihonkin.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtTsumitateShihonkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtTsumitateShihonkin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtTsumitateShihonkin.Location = New System.Drawing.Point(250, 21)
    Me.txtTsumitateShihonkin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtTsumitateShihonkin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtTsumitateShihonkin.Name = "txtTsumitateShihonkin"
    Me.txtTsumitateShihonkin.ReadOnly = True
    Me.txtTsumitateShihonkin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtTsumitateShihonkin.Size = New System.Drawing.Size(137, 21)
    Me.txtTsumitateShihonkin.Spin = New GrapeCity.Win.Input.Spin(CType(0, GrapeCity.Win.Input.SpinButtonAlignment), 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtTsumitateShihonkin.TabIndex = 0
    Me.txtTsumitateShihonkin.TabStop = False
    Me.txtTsumitateShihonkin.Value = Nothing
    '
    'lblTsumitateKishu2
    '
    Dim lblTsumitateKishu23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    lblTsumitateKishu23.TextHAlignAsString = "Center"
    lblTsumitateKishu23.TextVAlignAsString = "Top"
    Me.lblTsumitateKishu2.Appearance = lblTsumitateKishu23
    Me.lblTsumitateKishu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblTsumitateKishu2.JustifyFull = True
    Me.lblTsumitateKishu2.Location = New System.Drawing.Point(25, 107)
    Me.lblTsumitateKishu2.Name = "lblTsumitateKishu2"
    Me.lblTsumitateKishu2.Size = New System.Drawing.Size(199, 15)
    Me.lblTsumitateKishu2.TabIndex = 573
    Me.lblTsumitateKishu2.Text = "(別表五(一)｢31の①｣)-(別表三(一)｢10｣)"
    '
    'lblTsumitateKishu1
    '
    Dim lblTsumitateKishu13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    lblTsumitateKishu13.TextVAlignAsString = "Bottom"
    Me.lblTsumitateKishu1.Appearance = lblTsumitateKishu13
    Me.lblTsumitateKishu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblTsumitateKishu1.JustifyFull = True
    Me.lblTsumitateKishu1.JustifyPaddingLeft = 5
    Me.lblTsumitateKishu1.JustifyPaddingRight = 5
    Me.lblTsumitateKishu1.Location = New System.Drawing.Point(25, 83)
    Me.lblTsumitateKishu1.Name = "lblTsumitateKishu1"
    Me.lblTsumitateKishu1.Size = New System.Drawing.Size(199, 20)
    Me.lblTsumitateKishu1.TabIndex = 572
    Me.lblTsumitateKishu1.Text = "期首利益積立金額"
    '
    'txtTsumitateShihonkinRate
    '
    Me.txtTsumitateShihonkinRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtTsumitateShihonkinRate.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    Me.txtTsumitateShihonkinRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0", "", "", "-", "", "", "")
    Me.txtTsumitateShihonkinRate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    Me.txtTsumitateShihonkinRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtTsumitateShihonkinRate.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
    Me.txtTsumitateShihonkinRate.Location = New System.Drawing.Point(83, 53)
    Me.txtTsumitateShihonkinRate.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
    Me.txtTsumitateShihonkinRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtTsumitateShihonkinRate.Name = "txtTsumitateShihonkinRate"
    Me.txtTsumitateShihonkinRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
  End Sub

End Class
