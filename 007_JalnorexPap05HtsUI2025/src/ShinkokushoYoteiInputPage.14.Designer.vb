Partial Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblHasshinYMD
        '
        Me.lblHasshinYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHasshinYMD.JustifyFull = True
        Me.lblHasshinYMD.JustifyPaddingLeft = 20
        Me.lblHasshinYMD.JustifyPaddingRight = 20
        Me.lblHasshinYMD.Location = New System.Drawing.Point(37, 4)
        Me.lblHasshinYMD.Name = "lblHasshinYMD"
        Me.lblHasshinYMD.Size = New System.Drawing.Size(117, 14)
        Me.lblHasshinYMD.TabIndex = 1893
        Me.lblHasshinYMD.Text = "発信年月日"
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine129.Location = New System.Drawing.Point(108, 17)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine129.TabIndex = 1898
        Me.JalnorexLine129.TabStop = False
        '
        'pnlYoteiShinkokuYMD
        '
        Me.pnlYoteiShinkokuYMD.AutoScroll = True
        Me.pnlYoteiShinkokuYMD.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlYoteiShinkokuYMD.Controls.Add(Me.lblTitle2)
        Me.pnlYoteiShinkokuYMD.Controls.Add(Me.txtShinkokuTo)
        Me.pnlYoteiShinkokuYMD.Controls.Add(Me.txtShinkokuFrom)
        Me.pnlYoteiShinkokuYMD.Controls.Add(Me.lblTitle)
        Me.pnlYoteiShinkokuYMD.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlYoteiShinkokuYMD.Location = New System.Drawing.Point(0, 322)
        Me.pnlYoteiShinkokuYMD.Name = "pnlYoteiShinkokuYMD"
        Me.pnlYoteiShinkokuYMD.Size = New System.Drawing.Size(823, 30)
        Me.pnlYoteiShinkokuYMD.TabIndex = 2224
        '
        'lblTitle2
        '
        Me.lblTitle2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTitle2.JustifyFull = True
        Me.lblTitle2.Location = New System.Drawing.Point(422, 6)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(100, 16)
        Me.lblTitle2.TabIndex = 1941
        Me.lblTitle2.Text = "事業年度分"
        '
        'txtShinkokuTo
        '
        Me.txtShinkokuTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtShinkokuTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtShinkokuTo.DropDownCalendar.Size = New System.Drawing.Size(186, 189)
        Me.txtShinkokuTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtShinkokuTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuTo.Format = New GrapeCity.Win.Input.DateFormat("ggg e年M月d日", "", "")
        Me.txtShinkokuTo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtShinkokuTo.Location = New System.Drawing.Point(228, 4)
        Me.txtShinkokuTo.Name = "txtShinkokuTo"
        Me.txtShinkokuTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtShinkokuTo.ReadOnly = True
        Me.txtShinkokuTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShinkokuTo.Size = New System.Drawing.Size(140, 20)
        Me.txtShinkokuTo.TabIndex = 0
        Me.txtShinkokuTo.TabStop = False
        Me.txtShinkokuTo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShinkokuTo.Value = Nothing
        '
        'txtShinkokuFrom
        '
        Me.txtShinkokuFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuFrom.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtShinkokuFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtShinkokuFrom.DropDownCalendar.Size = New System.Drawing.Size(186, 189)
        Me.txtShinkokuFrom.DropDownCalendar.UseHeaderFormat = True
        Me.txtShinkokuFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuFrom.Format = New GrapeCity.Win.Input.DateFormat("ggg e年M月d日", "", "")
        Me.txtShinkokuFrom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtShinkokuFrom.Location = New System.Drawing.Point(44, 4)
        Me.txtShinkokuFrom.Name = "txtShinkokuFrom"
        Me.txtShinkokuFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtShinkokuFrom.ReadOnly = True
        Me.txtShinkokuFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShinkokuFrom.Size = New System.Drawing.Size(140, 20)
        Me.txtShinkokuFrom.TabIndex = 2001
        Me.txtShinkokuFrom.TabStop = False
        Me.txtShinkokuFrom.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShinkokuFrom.Value = Nothing
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(184, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(560, 16)
        Me.lblTitle.TabIndex = 1941
        Me.lblTitle.Text = "から　　　　　　　　　　までの　　　　　　　の市町村民税の予定申告書"
        '
        'pnlKanyoZeirishi
        '
        Me.pnlKanyoZeirishi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKanyoZeirishi.Controls.Add(Me.txtJimushoName)
        Me.pnlKanyoZeirishi.Controls.Add(Me.txtKanyoZeirishiTel)
        Me.pnlKanyoZeirishi.Controls.Add(Me.txtKanyoZeirishi)
        Me.pnlKanyoZeirishi.Controls.Add(Me.lblKanyoZeirishiTel)
        Me.pnlKanyoZeirishi.Controls.Add(Me.JalnorexLine114)
        Me.pnlKanyoZeirishi.Controls.Add(Me.JalnorexLine117)
        Me.pnlKanyoZeirishi.Controls.Add(Me.JalnorexLine118)
        Me.pnlKanyoZeirishi.Controls.Add(Me.JalnorexLine119)
        Me.pnlKanyoZeirishi.Controls.Add(Me.lblKanyoZeirishi1)
        Me.pnlKanyoZeirishi.Controls.Add(Me.lblKanyoZeirishi2)
        Me.pnlKanyoZeirishi.Controls.Add(Me.JalnorexLine116)
        Me.pnlKanyoZeirishi.Location = New System.Drawing.Point(380, 1365)
        Me.pnlKanyoZeirishi.Name = "pnlKanyoZeirishi"
        Me.pnlKanyoZeirishi.Size = New System.Drawing.Size(448, 84)
        Me.pnlKanyoZeirishi.TabIndex = 2017
        '
        'txtJimushoName
        '
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.HighlightText = True
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(101, 5)
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoName.Size = New System.Drawing.Size(329, 21)
        Me.txtJimushoName.TabIndex = 87
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKanyoZeirishiTel
        '
        Me.txtKanyoZeirishiTel.IsOverWrite = False
        Me.txtKanyoZeirishiTel.Location = New System.Drawing.Point(265, 55)
        Me.txtKanyoZeirishiTel.Name = "txtKanyoZeirishiTel"
        Me.txtKanyoZeirishiTel.Size = New System.Drawing.Size(155, 20)
        Me.txtKanyoZeirishiTel.TabIndex = 89
        Me.txtKanyoZeirishiTel.Tel = ""
        Me.txtKanyoZeirishiTel.Tel1 = ""
        Me.txtKanyoZeirishiTel.Tel2 = ""
        Me.txtKanyoZeirishiTel.Tel3 = ""
        Me.txtKanyoZeirishiTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanyoZeirishiTel.Value = ""
        '
        'txtKanyoZeirishi
        '
        Me.txtKanyoZeirishi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanyoZeirishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanyoZeirishi.HighlightText = True
        Me.txtKanyoZeirishi.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKanyoZeirishi.Location = New System.Drawing.Point(101, 28)
        Me.txtKanyoZeirishi.MaxLength = 40
        Me.txtKanyoZeirishi.Name = "txtKanyoZeirishi"
        Me.txtKanyoZeirishi.ReadOnly = True
        Me.txtKanyoZeirishi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanyoZeirishi.Size = New System.Drawing.Size(329, 21)
        Me.txtKanyoZeirishi.TabIndex = 88
        Me.txtKanyoZeirishi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKanyoZeirishiTel
        '
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblKanyoZeirishiTel.Appearance = Appearance87
        Me.lblKanyoZeirishiTel.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanyoZeirishiTel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanyoZeirishiTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanyoZeirishiTel.Location = New System.Drawing.Point(221, 58)
        Me.lblKanyoZeirishiTel.Name = "lblKanyoZeirishiTel"
        Me.lblKanyoZeirishiTel.Size = New System.Drawing.Size(223, 16)
        Me.lblKanyoZeirishiTel.TabIndex = 2008
        Me.lblKanyoZeirishiTel.Text = "(電話                     )"
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine114.LineWidth = 2
        Me.JalnorexLine114.Location = New System.Drawing.Point(0, 82)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(448, 2)
        Me.JalnorexLine114.TabIndex = 677
        Me.JalnorexLine114.TabStop = False
        '
        'JalnorexLine117
        '
        Me.JalnorexLine117.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine117.LineWidth = 2
        Me.JalnorexLine117.Location = New System.Drawing.Point(446, 0)
        Me.JalnorexLine117.Name = "JalnorexLine117"
        Me.JalnorexLine117.Size = New System.Drawing.Size(2, 83)
        Me.JalnorexLine117.TabIndex = 664
        Me.JalnorexLine117.TabStop = False
        '
        'JalnorexLine118
        '
        Me.JalnorexLine118.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine118.LineWidth = 2
        Me.JalnorexLine118.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine118.Name = "JalnorexLine118"
        Me.JalnorexLine118.Size = New System.Drawing.Size(448, 2)
        Me.JalnorexLine118.TabIndex = 60
        Me.JalnorexLine118.TabStop = False
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine119.LineWidth = 2
        Me.JalnorexLine119.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(2, 83)
        Me.JalnorexLine119.TabIndex = 663
        Me.JalnorexLine119.TabStop = False
        '
        'lblKanyoZeirishi1
        '
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Bottom"
        Me.lblKanyoZeirishi1.Appearance = Appearance88
        Me.lblKanyoZeirishi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanyoZeirishi1.JustifyFull = True
        Me.lblKanyoZeirishi1.JustifyPaddingLeft = 1
        Me.lblKanyoZeirishi1.JustifyPaddingRight = 1
        Me.lblKanyoZeirishi1.Location = New System.Drawing.Point(7, 18)
        Me.lblKanyoZeirishi1.Name = "lblKanyoZeirishi1"
        Me.lblKanyoZeirishi1.Size = New System.Drawing.Size(89, 24)
        Me.lblKanyoZeirishi1.TabIndex = 661
        Me.lblKanyoZeirishi1.Text = "関与税理士"
        '
        'lblKanyoZeirishi2
        '
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Top"
        Me.lblKanyoZeirishi2.Appearance = Appearance89
        Me.lblKanyoZeirishi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanyoZeirishi2.JustifyFull = True
        Me.lblKanyoZeirishi2.JustifyPaddingLeft = 1
        Me.lblKanyoZeirishi2.JustifyPaddingRight = 1
        Me.lblKanyoZeirishi2.Location = New System.Drawing.Point(7, 43)
        Me.lblKanyoZeirishi2.Name = "lblKanyoZeirishi2"
        Me.lblKanyoZeirishi2.Size = New System.Drawing.Size(89, 24)
        Me.lblKanyoZeirishi2.TabIndex = 2007
        Me.lblKanyoZeirishi2.Text = "署名"
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine116.Location = New System.Drawing.Point(96, 1)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine116.TabIndex = 665
        Me.JalnorexLine116.TabStop = False
        '
        'ldlShichosonSerect
        '
        Appearance91.TextHAlignAsString = "Left"
        Appearance91.TextVAlignAsString = "Middle"
        Me.ldlShichosonSerect.Appearance = Appearance91
        Me.ldlShichosonSerect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ldlShichosonSerect.JustifyPaddingRight = 5
        Me.ldlShichosonSerect.Location = New System.Drawing.Point(380, 8)
        Me.ldlShichosonSerect.Name = "ldlShichosonSerect"
        Me.ldlShichosonSerect.Size = New System.Drawing.Size(85, 20)
        Me.ldlShichosonSerect.TabIndex = 2225
        Me.ldlShichosonSerect.Text = "市町村選択"
        '
        'cboShikuTyoson
        '
        Me.cboShikuTyoson.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShikuTyoson.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShikuTyoson.Location = New System.Drawing.Point(470, 8)
        Me.cboShikuTyoson.MaxDropDownItems = 15
        Me.cboShikuTyoson.Name = "cboShikuTyoson"
        Me.cboShikuTyoson.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShikuTyoson.Size = New System.Drawing.Size(136, 20)
        Me.cboShikuTyoson.TabIndex = 0
        Me.cboShikuTyoson.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboShikuTyoson.Value = ""
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine90.Location = New System.Drawing.Point(2, 18)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(294, 1)
        Me.JalnorexLine90.TabIndex = 2012
        Me.JalnorexLine90.TabStop = False
        '
        'linBunsu1
        '
        Me.linBunsu1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linBunsu1.Location = New System.Drawing.Point(2, 18)
        Me.linBunsu1.Name = "linBunsu1"
        Me.linBunsu1.Size = New System.Drawing.Size(159, 1)
        Me.linBunsu1.TabIndex = 2012
        Me.linBunsu1.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance90.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance90
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 1939
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 84
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(320, 16)
        Me.lblFrmTitle.TabIndex = 1940
        Me.lblFrmTitle.Text = "第二十号の三様式　市町村民税の予定申告書"
        '
        'guiEltaxTeishutsusaki
        '
        Me.guiEltaxTeishutsusaki.GridNameWidth = 189
        Me.guiEltaxTeishutsusaki.GuidePosition = Framework.UI.JalnorexGuide.GuidePos.TopRight
        Me.guiEltaxTeishutsusaki.GuideSize = New System.Drawing.Size(300, 336)
        Me.guiEltaxTeishutsusaki.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiEltaxTeishutsusaki.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'ShinkokushoYoteiInputPage
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlHtsChihoShinkokuShichoson)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.ldlShichosonSerect)
        Me.Controls.Add(Me.cboShikuTyoson)
        Me.Name = "frmHtsY20x03"
        Me.ReportClassName = New String() {"HtsC20x03Edit"}
        Me.Controls.SetChildIndex(Me.cboShikuTyoson, 0)
        Me.Controls.SetChildIndex(Me.ldlShichosonSerect, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsChihoShinkokuShichoson, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlHtsChihoShinkokuShichoson.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtZennenMeisaiForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiNoufuHojinzeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiShichosonTokuteiKifuKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYoteiShinkokuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoNendoTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoshaSu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoshaSu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtshiteiKumei9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtshiteiKumei8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtshiteiKumei7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtshiteiKumei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtshiteiKumei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtshiteiKumei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtshiteiKumei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtshiteiKumei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtshiteiKumei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKikanTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKikanFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigakuCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiHojinzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShitoHitokuKinWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeiJoyakuKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoKeiriKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGaikokuHojinKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcHojinzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiKintoWarigaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiKintoWarigaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiKintoWarigaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiKintoWarigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiKintoWarigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiKintoWarigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiKintoWarigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiKintoWarigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiJugyoshaSu9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiJugyoshaSu8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiJugyoshaSu7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiJugyoshaSu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiJugyoshaSu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiJugyoshaSu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiJugyoshaSu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiJugyoshaSu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiTsukisu9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiTsukisu8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiTsukisu7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiTsukisu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiTsukisu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiTsukisu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiTsukisu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiTsukisu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiKintoWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiJugyoshaSu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiTsukisu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShitoHitokuKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHo15Jo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoshaSuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuShichosonZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoShozaichi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoMeisho2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoShozaichi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoMeisho1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuHojinZeiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiHojinZeiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHojinInfo.ResumeLayout(False)
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeiriSekininshaFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusakiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusaki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeadNew.ResumeLayout(False)
        CType(Me.txtZenKimatsuShihonGassan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadZenKimatsuShihonKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadZenKimatsuKobetsuShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadZenKimatsuShihonKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeadOld.ResumeLayout(False)
        CType(Me.txtShihonShutsushiKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonShutsushiKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShozaichi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShozaichi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoShumoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeiriSekininshaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoFrigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTeishutsusakiName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShoriJiko.ResumeLayout(False)
        CType(Me.txtSeiriNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlYoteiShinkokuYMD.ResumeLayout(False)
        CType(Me.txtShinkokuTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKanyoZeirishi.ResumeLayout(False)
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanyoZeirishi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShikuTyoson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
