Partial Public Class frmHtsB01
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKazeiRyuhoZei_3
        '
        Me.lblKazeiRyuhoZei_3.Location = New System.Drawing.Point(216, 265)
        Me.lblKazeiRyuhoZei_3.Name = "lblKazeiRyuhoZei_3"
        Me.lblKazeiRyuhoZei_3.Size = New System.Drawing.Size(17, 31)
        Me.lblKazeiRyuhoZei_3.TabIndex = 56
        Me.lblKazeiRyuhoZei_3.Text = "8"
        '
        'lblKazeiRyuhoZei_1
        '
        appearance9.TextVAlignAsString = "Bottom"
        Me.lblKazeiRyuhoZei_1.Appearance = appearance9
        Me.lblKazeiRyuhoZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiRyuhoZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoZei_1.JustifyFull = True
        Me.lblKazeiRyuhoZei_1.JustifyPaddingLeft = 1
        Me.lblKazeiRyuhoZei_1.JustifyPaddingRight = 1
        Me.lblKazeiRyuhoZei_1.Location = New System.Drawing.Point(61, 262)
        Me.lblKazeiRyuhoZei_1.Name = "lblKazeiRyuhoZei_1"
        Me.lblKazeiRyuhoZei_1.Size = New System.Drawing.Size(154, 15)
        Me.lblKazeiRyuhoZei_1.TabIndex = 575
        Me.lblKazeiRyuhoZei_1.Text = "同上に対する税額"
        '
        'lblHojinZeiTotal_2
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Bottom"
        Me.lblHojinZeiTotal_2.Appearance = appearance10
        Me.lblHojinZeiTotal_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeiTotal_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiTotal_2.Location = New System.Drawing.Point(34, 337)
        Me.lblHojinZeiTotal_2.Name = "lblHojinZeiTotal_2"
        Me.lblHojinZeiTotal_2.Size = New System.Drawing.Size(181, 20)
        Me.lblHojinZeiTotal_2.TabIndex = 577
        Me.lblHojinZeiTotal_2.Text = "（2）－（3）＋（4）＋（6）＋（8）"
        '
        'lblHojinZeiTotal_1
        '
        appearance11.TextVAlignAsString = "Bottom"
        Me.lblHojinZeiTotal_1.Appearance = appearance11
        Me.lblHojinZeiTotal_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeiTotal_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiTotal_1.JustifyFull = True
        Me.lblHojinZeiTotal_1.JustifyPaddingLeft = 1
        Me.lblHojinZeiTotal_1.JustifyPaddingRight = 1
        Me.lblHojinZeiTotal_1.Location = New System.Drawing.Point(34, 307)
        Me.lblHojinZeiTotal_1.Name = "lblHojinZeiTotal_1"
        Me.lblHojinZeiTotal_1.Size = New System.Drawing.Size(181, 30)
        Me.lblHojinZeiTotal_1.TabIndex = 576
        Me.lblHojinZeiTotal_1.Text = "法人税額計"
        '
        'lblKojoZei_1
        '
        appearance12.TextVAlignAsString = "Bottom"
        Me.lblKojoZei_1.Appearance = appearance12
        Me.lblKojoZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoZei_1.JustifyFull = True
        Me.lblKojoZei_1.JustifyPaddingLeft = 1
        Me.lblKojoZei_1.JustifyPaddingRight = 1
        Me.lblKojoZei_1.Location = New System.Drawing.Point(34, 426)
        Me.lblKojoZei_1.Name = "lblKojoZei_1"
        Me.lblKojoZei_1.Size = New System.Drawing.Size(181, 16)
        Me.lblKojoZei_1.TabIndex = 579
        Me.lblKojoZei_1.Text = "控除税額"
        '
        'lblSashihikiShotokuZei_2
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Top"
        Me.lblSashihikiShotokuZei_2.Appearance = appearance13
        Me.lblSashihikiShotokuZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiShotokuZei_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiShotokuZei_2.Location = New System.Drawing.Point(34, 476)
        Me.lblSashihikiShotokuZei_2.Name = "lblSashihikiShotokuZei_2"
        Me.lblSashihikiShotokuZei_2.Size = New System.Drawing.Size(181, 15)
        Me.lblSashihikiShotokuZei_2.TabIndex = 582
        Me.lblSashihikiShotokuZei_2.Text = "（9）－（10）－（11）－（12）"
        '
        'lblSashihikiShotokuZei_1
        '
        appearance14.TextVAlignAsString = "Bottom"
        Me.lblSashihikiShotokuZei_1.Appearance = appearance14
        Me.lblSashihikiShotokuZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiShotokuZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiShotokuZei_1.JustifyFull = True
        Me.lblSashihikiShotokuZei_1.JustifyPaddingLeft = 1
        Me.lblSashihikiShotokuZei_1.JustifyPaddingRight = 1
        Me.lblSashihikiShotokuZei_1.Location = New System.Drawing.Point(34, 459)
        Me.lblSashihikiShotokuZei_1.Name = "lblSashihikiShotokuZei_1"
        Me.lblSashihikiShotokuZei_1.Size = New System.Drawing.Size(181, 16)
        Me.lblSashihikiShotokuZei_1.TabIndex = 581
        Me.lblSashihikiShotokuZei_1.Text = "差引所得に対する法人税額"
        '
        'lblChukanHojinZei_1
        '
        appearance15.TextVAlignAsString = "Middle"
        Me.lblChukanHojinZei_1.Appearance = appearance15
        Me.lblChukanHojinZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChukanHojinZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanHojinZei_1.JustifyFull = True
        Me.lblChukanHojinZei_1.JustifyPaddingLeft = 1
        Me.lblChukanHojinZei_1.JustifyPaddingRight = 1
        Me.lblChukanHojinZei_1.Location = New System.Drawing.Point(34, 492)
        Me.lblChukanHojinZei_1.Name = "lblChukanHojinZei_1"
        Me.lblChukanHojinZei_1.Size = New System.Drawing.Size(181, 32)
        Me.lblChukanHojinZei_1.TabIndex = 583
        Me.lblChukanHojinZei_1.Text = "中間申告分の法人税額"
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dash
        Me.JalnorexLine60.Location = New System.Drawing.Point(28, 491)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine60.TabIndex = 659
        Me.JalnorexLine60.TabStop = False
        '
        'lblCalcKojoZeigaku
        '
        Me.lblCalcKojoZeigaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCalcKojoZeigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblCalcKojoZeigaku.IsVertical = True
        Me.lblCalcKojoZeigaku.Location = New System.Drawing.Point(387, 17)
        Me.lblCalcKojoZeigaku.Name = "lblCalcKojoZeigaku"
        Me.lblCalcKojoZeigaku.Size = New System.Drawing.Size(21, 152)
        Me.lblCalcKojoZeigaku.TabIndex = 657
        Me.lblCalcKojoZeigaku.TabStop = False
        Me.lblCalcKojoZeigaku.Text = "控 除 税 額 の 計 算"
        Me.lblCalcKojoZeigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine54.Location = New System.Drawing.Point(412, 1)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 357)
        Me.JalnorexLine54.TabIndex = 655
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dash
        Me.JalnorexLine47.Location = New System.Drawing.Point(385, 185)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(357, 1)
        Me.JalnorexLine47.TabIndex = 653
        Me.JalnorexLine47.TabStop = False
        '
        'lblShotokuGaku_3
        '
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.lblShotokuGaku_3.Appearance = appearance27
        Me.lblShotokuGaku_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGaku_3.Location = New System.Drawing.Point(216, 3)
        Me.lblShotokuGaku_3.Name = "lblShotokuGaku_3"
        Me.lblShotokuGaku_3.Size = New System.Drawing.Size(17, 41)
        Me.lblShotokuGaku_3.TabIndex = 48
        Me.lblShotokuGaku_3.Text = "1"
        '
        'txtShotokuZeiKampuGaku
        '
        Me.txtShotokuZeiKampuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuZeiKampuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuZeiKampuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShotokuZeiKampuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuZeiKampuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuZeiKampuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuZeiKampuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuZeiKampuGaku.Location = New System.Drawing.Point(612, 192)
        Me.txtShotokuZeiKampuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuZeiKampuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuZeiKampuGaku.Name = "txtShotokuZeiKampuGaku"
        Me.txtShotokuZeiKampuGaku.ReadOnly = True
        Me.txtShotokuZeiKampuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuZeiKampuGaku.Size = New System.Drawing.Size(126, 22)
        Me.txtShotokuZeiKampuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuZeiKampuGaku.TabIndex = 25
        Me.txtShotokuZeiKampuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuZeiKampuGaku.Value = Nothing
        '
        'txtKampuSeikyuZeiSoto
        '
        Me.txtKampuSeikyuZeiSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKampuSeikyuZeiSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKampuSeikyuZeiSoto.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKampuSeikyuZeiSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKampuSeikyuZeiSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuSeikyuZeiSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuSeikyuZeiSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKampuSeikyuZeiSoto.Location = New System.Drawing.Point(621, 262)
        Me.txtKampuSeikyuZeiSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKampuSeikyuZeiSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKampuSeikyuZeiSoto.Name = "txtKampuSeikyuZeiSoto"
        Me.txtKampuSeikyuZeiSoto.ReadOnly = True
        Me.txtKampuSeikyuZeiSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuSeikyuZeiSoto.Size = New System.Drawing.Size(117, 15)
        Me.txtKampuSeikyuZeiSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuSeikyuZeiSoto.TabIndex = 27
        Me.txtKampuSeikyuZeiSoto.Value = Nothing
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dash
        Me.JalnorexLine74.LineWidth = 2
        Me.JalnorexLine74.Location = New System.Drawing.Point(0, 567)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(753, 2)
        Me.JalnorexLine74.TabIndex = 68
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.LineWidth = 2
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(2, 569)
        Me.JalnorexLine19.TabIndex = 640
        Me.JalnorexLine19.TabStop = False
        '
        'txtHojinZeiSpecialKojo
        '
        Me.txtHojinZeiSpecialKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHojinZeiSpecialKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeiSpecialKojo.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtHojinZeiSpecialKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinZeiSpecialKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiSpecialKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeiSpecialKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinZeiSpecialKojo.Location = New System.Drawing.Point(240, 87)
        Me.txtHojinZeiSpecialKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZeiSpecialKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeiSpecialKojo.Name = "txtHojinZeiSpecialKojo"
        Me.txtHojinZeiSpecialKojo.ReadOnly = True
        Me.txtHojinZeiSpecialKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinZeiSpecialKojo.Size = New System.Drawing.Size(126, 22)
        Me.txtHojinZeiSpecialKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiSpecialKojo.TabIndex = 2
        Me.txtHojinZeiSpecialKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZeiSpecialKojo.Value = Nothing
        '
        'txtShotokuNonKojoGaku
        '
        Me.txtShotokuNonKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuNonKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuNonKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShotokuNonKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuNonKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuNonKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuNonKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuNonKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuNonKojoGaku.Location = New System.Drawing.Point(612, 157)
        Me.txtShotokuNonKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuNonKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuNonKojoGaku.Name = "txtShotokuNonKojoGaku"
        Me.txtShotokuNonKojoGaku.ReadOnly = True
        Me.txtShotokuNonKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuNonKojoGaku.Size = New System.Drawing.Size(126, 22)
        Me.txtShotokuNonKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuNonKojoGaku.TabIndex = 21
        Me.txtShotokuNonKojoGaku.TabStop = False
        Me.txtShotokuNonKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuNonKojoGaku.Value = Nothing
        '
        'txtShotokuKojoGaku
        '
        Me.txtShotokuKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShotokuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuKojoGaku.Location = New System.Drawing.Point(612, 122)
        Me.txtShotokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKojoGaku.Name = "txtShotokuKojoGaku"
        Me.txtShotokuKojoGaku.ReadOnly = True
        Me.txtShotokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuKojoGaku.Size = New System.Drawing.Size(126, 22)
        Me.txtShotokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKojoGaku.TabIndex = 20
        Me.txtShotokuKojoGaku.TabStop = False
        Me.txtShotokuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuKojoGaku.Value = Nothing
        '
        'txtShotokuZeiTotal
        '
        Me.txtShotokuZeiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuZeiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuZeiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShotokuZeiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuZeiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuZeiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuZeiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuZeiTotal.Location = New System.Drawing.Point(612, 87)
        Me.txtShotokuZeiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuZeiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuZeiTotal.Name = "txtShotokuZeiTotal"
        Me.txtShotokuZeiTotal.ReadOnly = True
        Me.txtShotokuZeiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuZeiTotal.Size = New System.Drawing.Size(126, 22)
        Me.txtShotokuZeiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuZeiTotal.TabIndex = 19
        Me.txtShotokuZeiTotal.TabStop = False
        Me.txtShotokuZeiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuZeiTotal.Value = Nothing
        '
        'txtShotokuZei
        '
        Me.txtShotokuZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuZei.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShotokuZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuZei.Location = New System.Drawing.Point(612, 17)
        Me.txtShotokuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuZei.Name = "txtShotokuZei"
        Me.txtShotokuZei.ReadOnly = True
        Me.txtShotokuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuZei.Size = New System.Drawing.Size(126, 22)
        Me.txtShotokuZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuZei.TabIndex = 17
        Me.txtShotokuZei.TabStop = False
        Me.txtShotokuZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuZei.Value = Nothing
        '
        'txtKakuteiHojinZei
        '
        Me.txtKakuteiHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKakuteiHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKakuteiHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKakuteiHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKakuteiHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuteiHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKakuteiHojinZei.Location = New System.Drawing.Point(240, 535)
        Me.txtKakuteiHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiHojinZei.Name = "txtKakuteiHojinZei"
        Me.txtKakuteiHojinZei.ReadOnly = True
        Me.txtKakuteiHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuteiHojinZei.Size = New System.Drawing.Size(126, 22)
        Me.txtKakuteiHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiHojinZei.TabIndex = 16
        Me.txtKakuteiHojinZei.TabStop = False
        Me.txtKakuteiHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKakuteiHojinZei.Value = Nothing
        '
        'txtSashihikiShotokuZei
        '
        Me.txtSashihikiShotokuZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiShotokuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiShotokuZei.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtSashihikiShotokuZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiShotokuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiShotokuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiShotokuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiShotokuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiShotokuZei.Location = New System.Drawing.Point(240, 463)
        Me.txtSashihikiShotokuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiShotokuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiShotokuZei.Name = "txtSashihikiShotokuZei"
        Me.txtSashihikiShotokuZei.ReadOnly = True
        Me.txtSashihikiShotokuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiShotokuZei.Size = New System.Drawing.Size(126, 22)
        Me.txtSashihikiShotokuZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiShotokuZei.TabIndex = 14
        Me.txtSashihikiShotokuZei.TabStop = False
        Me.txtSashihikiShotokuZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiShotokuZei.Value = Nothing
        '
        'txtKojoZei
        '
        Me.txtKojoZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoZei.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoZei.Location = New System.Drawing.Point(240, 430)
        Me.txtKojoZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoZei.Name = "txtKojoZei"
        Me.txtKojoZei.ReadOnly = True
        Me.txtKojoZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoZei.Size = New System.Drawing.Size(126, 22)
        Me.txtKojoZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoZei.TabIndex = 13
        Me.txtKojoZei.TabStop = False
        Me.txtKojoZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoZei.Value = Nothing
        '
        'txtHojinZeiTotal
        '
        Me.txtHojinZeiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtHojinZeiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub
End Class
