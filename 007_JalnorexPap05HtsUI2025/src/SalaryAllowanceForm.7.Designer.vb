Partial Class frmHtsB06x24
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance430 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance276 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance427 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance428 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance429 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance431 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance432 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance433 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance434 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance435 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance436 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKimatsujugyoinSu
        '
        Me.txtKimatsujugyoinSu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsujugyoinSu.TabIndex = 1
        Me.txtKimatsujugyoinSu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKimatsujugyoinSu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKimatsujugyoinSu.Value = Nothing
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.HorizonalDotted
        Me.JalnorexLine49.Location = New System.Drawing.Point(1, 44)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(409, 1)
        Me.JalnorexLine49.TabIndex = 2153
        Me.JalnorexLine49.TabStop = False
        '
        'lblKimatsujugyoinSuNin
        '
        Me.lblKimatsujugyoinSuNin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance430.TextHAlignAsString = "Center"
        Appearance430.TextVAlignAsString = "Middle"
        Me.lblKimatsujugyoinSuNin.Appearance = Appearance430
        Me.lblKimatsujugyoinSuNin.AutoSize = True
        Me.lblKimatsujugyoinSuNin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsujugyoinSuNin.Location = New System.Drawing.Point(387, 47)
        Me.lblKimatsujugyoinSuNin.Name = "lblKimatsujugyoinSuNin"
        Me.lblKimatsujugyoinSuNin.Size = New System.Drawing.Size(21, 17)
        Me.lblKimatsujugyoinSuNin.TabIndex = 2152
        Me.lblKimatsujugyoinSuNin.Text = "人"
        '
        'txtKimatsuShihonkinGaku
        '
        Me.txtKimatsuShihonkinGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonkinGaku.CalculateValue = 0D
        Me.txtKimatsuShihonkinGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKimatsuShihonkinGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonkinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonkinGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonkinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonkinGaku.Location = New System.Drawing.Point(277, 21)
        Me.txtKimatsuShihonkinGaku.MaxValue = 99999999999D
        Me.txtKimatsuShihonkinGaku.MinValue = -99999999999D
        Me.txtKimatsuShihonkinGaku.Name = "txtKimatsuShihonkinGaku"
        Me.txtKimatsuShihonkinGaku.ReadOnly = True
        Me.txtKimatsuShihonkinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuShihonkinGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKimatsuShihonkinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonkinGaku.TabIndex = 0
        Me.txtKimatsuShihonkinGaku.TabStop = False
        Me.txtKimatsuShihonkinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKimatsuShihonkinGaku.Value = Nothing
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine69.Location = New System.Drawing.Point(270, 1)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(1, 92)
        Me.JalnorexLine69.TabIndex = 1237
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Framework.UI.JalnorexLine.LineTypes.HorizonalDotted
        Me.JalnorexLine72.Location = New System.Drawing.Point(1, 88)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(409, 1)
        Me.JalnorexLine72.TabIndex = 1246
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine73.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine73.LineWidth = 2
        Me.JalnorexLine73.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(2, 85)
        Me.JalnorexLine73.TabIndex = 1279
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine74.LineType = Framework.UI.JalnorexLine.LineTypes.HorizonalDotted
        Me.JalnorexLine74.LineWidth = 2
        Me.JalnorexLine74.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(409, 2)
        Me.JalnorexLine74.TabIndex = 1278
        Me.JalnorexLine74.TabStop = False
        '
        'lblKimatsuShihonkinGaku
        '
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonkinGaku.Appearance = Appearance96
        Me.lblKimatsuShihonkinGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKimatsuShihonkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonkinGaku.JustifyFull = True
        Me.lblKimatsuShihonkinGaku.JustifyPaddingLeft = 1
        Me.lblKimatsuShihonkinGaku.JustifyPaddingRight = 1
        Me.lblKimatsuShihonkinGaku.Location = New System.Drawing.Point(4, 8)
        Me.lblKimatsuShihonkinGaku.Name = "lblKimatsuShihonkinGaku"
        Me.lblKimatsuShihonkinGaku.Size = New System.Drawing.Size(242, 36)
        Me.lblKimatsuShihonkinGaku.TabIndex = 0
        Me.lblKimatsuShihonkinGaku.Text = "期末現在の資本金の額又は出資金の額"
        '
        'lblKimatsuShihonkinGakuYen
        '
        Me.lblKimatsuShihonkinGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance212.TextHAlignAsString = "Center"
        Appearance212.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonkinGakuYen.Appearance = Appearance212
        Me.lblKimatsuShihonkinGakuYen.AutoSize = True
        Me.lblKimatsuShihonkinGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonkinGakuYen.Location = New System.Drawing.Point(387, 3)
        Me.lblKimatsuShihonkinGakuYen.Name = "lblKimatsuShihonkinGakuYen"
        Me.lblKimatsuShihonkinGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblKimatsuShihonkinGakuYen.TabIndex = 0
        Me.lblKimatsuShihonkinGakuYen.Text = "円"
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine75.LineType = Framework.UI.JalnorexLine.LineTypes.HorizonalDotted
        Me.JalnorexLine75.Location = New System.Drawing.Point(0, 87)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(409, 1)
        Me.JalnorexLine75.TabIndex = 1253
        Me.JalnorexLine75.TabStop = False
        '
        'lblKimatsuShihonkinGakuNo
        '
        Appearance276.TextHAlignAsString = "Center"
        Appearance276.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonkinGakuNo.Appearance = Appearance276
        Me.lblKimatsuShihonkinGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonkinGakuNo.Location = New System.Drawing.Point(250, 8)
        Me.lblKimatsuShihonkinGakuNo.Name = "lblKimatsuShihonkinGakuNo"
        Me.lblKimatsuShihonkinGakuNo.Size = New System.Drawing.Size(20, 36)
        Me.lblKimatsuShihonkinGakuNo.TabIndex = 0
        Me.lblKimatsuShihonkinGakuNo.Text = "1"
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine76.Location = New System.Drawing.Point(248, 1)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(1, 92)
        Me.JalnorexLine76.TabIndex = 1238
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine77.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine77.Location = New System.Drawing.Point(409, 0)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(1, 88)
        Me.JalnorexLine77.TabIndex = 1235
        Me.JalnorexLine77.TabStop = False
        '
        'pnlMiddleLeft
        '
        Me.pnlMiddleLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMiddleLeft.Controls.Add(Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine7)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine47)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine43)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate3)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine64)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRateNo)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine44)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiGakuYen)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.txtKeizokuKoyoshaKyuyoShikyuGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.linlblKyoikuKunrenhiZokaRate)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiZokaRate3)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKojoTaishoKyuyoZokaGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiZokaRate2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiZokaRate1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiZokaRate4)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiZokaGaku3)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKojoTaishoKyuyoZokaGakuYen)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiZokaGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiZokaGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblHikakuKyoikuKunrenhiGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblHikakuKyoikuKunrenhiGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.txtKyoikuKunrenhiZokaRate)
        Me.pnlMiddleLeft.Controls.Add(Me.txtKyoikuKunrenhiZokaGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.txtHikakuKyoikuKunrenhiGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.txtKyoikuKunrenhiGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiZokaRateNo)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiZokaGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.lblHikakuKyoikuKunrenhiGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKyoikuKunrenhiCalc)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine20)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine14)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine13)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine3)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.txtKoyoshaKyuyoGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiKoyoshaKyuyoGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.txtKoyoshaKyuyoShikyuZokaGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiKoyoshaKyuyoGakuYen)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine52)
        Me.pnlMiddleLeft.Controls.Add(Me.txtKojoTaishoKyuyoZokaGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine45)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaGaku3)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine46)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaKojoGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.linlblKeizokuKoyoshaKyuyoShikyuZokaRate)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaKojoGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKojoTaishoKyuyoZokaGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKojoTaishoKyuyoZokaGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine27)
        Me.pnlMiddleLeft.Controls.Add(Me.txtKoyoshaKyuyoShikyuZokaKojoGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine26)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine25)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine4)
        Me.pnlMiddleLeft.Controls.Add(Me.linKoyoshaKyuyoShikyuZokaRate)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaRate1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.txtKoyoshaKyuyoShikyuZokaRate)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine70)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine62)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine61)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine37)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine12)
        Me.pnlMiddleLeft.Controls.Add(Me.txtShikyuZokaKoyoshaKyuyoZokaGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiHikakuKoyoshaKyuyoGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.txtChoseiHikakuKoyoshaKyuyoGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.txtChoseiKoyoshaKyuyoGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiKoyoshaKyuyoGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblShikyuZokaKoyoshaKyuyoZokaGaku3)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine39)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiHikakuKoyoshaKyuyoGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiKoyoshaKyuyoGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiKoyoshaKyuyoShikyuZokaGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.lblShikyuZokaKoyoshaKyuyoZokaGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblShikyuZokaKoyoshaKyuyoZokaGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblShikyuZokaKoyoshaKyuyoZokaGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.lblHikakuKoyoShaKyuyoGaku1)
        Me.pnlMiddleLeft.Controls.Add(Me.txtHikakuKoyoShaKyuyoGaku)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoGakuYen)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiHikakuKoyoshaKyuyoGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaRateNo)
        Me.pnlMiddleLeft.Controls.Add(Me.lblHikakuKoyoShaKyuyoGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine11)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoGakuNo)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine8)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaRateNo)
        Me.pnlMiddleLeft.Controls.Add(Me.JalnorexLine6)
        Me.pnlMiddleLeft.Controls.Add(Me.lblHikakuKoyoShaKyuyoGaku2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiKoyoshaKyuyoCalc2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblChoseiKoyoshaKyuyoCalc1)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaRate4)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaRate3)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKoyoshaKyuyoShikyuZokaRate2)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuCalc)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1)
        Me.pnlMiddleLeft.Controls.Add(Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate)
        Me.pnlMiddleLeft.Controls.Add(Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate4)
        Me.pnlMiddleLeft.Location = New System.Drawing.Point(1, 121)
        Me.pnlMiddleLeft.Name = "pnlMiddleLeft"
        Me.pnlMiddleLeft.Size = New System.Drawing.Size(410, 1425)
        Me.pnlMiddleLeft.TabIndex = 4
        '
        'txtKoyoshaKyuyoHiKyoikuKunrenhiRate
        '
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.CalculateValue = 0D
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.Location = New System.Drawing.Point(277, 1151)
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.MaxValue = 999.99999D
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.MinValue = -999.99999D
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.Name = "txtKoyoshaKyuyoHiKyoikuKunrenhiRate"
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.ReadOnly = True
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.TabIndex = 19
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate.Value = Nothing
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine7.Location = New System.Drawing.Point(270, 1)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 1423)
        Me.JalnorexLine7.TabIndex = 1237
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.HorizonalDotted
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 1198)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine47.TabIndex = 2192
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.HorizonalDotted
        Me.JalnorexLine43.Location = New System.Drawing.Point(121, 1172)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(30, 1)
        Me.JalnorexLine43.TabIndex = 2191
        Me.JalnorexLine43.TabStop = False
        '
        'lblKoyoshaKyuyoHiKyoikuKunrenhiRate3
        '
        Appearance427.TextHAlignAsString = "Center"
        Appearance427.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate3.Appearance = Appearance427
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate3.JustifyPaddingLeft = 1
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate3.JustifyPaddingRight = 1
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate3.Location = New System.Drawing.Point(116, 1175)
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate3.Name = "lblKoyoshaKyuyoHiKyoikuKunrenhiRate3"
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate3.Size = New System.Drawing.Size(40, 15)
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate3.TabIndex = 2188
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate3.Text = "(4)"
        '
        'lblKoyoshaKyuyoHiKyoikuKunrenhiRate2
        '
        Appearance428.TextHAlignAsString = "Center"
        Appearance428.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate2.Appearance = Appearance428
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate2.JustifyPaddingLeft = 1
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate2.JustifyPaddingRight = 1
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate2.Location = New System.Drawing.Point(116, 1158)
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate2.Name = "lblKoyoshaKyuyoHiKyoikuKunrenhiRate2"
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate2.Size = New System.Drawing.Size(40, 15)
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate2.TabIndex = 2189
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate2.Text = "(15)"
        '
        'lblKoyoshaKyuyoHiKyoikuKunrenhiRate1
        '
        Appearance429.TextVAlignAsString = "Bottom"
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1.Appearance = Appearance429
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1.JustifyFull = True
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1.JustifyPaddingLeft = 1
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1.JustifyPaddingRight = 1
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1.Location = New System.Drawing.Point(4, 1134)
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1.Name = "lblKoyoshaKyuyoHiKyoikuKunrenhiRate1"
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1.Size = New System.Drawing.Size(243, 20)
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1.TabIndex = 2190
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRate1.Text = "雇用者給与等支給額比教育訓練費割合"
        '
        'lblKoyoshaKyuyoHiKyoikuKunrenhiRateNo
        '
        Appearance431.TextHAlignAsString = "Center"
        Appearance431.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRateNo.Appearance = Appearance431
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRateNo.Location = New System.Drawing.Point(250, 1126)
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRateNo.Name = "lblKoyoshaKyuyoHiKyoikuKunrenhiRateNo"
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRateNo.Size = New System.Drawing.Size(20, 71)
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRateNo.TabIndex = 2187
        Me.lblKoyoshaKyuyoHiKyoikuKunrenhiRateNo.Text = "19"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.HorizonalDotted
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 1124)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine44.TabIndex = 2186
        Me.JalnorexLine44.TabStop = False
        '
        'lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3
        '
        Appearance432.TextHAlignAsString = "Left"
        Appearance432.TextVAlignAsString = "Top"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.Appearance = Appearance432
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.Location = New System.Drawing.Point(34, 651)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.Name = "lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.Size = New System.Drawing.Size(212, 20)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.TabIndex = 2184
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3.Text = "又は「19の③」)"
        '
        'lblKyoikuKunrenhiGakuYen
        '
        Me.lblKyoikuKunrenhiGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance433.TextHAlignAsString = "Center"
        Appearance433.TextVAlignAsString = "Middle"
        Me.lblKyoikuKunrenhiGakuYen.Appearance = Appearance433
        Me.lblKyoikuKunrenhiGakuYen.AutoSize = True
        Me.lblKyoikuKunrenhiGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoikuKunrenhiGakuYen.Location = New System.Drawing.Point(387, 829)
        Me.lblKyoikuKunrenhiGakuYen.Name = "lblKyoikuKunrenhiGakuYen"
        Me.lblKyoikuKunrenhiGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblKyoikuKunrenhiGakuYen.TabIndex = 2183
        Me.lblKyoikuKunrenhiGakuYen.Text = "円"
        '
        'lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2
        '
        Appearance434.TextHAlignAsString = "Left"
        Appearance434.TextVAlignAsString = "Top"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.Appearance = Appearance434
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.Location = New System.Drawing.Point(34, 632)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.Name = "lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.Size = New System.Drawing.Size(212, 20)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.TabIndex = 2181
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2.Text = "(別表六(二十四)付表一「19の②」"
        '
        'lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1
        '
        Appearance435.TextVAlignAsString = "Bottom"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.Appearance = Appearance435
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.JustifyFull = True
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.Location = New System.Drawing.Point(34, 603)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.Name = "lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.Size = New System.Drawing.Size(212, 24)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.TabIndex = 2182
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1.Text = "継続雇用者比較給与等支給額"
        '
        'lblKeizokuKoyoshaKyuyoShikyuGaku2
        '
        Appearance436.TextVAlignAsString = "Top"
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku2.Appearance = Appearance436
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku2.JustifyFull = True
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku2.Location = New System.Drawing.Point(34, 568)
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku2.Name = "lblKeizokuKoyoshaKyuyoShikyuGaku2"
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku2.Size = New System.Drawing.Size(212, 28)
        Me.lblKeizokuKoyoshaKyuyoShikyuGaku2.TabIndex = 2179
    End Sub

End Class
