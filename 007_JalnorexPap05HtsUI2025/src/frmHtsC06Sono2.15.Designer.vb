Partial Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShinkokuKisoDateDay
        '
        Me.txtShinkokuKisoDateDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateDay.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtShinkokuKisoDateDay.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoDateDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateDay.Location = New System.Drawing.Point(540, 100)
        Me.txtShinkokuKisoDateDay.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtShinkokuKisoDateDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateDay.Name = "txtShinkokuKisoDateDay"
        Me.txtShinkokuKisoDateDay.ReadOnly = True
        Me.txtShinkokuKisoDateDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShinkokuKisoDateDay.Size = New System.Drawing.Size(16, 20)
        Me.txtShinkokuKisoDateDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateDay.TabIndex = 2518
        Me.txtShinkokuKisoDateDay.TabStop = False
        Me.txtShinkokuKisoDateDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShinkokuKisoDateDay.Value = Nothing
        '
        'lblShinkokuDateYear
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShinkokuDateYear.Appearance = Appearance1
        Me.lblShinkokuDateYear.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuDateYear.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuDateYear.Enabled = False
        Me.lblShinkokuDateYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDateYear.Location = New System.Drawing.Point(736, 96)
        Me.lblShinkokuDateYear.Name = "lblShinkokuDateYear"
        Me.lblShinkokuDateYear.Size = New System.Drawing.Size(15, 12)
        Me.lblShinkokuDateYear.TabIndex = 2519
        Me.lblShinkokuDateYear.Text = "年"
        '
        'lblShinkokuDateMonth
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShinkokuDateMonth.Appearance = Appearance2
        Me.lblShinkokuDateMonth.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuDateMonth.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuDateMonth.Enabled = False
        Me.lblShinkokuDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDateMonth.Location = New System.Drawing.Point(771, 96)
        Me.lblShinkokuDateMonth.Name = "lblShinkokuDateMonth"
        Me.lblShinkokuDateMonth.Size = New System.Drawing.Size(15, 12)
        Me.lblShinkokuDateMonth.TabIndex = 2520
        Me.lblShinkokuDateMonth.Text = "月"
        '
        'lblShinkokuDateDay
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShinkokuDateDay.Appearance = Appearance3
        Me.lblShinkokuDateDay.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuDateDay.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuDateDay.Enabled = False
        Me.lblShinkokuDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDateDay.Location = New System.Drawing.Point(808, 96)
        Me.lblShinkokuDateDay.Name = "lblShinkokuDateDay"
        Me.lblShinkokuDateDay.Size = New System.Drawing.Size(15, 12)
        Me.lblShinkokuDateDay.TabIndex = 2521
        Me.lblShinkokuDateDay.Text = "日"
        '
        'lblShinkokuKisoDate
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDate.Appearance = Appearance4
        Me.lblShinkokuKisoDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuKisoDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuKisoDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDate.Location = New System.Drawing.Point(573, 98)
        Me.lblShinkokuKisoDate.Name = "lblShinkokuKisoDate"
        Me.lblShinkokuKisoDate.Size = New System.Drawing.Size(16, 22)
        Me.lblShinkokuKisoDate.TabIndex = 2525
        Me.lblShinkokuKisoDate.Text = "の"
        '
        'lblShinkokuKisoKbn
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoKbn.Appearance = Appearance5
        Me.lblShinkokuKisoKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuKisoKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuKisoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoKbn.Location = New System.Drawing.Point(673, 100)
        Me.lblShinkokuKisoKbn.Name = "lblShinkokuKisoKbn"
        Me.lblShinkokuKisoKbn.Size = New System.Drawing.Size(43, 19)
        Me.lblShinkokuKisoKbn.TabIndex = 2526
        Me.lblShinkokuKisoKbn.Text = "による"
        '
        'txtShinkokuKisoKbn
        '
        Me.txtShinkokuKisoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoKbn.EqualizeLength = 8
        Me.txtShinkokuKisoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoKbn.Location = New System.Drawing.Point(591, 99)
        Me.txtShinkokuKisoKbn.Name = "txtShinkokuKisoKbn"
        Me.txtShinkokuKisoKbn.ReadOnly = True
        Me.txtShinkokuKisoKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShinkokuKisoKbn.Size = New System.Drawing.Size(80, 20)
        Me.txtShinkokuKisoKbn.TabIndex = 2527
        Me.txtShinkokuKisoKbn.TabStop = False
        Me.txtShinkokuKisoKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtShinkokuKisoKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHeadTel
        '
        Me.txtHeadTel.IsOverWrite = False
        Me.txtHeadTel.Location = New System.Drawing.Point(127, 237)
        Me.txtHeadTel.Name = "txtHeadTel"
        Me.txtHeadTel.Size = New System.Drawing.Size(153, 20)
        Me.txtHeadTel.TabIndex = 10
        Me.txtHeadTel.Tel = ""
        Me.txtHeadTel.Tel1 = ""
        Me.txtHeadTel.Tel2 = ""
        Me.txtHeadTel.Tel3 = ""
        Me.txtHeadTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadTel.Value = ""
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine38.Location = New System.Drawing.Point(448, 27)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(80, 48)
        Me.JalnorexLine38.TabIndex = 2531
        Me.JalnorexLine38.TabStop = False
        '
        'lblHeadSendDate
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHeadSendDate.Appearance = Appearance6
        Me.lblHeadSendDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadSendDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadSendDate.Enabled = False
        Me.lblHeadSendDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadSendDate.Location = New System.Drawing.Point(450, 32)
        Me.lblHeadSendDate.Name = "lblHeadSendDate"
        Me.lblHeadSendDate.Size = New System.Drawing.Size(76, 12)
        Me.lblHeadSendDate.TabIndex = 1661
        Me.lblHeadSendDate.Text = "発信年月日"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(502, 47)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine40.TabIndex = 2532
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine14.Location = New System.Drawing.Point(527, 27)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(80, 48)
        Me.JalnorexLine14.TabIndex = 2545
        Me.JalnorexLine14.TabStop = False
        '
        'lblHeadSeiri
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblHeadSeiri.Appearance = Appearance7
        Me.lblHeadSeiri.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadSeiri.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadSeiri.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadSeiri.Location = New System.Drawing.Point(532, 32)
        Me.lblHeadSeiri.Name = "lblHeadSeiri"
        Me.lblHeadSeiri.Size = New System.Drawing.Size(70, 12)
        Me.lblHeadSeiri.TabIndex = 1625
        Me.lblHeadSeiri.Text = "整理番号"
        '
        'txtHeadSeiri
        '
        Me.txtHeadSeiri.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadSeiri.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadSeiri.Format = "H"
        Me.txtHeadSeiri.HighlightText = True
        Me.txtHeadSeiri.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadSeiri.Location = New System.Drawing.Point(529, 50)
        Me.txtHeadSeiri.MaxLength = 11
        Me.txtHeadSeiri.Name = "txtHeadSeiri"
        Me.txtHeadSeiri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadSeiri.Size = New System.Drawing.Size(76, 20)
        Me.txtHeadSeiri.TabIndex = 4
        Me.txtHeadSeiri.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(448, 46)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(376, 1)
        Me.JalnorexLine3.TabIndex = 1623
        Me.JalnorexLine3.TabStop = False
        '
        'txtHojinNumber
        '
        Me.txtHojinNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNumber.EqualizeLength = 8
        Me.txtHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNumber.Location = New System.Drawing.Point(301, 100)
        Me.txtHojinNumber.MaxLength = 13
        Me.txtHojinNumber.Name = "txtHojinNumber"
        Me.txtHojinNumber.ReadOnly = True
        Me.txtHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNumber.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinNumber.TabIndex = 2549
        Me.txtHojinNumber.TabStop = False
        Me.txtHojinNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHojinNumber
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblHojinNumber.Appearance = Appearance8
        Me.lblHojinNumber.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinNumber.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNumber.Location = New System.Drawing.Point(301, 80)
        Me.lblHojinNumber.Name = "lblHojinNumber"
        Me.lblHojinNumber.Size = New System.Drawing.Size(112, 12)
        Me.lblHojinNumber.TabIndex = 2550
        Me.lblHojinNumber.Text = "法人番号"
        '
        'txtTokuteiKifuKojoGaku
        '
        Me.txtTokuteiKifuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtTokuteiKifuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKifuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokuteiKifuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokuteiKifuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokuteiKifuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKifuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKifuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKifuKojoGaku.Location = New System.Drawing.Point(712, 632)
        Me.txtTokuteiKifuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKifuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKifuKojoGaku.Name = "txtTokuteiKifuKojoGaku"
        Me.txtTokuteiKifuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiKifuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtTokuteiKifuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKifuKojoGaku.TabIndex = 20
        Me.txtTokuteiKifuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKifuKojoGaku.Value = Nothing
        '
        'lblTokuteiKifuKojoGaku
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTokuteiKifuKojoGaku.Appearance = Appearance9
        Me.lblTokuteiKifuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokuteiKifuKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKifuKojoGaku.Location = New System.Drawing.Point(512, 629)
        Me.lblTokuteiKifuKojoGaku.Name = "lblTokuteiKifuKojoGaku"
        Me.lblTokuteiKifuKojoGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblTokuteiKifuKojoGaku.TabIndex = 2560
        Me.lblTokuteiKifuKojoGaku.Text = "道府県民税の特定寄附金税額控除額"
        '
        'JalnorexLine154
        '
        Me.JalnorexLine154.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine154.Location = New System.Drawing.Point(508, 1267)
        Me.JalnorexLine154.Name = "JalnorexLine154"
        Me.JalnorexLine154.Size = New System.Drawing.Size(317, 3)
        Me.JalnorexLine154.TabIndex = 2066
        Me.JalnorexLine154.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine33.Location = New System.Drawing.Point(508, 1525)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(317, 3)
        Me.JalnorexLine33.TabIndex = 2563
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(508, 1486)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine10.TabIndex = 2564
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(504, 1448)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(322, 1)
        Me.JalnorexLine19.TabIndex = 2565
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine76.Location = New System.Drawing.Point(508, 1562)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine76.TabIndex = 2566
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine77.Location = New System.Drawing.Point(508, 1597)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine77.TabIndex = 2567
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine127.Location = New System.Drawing.Point(708, 1448)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(1, 333)
        Me.JalnorexLine127.TabIndex = 2569
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine128.Location = New System.Drawing.Point(508, 1634)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine128.TabIndex = 2570
        Me.JalnorexLine128.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(509, 1780)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine7.TabIndex = 2572
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine117
        '
        Me.JalnorexLine117.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine117.Location = New System.Drawing.Point(34, 849)
        Me.JalnorexLine117.Name = "JalnorexLine117"
        Me.JalnorexLine117.Size = New System.Drawing.Size(470, 1)
        Me.JalnorexLine117.TabIndex = 2573
        Me.JalnorexLine117.TabStop = False
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine90.Location = New System.Drawing.Point(252, 1072)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine90.TabIndex = 2434
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine134.Location = New System.Drawing.Point(638, 1781)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(1, 37)
        Me.JalnorexLine134.TabIndex = 2578
        Me.JalnorexLine134.TabStop = False
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine135.Location = New System.Drawing.Point(800, 1781)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(1, 37)
        Me.JalnorexLine135.TabIndex = 2578
        Me.JalnorexLine135.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.LineWidth = 2
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 325)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine18.TabIndex = 1610
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine96.Location = New System.Drawing.Point(21, 1153)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(485, 1)
        Me.JalnorexLine96.TabIndex = 1907
        Me.JalnorexLine96.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(387, 376)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 760)
        Me.JalnorexLine42.TabIndex = 1730
        Me.JalnorexLine42.TabStop = False
        '
        'lblD3Shotokuwari
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblD3Shotokuwari.Appearance = Appearance10
        Me.lblD3Shotokuwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shotokuwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shotokuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shotokuwari.Location = New System.Drawing.Point(38, 787)
        Me.lblD3Shotokuwari.Name = "lblD3Shotokuwari"
        Me.lblD3Shotokuwari.Size = New System.Drawing.Size(12, 62)
        Me.lblD3Shotokuwari.TabIndex = 2599
        Me.lblD3Shotokuwari.Text = "所得割"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine50.Location = New System.Drawing.Point(679, 375)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 989)
        Me.JalnorexLine50.TabIndex = 1739
        Me.JalnorexLine50.TabStop = False
        '
        'lblD3ShotokuwariSogaku
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblD3ShotokuwariSogaku.Appearance = Appearance11
        Me.lblD3ShotokuwariSogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShotokuwariSogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShotokuwariSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShotokuwariSogaku.JustifyFull = True
        Me.lblD3ShotokuwariSogaku.Location = New System.Drawing.Point(55, 786)
        Me.lblD3ShotokuwariSogaku.Name = "lblD3ShotokuwariSogaku"
        Me.lblD3ShotokuwariSogaku.Size = New System.Drawing.Size(101, 17)
        Me.lblD3ShotokuwariSogaku.TabIndex = 2600
        Me.lblD3ShotokuwariSogaku.Text = "所得金額総額"
        '
        'lblD3Fukakachiwari
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblD3Fukakachiwari.Appearance = Appearance12
        Me.lblD3Fukakachiwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Fukakachiwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Fukakachiwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblD3Fukakachiwari.Location = New System.Drawing.Point(38, 853)
        Me.lblD3Fukakachiwari.Name = "lblD3Fukakachiwari"
        Me.lblD3Fukakachiwari.Size = New System.Drawing.Size(11, 56)
        Me.lblD3Fukakachiwari.TabIndex = 2603
        Me.lblD3Fukakachiwari.Text = "付加価値割"
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.Location = New System.Drawing.Point(52, 1007)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(453, 1)
        Me.JalnorexLine69.TabIndex = 2604
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine79.Location = New System.Drawing.Point(34, 975)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(471, 1)
        Me.JalnorexLine79.TabIndex = 2605
        Me.JalnorexLine79.TabStop = False
        '
        'lblD3Shotokuwari1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblD3Shotokuwari1.Appearance = Appearance13
        Me.lblD3Shotokuwari1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shotokuwari1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shotokuwari1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shotokuwari1.JustifyFull = True
        Me.lblD3Shotokuwari1.Location = New System.Drawing.Point(55, 820)
        Me.lblD3Shotokuwari1.Name = "lblD3Shotokuwari1"
        Me.lblD3Shotokuwari1.Size = New System.Drawing.Size(101, 26)
        Me.lblD3Shotokuwari1.TabIndex = 2606
        Me.lblD3Shotokuwari1.Text = "所得金額"
        '
        'lblD3FukakachiSogaku
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblD3FukakachiSogaku.Appearance = Appearance14
        Me.lblD3FukakachiSogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3FukakachiSogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3FukakachiSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3FukakachiSogaku.JustifyFull = True
        Me.lblD3FukakachiSogaku.Location = New System.Drawing.Point(55, 852)
        Me.lblD3FukakachiSogaku.Name = "lblD3FukakachiSogaku"
        Me.lblD3FukakachiSogaku.Size = New System.Drawing.Size(101, 26)
        Me.lblD3FukakachiSogaku.TabIndex = 2607
        Me.lblD3FukakachiSogaku.Text = "付加価値額総額"
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine99.Location = New System.Drawing.Point(52, 943)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(452, 1)
        Me.JalnorexLine99.TabIndex = 2470
        Me.JalnorexLine99.TabStop = False
        '
        'lblD3Fukakachi
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblD3Fukakachi.Appearance = Appearance15
        Me.lblD3Fukakachi.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Fukakachi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Fukakachi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Fukakachi.JustifyFull = True
        Me.lblD3Fukakachi.Location = New System.Drawing.Point(55, 884)
        Me.lblD3Fukakachi.Name = "lblD3Fukakachi"
        Me.lblD3Fukakachi.Size = New System.Drawing.Size(101, 26)
        Me.lblD3Fukakachi.TabIndex = 1757
        Me.lblD3Fukakachi.Text = "付加価値額"
        '
        'lblD3Shihonwari
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblD3Shihonwari.Appearance = Appearance16
        Me.lblD3Shihonwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shihonwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shihonwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shihonwari.Location = New System.Drawing.Point(38, 915)
        Me.lblD3Shihonwari.Name = "lblD3Shihonwari"
        Me.lblD3Shihonwari.Size = New System.Drawing.Size(12, 58)
        Me.lblD3Shihonwari.TabIndex = 2608
        Me.lblD3Shihonwari.Text = "資本割"
        '
        'lblD3Shunyuwari
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblD3Shunyuwari.Appearance = Appearance17
        Me.lblD3Shunyuwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shunyuwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shunyuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shunyuwari.Location = New System.Drawing.Point(38, 979)
        Me.lblD3Shunyuwari.Name = "lblD3Shunyuwari"
        Me.lblD3Shunyuwari.Size = New System.Drawing.Size(12, 58)
        Me.lblD3Shunyuwari.TabIndex = 2609
        Me.lblD3Shunyuwari.Text = "収入割"
        '
        'RowNumber38Label
        '
        Me.RowNumber38Label.Enabled = False
        Me.RowNumber38Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber38Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber38Label.IsEllipse = True
        Me.RowNumber38Label.Location = New System.Drawing.Point(159, 759)
        Me.RowNumber38Label.Name = "RowNumber38Label"
        Me.RowNumber38Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber38Label.TabIndex = 2610
        Me.RowNumber38Label.TabStop = False
    End Sub

    '''<summary>
    '''txtShinkokuKisoDateDay の値を表します。
    '''</summary>
    Friend WithEvents txtShinkokuKisoDateDay As Framework.UI.JalnorexNumericEditor
    '''<summary>
    '''lblShinkokuDateYear の値を表します。
    '''</summary>
    Friend WithEvents lblShinkokuDateYear As Framework.UI.JalnorexLabel
    '''<summary>
    '''lblShinkokuDateMonth の値を表します。
    '''</summary>
    Friend WithEvents lblShinkokuDateMonth As Framework.UI.JalnorexLabel
    '''<summary>
    '''lblShinkokuDateDay の値を表します。
    '''</summary>
    Friend WithEvents lblShinkokuDateDay As Framework.UI.JalnorexLabel
    '''<summary>
    '''lblShinkokuKisoDate の値を表します。
    '''</summary>
    Friend WithEvents lblShinkokuKisoDate As Framework.UI.JalnorexLabel
    '''<summary>
    '''lblShinkokuKisoKbn の値を表します。
    '''</summary>
    Friend WithEvents lblShinkokuKisoKbn As Framework.UI.JalnorexLabel
    '''<summary>
    '''txtShinkokuKisoKbn の値を表します。
    '''</summary>
    Friend WithEvents txtShinkokuKisoKbn As Framework.UI.JalnorexTextEditor
    '''<summary>
    '''txtHeadTel の値を表します。
    '''</summary>
    Friend WithEvents txtHeadTel As Framework.UI.JalnorexTelEditor
    '''<summary>
    '''JalnorexLine38 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    '''<summary>
    '''lblHeadSendDate の値を表します。
    '''</summary>
    Friend WithEvents lblHeadSendDate As Framework.UI.JalnorexLabel
    '''<summary>
    '''JalnorexLine40 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine14 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    '''<summary>
    '''lblHeadSeiri の値を表します。
    '''</summary>
    Friend WithEvents lblHeadSeiri As Framework.UI.JalnorexLabel
    '''<summary>
    '''txtHeadSeiri の値を表します。
    '''</summary>
    Friend WithEvents txtHeadSeiri As Framework.UI.JalnorexTextEditor
    '''<summary>
    '''JalnorexLine3 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    '''<summary>
    '''txtHojinNumber の値を表します。
    '''</summary>
    Friend WithEvents txtHojinNumber As Framework.UI.JalnorexTextEditor
    '''<summary>
    '''lblHojinNumber の値を表します。
    '''</summary>
    Friend WithEvents lblHojinNumber As Framework.UI.JalnorexLabel
    '''<summary>
    '''txtTokuteiKifuKojoGaku の値を表します。
    '''</summary>
    Friend WithEvents txtTokuteiKifuKojoGaku As Framework.UI.JalnorexNumericEditor
    '''<summary>
    '''lblTokuteiKifuKojoGaku の値を表します。
    '''</summary>
    Friend WithEvents lblTokuteiKifuKojoGaku As Framework.UI.JalnorexLabel
    '''<summary>
    '''JalnorexLine154 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine154 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine33 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine10 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine19 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine76 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine76 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine77 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine77 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine127 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine127 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine128 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine128 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine7 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine117 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine117 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine90 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine90 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine134 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine134 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine135 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine135 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine18 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine96 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine96 As Framework.UI.JalnorexLine
    '''<summary>
    '''JalnorexLine42 の値を表します。
    '''</summary>
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    '''<summary>
    '''lblD3Shotokuwari の値を表します。
    '''</summary>
    Friend WithEvents lblD3Shotokuwari As Framework.UI.JalnorexLabel
End Class
