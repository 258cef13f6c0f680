Partial Public Class frmHtsB01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblChihoKijunRyuhoHojinZei_3
        '
        Me.lblChihoKijunRyuhoHojinZei_3.Size = New System.Drawing.Size(21, 44)
        Me.lblChihoKijunRyuhoHojinZei_3.TabIndex = 733
        Me.lblChihoKijunRyuhoHojinZei_3.Text = "29"
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblChihoKazeiHojinZei_3.Appearance = Appearance13
        Me.lblChihoKazeiHojinZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKazeiHojinZei_3.Location = New System.Drawing.Point(214, 97)
        Me.lblChihoKazeiHojinZei_3.Name = "lblChihoKazeiHojinZei_3"
        Me.lblChihoKazeiHojinZei_3.Size = New System.Drawing.Size(21, 38)
        Me.lblChihoKazeiHojinZei_3.TabIndex = 734
        Me.lblChihoKazeiHojinZei_3.Text = "30"
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblChihoChihoHojinZei_3.Appearance = Appearance14
        Me.lblChihoChihoHojinZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChihoHojinZei_3.Location = New System.Drawing.Point(214, 144)
        Me.lblChihoChihoHojinZei_3.Name = "lblChihoChihoHojinZei_3"
        Me.lblChihoChihoHojinZei_3.Size = New System.Drawing.Size(21, 38)
        Me.lblChihoChihoHojinZei_3.TabIndex = 735
        Me.lblChihoChihoHojinZei_3.Text = "31"
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblChihoRyuhoHojinZei_3.Appearance = Appearance15
        Me.lblChihoRyuhoHojinZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoRyuhoHojinZei_3.Location = New System.Drawing.Point(214, 225)
        Me.lblChihoRyuhoHojinZei_3.Name = "lblChihoRyuhoHojinZei_3"
        Me.lblChihoRyuhoHojinZei_3.Size = New System.Drawing.Size(21, 38)
        Me.lblChihoRyuhoHojinZei_3.TabIndex = 736
        Me.lblChihoRyuhoHojinZei_3.Text = "33"
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblChihoShotokuHojinZei_3.Appearance = Appearance16
        Me.lblChihoShotokuHojinZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShotokuHojinZei_3.Location = New System.Drawing.Point(214, 264)
        Me.lblChihoShotokuHojinZei_3.Name = "lblChihoShotokuHojinZei_3"
        Me.lblChihoShotokuHojinZei_3.Size = New System.Drawing.Size(21, 38)
        Me.lblChihoShotokuHojinZei_3.TabIndex = 737
        Me.lblChihoShotokuHojinZei_3.Text = "34"
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblChihoForeignZei_3.Appearance = Appearance17
        Me.lblChihoForeignZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoForeignZei_3.Location = New System.Drawing.Point(214, 407)
        Me.lblChihoForeignZei_3.Name = "lblChihoForeignZei_3"
        Me.lblChihoForeignZei_3.Size = New System.Drawing.Size(21, 38)
        Me.lblChihoForeignZei_3.TabIndex = 738
        Me.lblChihoForeignZei_3.Text = "37"
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblChihoSashihikiHojinZei_3.Appearance = Appearance18
        Me.lblChihoSashihikiHojinZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoSashihikiHojinZei_3.Location = New System.Drawing.Point(214, 457)
        Me.lblChihoSashihikiHojinZei_3.Name = "lblChihoSashihikiHojinZei_3"
        Me.lblChihoSashihikiHojinZei_3.Size = New System.Drawing.Size(21, 38)
        Me.lblChihoSashihikiHojinZei_3.TabIndex = 740
        Me.lblChihoSashihikiHojinZei_3.Text = "38"
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblChihoChukanHojinZei_2.Appearance = Appearance19
        Me.lblChihoChukanHojinZei_2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChukanHojinZei_2.Location = New System.Drawing.Point(214, 506)
        Me.lblChihoChukanHojinZei_2.Name = "lblChihoChukanHojinZei_2"
        Me.lblChihoChukanHojinZei_2.Size = New System.Drawing.Size(21, 38)
        Me.lblChihoChukanHojinZei_2.TabIndex = 741
        Me.lblChihoChukanHojinZei_2.Text = "39"
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblChihoKakuteiHojinZei_9.Appearance = Appearance20
        Me.lblChihoKakuteiHojinZei_9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKakuteiHojinZei_9.Location = New System.Drawing.Point(214, 555)
        Me.lblChihoKakuteiHojinZei_9.Name = "lblChihoKakuteiHojinZei_9"
        Me.lblChihoKakuteiHojinZei_9.Size = New System.Drawing.Size(21, 38)
        Me.lblChihoKakuteiHojinZei_9.TabIndex = 742
        Me.lblChihoKakuteiHojinZei_9.Text = "40"
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblChihoKakuteiHojinZei_8.Appearance = Appearance21
        Me.lblChihoKakuteiHojinZei_8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoKakuteiHojinZei_8.Font = New System.Drawing.Font("NSimSun", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChihoKakuteiHojinZei_8.Location = New System.Drawing.Point(193, 558)
        Me.lblChihoKakuteiHojinZei_8.Name = "lblChihoKakuteiHojinZei_8"
        Me.lblChihoKakuteiHojinZei_8.Size = New System.Drawing.Size(41, 41)
        Me.lblChihoKakuteiHojinZei_8.TabIndex = 699
        Me.lblChihoKakuteiHojinZei_8.Text = "）"
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.LocalWithholdingTaxLabel3.Appearance = Appearance22
        Me.LocalWithholdingTaxLabel3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LocalWithholdingTaxLabel3.Location = New System.Drawing.Point(585, 151)
        Me.LocalWithholdingTaxLabel3.Name = "lblChihoKampuZei_3"
        Me.LocalWithholdingTaxLabel3.Size = New System.Drawing.Size(21, 74)
        Me.LocalWithholdingTaxLabel3.TabIndex = 84
        Me.LocalWithholdingTaxLabel3.Text = "43"
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblChihoShuseiNofuZeiTenki_3.Appearance = Appearance23
        Me.lblChihoShuseiNofuZeiTenki_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShuseiNofuZeiTenki_3.Location = New System.Drawing.Point(585, 227)
        Me.lblChihoShuseiNofuZeiTenki_3.Name = "lblChihoShuseiNofuZeiTenki_3"
        Me.lblChihoShuseiNofuZeiTenki_3.Size = New System.Drawing.Size(21, 75)
        Me.lblChihoShuseiNofuZeiTenki_3.TabIndex = 746
        Me.lblChihoShuseiNofuZeiTenki_3.Text = "44"
        '
        'txtChihoKampuZei
        '
        Me.txtChihoKampuZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoKampuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoKampuZei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtChihoKampuZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoKampuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoKampuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoKampuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoKampuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoKampuZei.Location = New System.Drawing.Point(611, 185)
        Me.txtChihoKampuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoKampuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoKampuZei.Name = "txtChihoKampuZei"
        Me.txtChihoKampuZei.ReadOnly = True
        Me.txtChihoKampuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoKampuZei.Size = New System.Drawing.Size(126, 21)
        Me.txtChihoKampuZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoKampuZei.TabIndex = 15
        Me.txtChihoKampuZei.TabStop = False
        Me.txtChihoKampuZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Far
        Me.txtChihoKampuZei.Value = Nothing
        '
        'lblChihoKasoKeiriKojoZei_2
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblChihoKasoKeiriKojoZei_2.Appearance = Appearance24
        Me.lblChihoKasoKeiriKojoZei_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKasoKeiriKojoZei_2.JustifyFull = True
        Me.lblChihoKasoKeiriKojoZei_2.JustifyPaddingLeft = 1
        Me.lblChihoKasoKeiriKojoZei_2.JustifyPaddingRight = 1
        Me.lblChihoKasoKeiriKojoZei_2.Location = New System.Drawing.Point(34, 375)
        Me.lblChihoKasoKeiriKojoZei_2.Name = "lblChihoKasoKeiriKojoZei_2"
        Me.lblChihoKasoKeiriKojoZei_2.Size = New System.Drawing.Size(181, 15)
        Me.lblChihoKasoKeiriKojoZei_2.TabIndex = 983
        Me.lblChihoKasoKeiriKojoZei_2.Text = "更生に伴う控除地方法人税額"
        '
        'lblChihoKasoKeiriKojoZei_1
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblChihoKasoKeiriKojoZei_1.Appearance = Appearance25
        Me.lblChihoKasoKeiriKojoZei_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKasoKeiriKojoZei_1.JustifyFull = True
        Me.lblChihoKasoKeiriKojoZei_1.JustifyPaddingLeft = 1
        Me.lblChihoKasoKeiriKojoZei_1.JustifyPaddingRight = 1
        Me.lblChihoKasoKeiriKojoZei_1.Location = New System.Drawing.Point(34, 363)
        Me.lblChihoKasoKeiriKojoZei_1.Name = "lblChihoKasoKeiriKojoZei_1"
        Me.lblChihoKasoKeiriKojoZei_1.Size = New System.Drawing.Size(181, 15)
        Me.lblChihoKasoKeiriKojoZei_1.TabIndex = 982
        Me.lblChihoKasoKeiriKojoZei_1.Text = "仮装経理に基づく過大申告の"
        '
        'lblChihoForeignShotokuKojoGaku_4
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblChihoForeignShotokuKojoGaku_4.Appearance = Appearance26
        Me.lblChihoForeignShotokuKojoGaku_4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoForeignShotokuKojoGaku_4.Location = New System.Drawing.Point(214, 309)
        Me.lblChihoForeignShotokuKojoGaku_4.Name = "lblChihoForeignShotokuKojoGaku_4"
        Me.lblChihoForeignShotokuKojoGaku_4.Size = New System.Drawing.Size(21, 38)
        Me.lblChihoForeignShotokuKojoGaku_4.TabIndex = 980
        Me.lblChihoForeignShotokuKojoGaku_4.Text = "35"
        '
        'lblChihoKasoKeiriKojoZei_3
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblChihoKasoKeiriKojoZei_3.Appearance = Appearance27
        Me.lblChihoKasoKeiriKojoZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKasoKeiriKojoZei_3.Location = New System.Drawing.Point(214, 357)
        Me.lblChihoKasoKeiriKojoZei_3.Name = "lblChihoKasoKeiriKojoZei_3"
        Me.lblChihoKasoKeiriKojoZei_3.Size = New System.Drawing.Size(21, 38)
        Me.lblChihoKasoKeiriKojoZei_3.TabIndex = 981
        Me.lblChihoKasoKeiriKojoZei_3.Text = "36"
        '
        'lblChihoZeiKojoChokaGakuNo
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblChihoZeiKojoChokaGakuNo.Appearance = Appearance28
        Me.lblChihoZeiKojoChokaGakuNo.AutoSize = True
        Me.lblChihoZeiKojoChokaGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoZeiKojoChokaGakuNo.Location = New System.Drawing.Point(214, 198)
        Me.lblChihoZeiKojoChokaGakuNo.Name = "lblChihoZeiKojoChokaGakuNo"
        Me.lblChihoZeiKojoChokaGakuNo.Size = New System.Drawing.Size(21, 17)
        Me.lblChihoZeiKojoChokaGakuNo.TabIndex = 991
        Me.lblChihoZeiKojoChokaGakuNo.Text = "32"
        '
        'lblChihoForeignZeiKampuZeiNo
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblChihoForeignZeiKampuZeiNo.Appearance = Appearance29
        Me.lblChihoForeignZeiKampuZeiNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoForeignZeiKampuZeiNo.Location = New System.Drawing.Point(585, 3)
        Me.lblChihoForeignZeiKampuZeiNo.Name = "lblChihoForeignZeiKampuZeiNo"
        Me.lblChihoForeignZeiKampuZeiNo.Size = New System.Drawing.Size(21, 72)
        Me.lblChihoForeignZeiKampuZeiNo.TabIndex = 996
        Me.lblChihoForeignZeiKampuZeiNo.Text = "41"
        '
        'lblChihoChukanNofuGakuNo
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblChihoChukanNofuGakuNo.Appearance = Appearance30
        Me.lblChihoChukanNofuGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChukanNofuGakuNo.Location = New System.Drawing.Point(585, 76)
        Me.lblChihoChukanNofuGakuNo.Name = "lblChihoChukanNofuGakuNo"
        Me.lblChihoChukanNofuGakuNo.Size = New System.Drawing.Size(21, 74)
        Me.lblChihoChukanNofuGakuNo.TabIndex = 999
        Me.lblChihoChukanNofuGakuNo.Text = "42"
        '
        'pnlHojinZei
        '
        Me.pnlHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHojinZei.Controls.Add(Me.lblShuseiNofuZeiTenki_0)
        Me.pnlHojinZei.Controls.Add(Me.txtYokukiKurikoshiKesson)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine109)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine53)
        Me.pnlHojinZei.Controls.Add(Me.lblCalcShinkokushoHojinZeigaku)
        Me.pnlHojinZei.Controls.Add(Me.txtKasoKeiriKojoZei)
        Me.pnlHojinZei.Controls.Add(Me.txtForeignShotokuKojoGaku)
        Me.pnlHojinZei.Controls.Add(Me.lblKasoKeiriKojoZei_1)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine40)
        Me.pnlHojinZei.Controls.Add(Me.lblForeignShotokuKojoGaku_3)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine140)
        Me.pnlHojinZei.Controls.Add(Me.lblKazeiRyuhoZei_2_2)
        Me.pnlHojinZei.Controls.Add(Me.lblKazeiRyuhoGaku_2_2)
        Me.pnlHojinZei.Controls.Add(Me.txtForeignZei)
        Me.pnlHojinZei.Controls.Add(Me.txtChukanHojinZei)
        Me.pnlHojinZei.Controls.Add(Me.lblYokukiKurikoshiKesson_1)
        Me.pnlHojinZei.Controls.Add(Me.lblYokukiKurikoshiKesson_2)
        Me.pnlHojinZei.Controls.Add(Me.lblShinkokuKampuGaku)
        Me.pnlHojinZei.Controls.Add(Me.lblKakuteiHojinZei_3)
        Me.pnlHojinZei.Controls.Add(Me.lblKakuteiHojinZei_7)
        Me.pnlHojinZei.Controls.Add(Me.lblKakuteiHojinZei_6)
        Me.pnlHojinZei.Controls.Add(Me.lblKakuteiHojinZei_5)
        Me.pnlHojinZei.Controls.Add(Me.lblKakuteiHojinZei_2)
        Me.pnlHojinZei.Controls.Add(Me.lblKakuteiHojinZei_1)
        Me.pnlHojinZei.Controls.Add(Me.lblKessonTokiKojoGaku_1)
        Me.pnlHojinZei.Controls.Add(Me.txtShuseiNofuZeiTenki)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuGaku_2)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuGaku_1)
        Me.pnlHojinZei.Controls.Add(Me.lblHojinZei_3)
        Me.pnlHojinZei.Controls.Add(Me.lblHojinZei_2)
        Me.pnlHojinZei.Controls.Add(Me.lblHojinZei_1)
        Me.pnlHojinZei.Controls.Add(Me.lblHojinZeiSpecialKojo_3)
        Me.pnlHojinZei.Controls.Add(Me.lblZeiKojoChokaGakuNo)
        Me.pnlHojinZei.Controls.Add(Me.lblKazeiTochiRiekiGaku_2)
        Me.pnlHojinZei.Controls.Add(Me.lblKazeiTochiRiekiGaku_1)
        Me.pnlHojinZei.Controls.Add(Me.lblKazeiTochiRiekiZei_3)
        Me.pnlHojinZei.Controls.Add(Me.lblKazeiTochiRiekiZei_2)
        Me.pnlHojinZei.Controls.Add(Me.lblKazeiTochiRiekiZei_1)
        Me.pnlHojinZei.Controls.Add(Me.lblRyuhoKin)
        Me.pnlHojinZei.Controls.Add(Me.lblKazeiRyuhoGaku_3)
        Me.pnlHojinZei.Controls.Add(Me.lblKazeiRyuhoGaku_1)
        Me.pnlHojinZei.Controls.Add(Me.lblKazeiRyuhoZei_3)
        Me.pnlHojinZei.Controls.Add(Me.lblKazeiRyuhoZei_1)
        Me.pnlHojinZei.Controls.Add(Me.lblHojinZeiTotal_2)
        Me.pnlHojinZei.Controls.Add(Me.lblHojinZeiTotal_1)
        Me.pnlHojinZei.Controls.Add(Me.lblKojoZei_1)
        Me.pnlHojinZei.Controls.Add(Me.lblSashihikiShotokuZei_2)
        Me.pnlHojinZei.Controls.Add(Me.lblSashihikiShotokuZei_1)
        Me.pnlHojinZei.Controls.Add(Me.lblChukanHojinZei_1)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine60)
        Me.pnlHojinZei.Controls.Add(Me.lblCalcKojoZeigaku)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine54)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine47)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuGaku_3)
        Me.pnlHojinZei.Controls.Add(Me.txtShotokuZeiKampuGaku)
        Me.pnlHojinZei.Controls.Add(Me.txtKampuSeikyuZeiSoto)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine74)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine19)
        Me.pnlHojinZei.Controls.Add(Me.txtHojinZeiSpecialKojo)
        Me.pnlHojinZei.Controls.Add(Me.txtShotokuNonKojoGaku)
        Me.pnlHojinZei.Controls.Add(Me.txtShotokuKojoGaku)
        Me.pnlHojinZei.Controls.Add(Me.txtShotokuZeiTotal)
        Me.pnlHojinZei.Controls.Add(Me.txtShotokuZei)
        Me.pnlHojinZei.Controls.Add(Me.txtKakuteiHojinZei)
        Me.pnlHojinZei.Controls.Add(Me.txtSashihikiShotokuZei)
        Me.pnlHojinZei.Controls.Add(Me.txtKojoZei)
        Me.pnlHojinZei.Controls.Add(Me.txtHojinZeiTotal)
        Me.pnlHojinZei.Controls.Add(Me.txtKazeiRyuhoZei)
        Me.pnlHojinZei.Controls.Add(Me.txtKazeiRyuhoGaku)
        Me.pnlHojinZei.Controls.Add(Me.txtKazeiTochiRiekiZei)
        Me.pnlHojinZei.Controls.Add(Me.txtHojinZei)
        Me.pnlHojinZei.Controls.Add(Me.txtShotokuGaku)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine20)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine102)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine100)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine104)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine73)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine72)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine70)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine69)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine67)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine66)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine22)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine62)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine64)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine65)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine75)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine101)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine133)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine134)
        Me.pnlHojinZei.Controls.Add(Me.lblTani2)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine135)
        Me.pnlHojinZei.Controls.Add(Me.lblTochiRiekiGaku_2)
        Me.pnlHojinZei.Controls.Add(Me.lblTochiRiekiGaku_1)
        Me.pnlHojinZei.Controls.Add(Me.txtHojinZeiTotalSoto)
        Me.pnlHojinZei.Controls.Add(Me.txtKazeiTochiRiekiGaku)
        Me.pnlHojinZei.Controls.Add(Me.txtKessonTokiKojoGaku)
        Me.pnlHojinZei.Controls.Add(Me.txtShuseiNofuZeiTenkiSoto)
        Me.pnlHojinZei.Controls.Add(Me.txtKampuTotal)
        Me.pnlHojinZei.Controls.Add(Me.txtKampuTotalSoto)
        Me.pnlHojinZei.Controls.Add(Me.txtChukanNofuGaku)
        Me.pnlHojinZei.Controls.Add(Me.lblShuseiNofuZeiTenki_4)
        Me.pnlHojinZei.Controls.Add(Me.lblKampuTotal_4)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine55)
        Me.pnlHojinZei.Controls.Add(Me.lblKampuSeikyuZei_4)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine56)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine89)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine88)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine57)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine76)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine58)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine78)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine24)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine10)
        Me.pnlHojinZei.Controls.Add(Me.JalnorexLine110)
        Me.pnlHojinZei.Controls.Add(Me.lblTani3)
        Me.pnlHojinZei.Controls.Add(Me.txtKampuSeikyuZei)
        Me.pnlHojinZei.Controls.Add(Me.lblYokukiKurikoshiKesson_3)
        Me.pnlHojinZei.Controls.Add(Me.lblKessonTokiKojoGaku_3)
        Me.pnlHojinZei.Controls.Add(Me.lblShuseiNofuZeiTenki_3)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuZei_2)
        Me.pnlHojinZei.Controls.Add(Me.lblForeignZei_3)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuZeiTotal_3)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuKojoGaku_3)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuNonKojoGaku_3)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuZeiKampuGaku_3)
        Me.pnlHojinZei.Controls.Add(Me.lblChukanNofuGaku_3)
        Me.pnlHojinZei.Controls.Add(Me.lblKampuSeikyuZei_3)
        Me.pnlHojinZei.Controls.Add(Me.lblKakuteiHojinZei_9)
        Me.pnlHojinZei.Controls.Add(Me.lblChukanHojinZei_2)
        Me.pnlHojinZei.Controls.Add(Me.lblSashihikiShotokuZei_3)
        Me.pnlHojinZei.Controls.Add(Me.lblKojoZei_2)
        Me.pnlHojinZei.Controls.Add(Me.lblKojoZei_3)
        Me.pnlHojinZei.Controls.Add(Me.lblHojinZeiTotal_3)
        Me.pnlHojinZei.Controls.Add(Me.lblKampuTotal_3)
        Me.pnlHojinZei.Controls.Add(Me.lblKakuteiHojinZei_8)
        Me.pnlHojinZei.Controls.Add(Me.lblKakuteiHojinZei_4)
        Me.pnlHojinZei.Controls.Add(Me.lblForeignShotokuKojoGaku_2)
        Me.pnlHojinZei.Controls.Add(Me.lblForeignShotokuKojoGaku_1)
        Me.pnlHojinZei.Controls.Add(Me.lblKasoKeiriKojoZei_2)
        Me.pnlHojinZei.Controls.Add(Me.lblForeignShotokuKojoGaku_4)
        Me.pnlHojinZei.Controls.Add(Me.lblKasoKeiriKojoZei_3)
        Me.pnlHojinZei.Controls.Add(Me.lblShuseiNofuZeiTenki_2_1)
        Me.pnlHojinZei.Controls.Add(Me.lblShuseiNofuZeiTenki_1)
        Me.pnlHojinZei.Controls.Add(Me.lblShuseiNofuZeiTenki_2)
        Me.pnlHojinZei.Controls.Add(Me.lblKampuTotal_2)
        Me.pnlHojinZei.Controls.Add(Me.lblKampuTotal_1)
        Me.pnlHojinZei.Controls.Add(Me.lblKampuSeikyuZei_1)
        Me.pnlHojinZei.Controls.Add(Me.lblKampuSeikyuZei_2)
        Me.pnlHojinZei.Controls.Add(Me.lblChukanNofuGaku_2)
        Me.pnlHojinZei.Controls.Add(Me.lblChukanNofuGaku_1)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuZeiKampuGaku_2)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuZeiKampuGaku_1)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuNonKojoGaku_2)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuNonKojoGaku_1)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuKojoGaku_2)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuKojoGaku_1)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuZeiTotal_2)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuZeiTotal_1)
        Me.pnlHojinZei.Controls.Add(Me.lblForeignZei_1)
        Me.pnlHojinZei.Controls.Add(Me.lblShotokuZei_1)
        Me.pnlHojinZei.Controls.Add(Me.lblHojinZeiSpecialKojo_2)
        Me.pnlHojinZei.Controls.Add(Me.lblHojinZeiSpecialKojo_1)
        Me.pnlHojinZei.Controls.Add(Me.lblZeiKojoChokaGaku)
        Me.pnlHojinZei.Location = New System.Drawing.Point(34, 463)
        Me.pnlHojinZei.Name = "pnlHojinZei"
        Me.pnlHojinZei.Size = New System.Drawing.Size(755, 570)
        Me.pnlHojinZei.TabIndex = 3
        '
        'lblShuseiNofuZeiTenki_0
        '
        Appearance31.TextVAlignAsString = "Bottom"
        Me.lblShuseiNofuZeiTenki_0.Appearance = Appearance31
        Me.lblShuseiNofuZeiTenki_0.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiNofuZeiTenki_0.JustifyFull = True
        Me.lblShuseiNofuZeiTenki_0.JustifyPaddingLeft = 1
        Me.lblShuseiNofuZeiTenki_0.JustifyPaddingRight = 1
        Me.lblShuseiNofuZeiTenki_0.Location = New System.Drawing.Point(386, 362)
        Me.lblShuseiNofuZeiTenki_0.Name = "lblShuseiNofuZeiTenki_0"
        Me.lblShuseiNofuZeiTenki_0.Size = New System.Drawing.Size(200, 15)
        Me.lblShuseiNofuZeiTenki_0.TabIndex = 992
        Me.lblShuseiNofuZeiTenki_0.Text = "この申告が修正申告である場合の"
        '
        'txtYokukiKurikoshiKesson
        '
        Me.txtYokukiKurikoshiKesson.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtYokukiKurikoshiKesson.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiKesson.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtYokukiKurikoshiKesson.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiKesson.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiKesson.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiKesson.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiKesson.Location = New System.Drawing.Point(612, 522)
        Me.txtYokukiKurikoshiKesson.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiKesson.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiKesson.Name = "txtYokukiKurikoshiKesson"
        Me.txtYokukiKurikoshiKesson.ReadOnly = True
        Me.txtYokukiKurikoshiKesson.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokukiKurikoshiKesson.Size = New System.Drawing.Size(126, 22)
        Me.txtYokukiKurikoshiKesson.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiKesson.TabIndex = 34
        Me.txtYokukiKurikoshiKesson.TextVAlign = GrapeCity.Win.Input.AlignVertical.Far
        Me.txtYokukiKurikoshiKesson.Value = Nothing
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine109.Location = New System.Drawing.Point(742, 2)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(1, 567)
        Me.JalnorexLine109.TabIndex = 984
        Me.JalnorexLine109.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine53.Location = New System.Drawing.Point(372, 2)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1, 567)
        Me.JalnorexLine53.TabIndex = 983
        Me.JalnorexLine53.TabStop = False
        '
        'lblCalcShinkokushoHojinZeigaku
        '
        Me.lblCalcShinkokushoHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCalcShinkokushoHojinZeigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblCalcShinkokushoHojinZeigaku.IsVertical = True
        Me.lblCalcShinkokushoHojinZeigaku.Location = New System.Drawing.Point(1, 3)
        Me.lblCalcShinkokushoHojinZeigaku.Name = "lblCalcShinkokushoHojinZeigaku"
        Me.lblCalcShinkokushoHojinZeigaku.Size = New System.Drawing.Size(24, 564)
        Me.lblCalcShinkokushoHojinZeigaku.TabIndex = 980
        Me.lblCalcShinkokushoHojinZeigaku.TabStop = False
        Me.lblCalcShinkokushoHojinZeigaku.Text = "こ の 申 告 書 に よ る 法 人 税 額 の 計 算"
        Me.lblCalcShinkokushoHojinZeigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKasoKeiriKojoZei
        '
        Me.txtKasoKeiriKojoZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasoKeiriKojoZei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKasoKeiriKojoZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriKojoZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriKojoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasoKeiriKojoZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
    End Sub

End Class
