Partial Class frmHtsB06x07
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoTekiyoYokenTitle1)
        Me.pnlTop.Controls.Add(Me.txtSangyoKyosoSpecialKojoHantei1)
        Me.pnlTop.Controls.Add(Me.JalnorexLine5)
        Me.pnlTop.Controls.Add(Me.lblSangyoKyosoSpecialKojoHantei1No)
        Me.pnlTop.Controls.Add(Me.lblSangyoKyosoSpecialKojoHantei14)
        Me.pnlTop.Controls.Add(Me.lblSangyoKyosoSpecialKojoHantei11)
        Me.pnlTop.Controls.Add(Me.txtKokunaiSetsubiToshiGaku)
        Me.pnlTop.Controls.Add(Me.JalnorexLine25)
        Me.pnlTop.Controls.Add(Me.JalnorexLine24)
        Me.pnlTop.Controls.Add(Me.JalnorexLine48)
        Me.pnlTop.Controls.Add(Me.txtKeizokuKoyoTekiyoYoken3)
        Me.pnlTop.Controls.Add(Me.txtKeizokuKoyoTekiyoYoken2)
        Me.pnlTop.Controls.Add(Me.txtKimatsujugyoinSu)
        Me.pnlTop.Controls.Add(Me.txtKimatsuShihonkinGaku)
        Me.pnlTop.Controls.Add(Me.txtKeizokuKoyoZokaRate)
        Me.pnlTop.Controls.Add(Me.txtKijunShotokuKingaku)
        Me.pnlTop.Controls.Add(Me.lblKimatsujugyoinNin)
        Me.pnlTop.Controls.Add(Me.lblKimatsuShihonkinGakuYen)
        Me.pnlTop.Controls.Add(Me.JalnorexLine54)
        Me.pnlTop.Controls.Add(Me.JalnorexLine53)
        Me.pnlTop.Controls.Add(Me.linKeizokuKoyoZokaRate)
        Me.pnlTop.Controls.Add(Me.lblZenJigyonendoKijunShotokuKingakuKei2)
        Me.pnlTop.Controls.Add(Me.lblZenJigyonendoKijunShotokuKingakuKei4)
        Me.pnlTop.Controls.Add(Me.txtKijunShotokuKingakuBunbo)
        Me.pnlTop.Controls.Add(Me.txtKijunShotokuKingakuBunshi)
        Me.pnlTop.Controls.Add(Me.lblKijunShotokuKingaku5)
        Me.pnlTop.Controls.Add(Me.lblKijunShotokuKingaku4)
        Me.pnlTop.Controls.Add(Me.lblKijunShotokuKingaku3)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoZokaRate4)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoZokaRate2)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoTekiyoYoken25)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoTekiyoYoken23)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoTekiyoYoken22)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoTekiyoYoken32)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoTekiyoYoken31)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoTekiyoYoken21)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoZokaRate1)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoTekiyoYoken3No)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoTekiyoYoken2No)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoZokaRateNo)
        Me.pnlTop.Controls.Add(Me.lblKimatsujugyoinSuNo)
        Me.pnlTop.Controls.Add(Me.lblKimatsujugyoinSu)
        Me.pnlTop.Controls.Add(Me.lblKimatsuShihonkinGaku)
        Me.pnlTop.Controls.Add(Me.JalnorexLine51)
        Me.pnlTop.Controls.Add(Me.JalnorexLine50)
        Me.pnlTop.Controls.Add(Me.JalnorexLine49)
        Me.pnlTop.Controls.Add(Me.lblKijunShotokuKingakuYen)
        Me.pnlTop.Controls.Add(Me.lblKokunaiSetsubiToshiGakuYen)
        Me.pnlTop.Controls.Add(Me.txtShotokuKingakuTekiyoYoken)
        Me.pnlTop.Controls.Add(Me.txtTokiShokyakuSogaku)
        Me.pnlTop.Controls.Add(Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku)
        Me.pnlTop.Controls.Add(Me.txtKeizokuKoyoKyuyoShikyuGaku)
        Me.pnlTop.Controls.Add(Me.lblShotokuKingakuTekiyoYoken)
        Me.pnlTop.Controls.Add(Me.lblKijunShotokuKingaku2)
        Me.pnlTop.Controls.Add(Me.lblZenJigyonendoKijunShotokuKingakuKei3)
        Me.pnlTop.Controls.Add(Me.txtZenJigyonendoKijunShotokuKingakuKei)
        Me.pnlTop.Controls.Add(Me.lblZenJigyonendoKijunShotokuKingakuKei1)
        Me.pnlTop.Controls.Add(Me.lblKijunShotokuKingaku1)
        Me.pnlTop.Controls.Add(Me.lblShotokuKingakuTekiyoYokenNo)
        Me.pnlTop.Controls.Add(Me.lblZenJigyonendoKijunShotokuKingakuKeiNo)
        Me.pnlTop.Controls.Add(Me.lblKijunShotokuKingakuNo)
        Me.pnlTop.Controls.Add(Me.lblShotokuKingaku)
        Me.pnlTop.Controls.Add(Me.lblTokiShokyakuSogaku2)
        Me.pnlTop.Controls.Add(Me.lblTokiShokyakuSogakuNo)
        Me.pnlTop.Controls.Add(Me.lblKokunaiSetsubiToshiGakuNo)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoHikakuKyuyoShikyuGakuNo)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoKyuyoShikyuGakuNo)
        Me.pnlTop.Controls.Add(Me.lblTokiShokyakuSogaku1)
        Me.pnlTop.Controls.Add(Me.lblKokunaiSetsubiToshiGaku)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku2)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku1)
        Me.pnlTop.Controls.Add(Me.JalnorexLine34)
        Me.pnlTop.Controls.Add(Me.JalnorexLine30)
        Me.pnlTop.Controls.Add(Me.JalnorexLine28)
        Me.pnlTop.Controls.Add(Me.JalnorexLine27)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoKyuyoShikyuGaku2)
        Me.pnlTop.Controls.Add(Me.JalnorexLine11)
        Me.pnlTop.Controls.Add(Me.JalnorexLine9)
        Me.pnlTop.Controls.Add(Me.JalnorexLine8)
        Me.pnlTop.Controls.Add(Me.JalnorexLine7)
        Me.pnlTop.Controls.Add(Me.JalnorexLine6)
        Me.pnlTop.Controls.Add(Me.lblKokunaisetsubi)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoKyuyoShikyuGaku1)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyosha1)
        Me.pnlTop.Controls.Add(Me.lblKimatsuShihonkinGakuNo)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoZokaRate3)
        Me.pnlTop.Controls.Add(Me.lblKeizokuKoyoKyuyoShikyuGakuYen)
        Me.pnlTop.Location = New System.Drawing.Point(1, 2)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(820, 808)
        Me.pnlTop.TabIndex = 0
        '
        'txtTokuteizeigakuKojoKiteiTekiyoHantei
        '
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.Location = New System.Drawing.Point(695, 144)
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.Name = "txtTokuteizeigakuKojoKiteiTekiyoHantei"
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.ReadOnly = True
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.Size = New System.Drawing.Size(100, 20)
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.TabIndex = 2399
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.TabStop = False
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokuteizeigakuKojoKiteiTekiyoHantei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(429, 346)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine46.TabIndex = 2317
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine59.Location = New System.Drawing.Point(575, 328)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(20, 1)
        Me.JalnorexLine59.TabIndex = 2396
        Me.JalnorexLine59.TabStop = False
        '
        'lblSangyoKyosoSpecialKojoHantei26
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoSpecialKojoHantei26.Appearance = Appearance4
        Me.lblSangyoKyosoSpecialKojoHantei26.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoSpecialKojoHantei26.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoSpecialKojoHantei26.JustifyPaddingLeft = 1
        Me.lblSangyoKyosoSpecialKojoHantei26.JustifyPaddingRight = 1
        Me.lblSangyoKyosoSpecialKojoHantei26.Location = New System.Drawing.Point(574, 330)
        Me.lblSangyoKyosoSpecialKojoHantei26.Name = "lblSangyoKyosoSpecialKojoHantei26"
        Me.lblSangyoKyosoSpecialKojoHantei26.Size = New System.Drawing.Size(22, 15)
        Me.lblSangyoKyosoSpecialKojoHantei26.TabIndex = 2398
        Me.lblSangyoKyosoSpecialKojoHantei26.Text = "100"
        '
        'lblSangyoKyosoSpecialKojoHantei25
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoSpecialKojoHantei25.Appearance = Appearance11
        Me.lblSangyoKyosoSpecialKojoHantei25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoSpecialKojoHantei25.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoSpecialKojoHantei25.JustifyPaddingLeft = 1
        Me.lblSangyoKyosoSpecialKojoHantei25.JustifyPaddingRight = 1
        Me.lblSangyoKyosoSpecialKojoHantei25.Location = New System.Drawing.Point(574, 315)
        Me.lblSangyoKyosoSpecialKojoHantei25.Name = "lblSangyoKyosoSpecialKojoHantei25"
        Me.lblSangyoKyosoSpecialKojoHantei25.Size = New System.Drawing.Size(22, 15)
        Me.lblSangyoKyosoSpecialKojoHantei25.TabIndex = 2397
        Me.lblSangyoKyosoSpecialKojoHantei25.Text = "40"
        '
        'lblSangyoKyosoSpecialKojoHantei24
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoSpecialKojoHantei24.Appearance = Appearance12
        Me.lblSangyoKyosoSpecialKojoHantei24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoSpecialKojoHantei24.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoSpecialKojoHantei24.JustifyPaddingLeft = 1
        Me.lblSangyoKyosoSpecialKojoHantei24.JustifyPaddingRight = 1
        Me.lblSangyoKyosoSpecialKojoHantei24.Location = New System.Drawing.Point(509, 320)
        Me.lblSangyoKyosoSpecialKojoHantei24.Name = "lblSangyoKyosoSpecialKojoHantei24"
        Me.lblSangyoKyosoSpecialKojoHantei24.Size = New System.Drawing.Size(70, 20)
        Me.lblSangyoKyosoSpecialKojoHantei24.TabIndex = 2395
        Me.lblSangyoKyosoSpecialKojoHantei24.Text = "(9)＞(10)×"
        '
        'txtSangyoKyosoSpecialKojoHantei2
        '
        Me.txtSangyoKyosoSpecialKojoHantei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoSpecialKojoHantei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoSpecialKojoHantei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoSpecialKojoHantei2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSangyoKyosoSpecialKojoHantei2.Location = New System.Drawing.Point(695, 294)
        Me.txtSangyoKyosoSpecialKojoHantei2.Name = "txtSangyoKyosoSpecialKojoHantei2"
        Me.txtSangyoKyosoSpecialKojoHantei2.ReadOnly = True
        Me.txtSangyoKyosoSpecialKojoHantei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSangyoKyosoSpecialKojoHantei2.Size = New System.Drawing.Size(100, 20)
        Me.txtSangyoKyosoSpecialKojoHantei2.TabIndex = 2393
        Me.txtSangyoKyosoSpecialKojoHantei2.TabStop = False
        Me.txtSangyoKyosoSpecialKojoHantei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSangyoKyosoSpecialKojoHantei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblSangyoKyosoSpecialKojoHantei2No
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoSpecialKojoHantei2No.Appearance = Appearance18
        Me.lblSangyoKyosoSpecialKojoHantei2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoSpecialKojoHantei2No.Location = New System.Drawing.Point(652, 294)
        Me.lblSangyoKyosoSpecialKojoHantei2No.Name = "lblSangyoKyosoSpecialKojoHantei2No"
        Me.lblSangyoKyosoSpecialKojoHantei2No.Size = New System.Drawing.Size(20, 24)
        Me.lblSangyoKyosoSpecialKojoHantei2No.TabIndex = 2394
        Me.lblSangyoKyosoSpecialKojoHantei2No.Text = "13"
        '
        'lblSangyoKyosoSpecialKojoHantei23
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoSpecialKojoHantei23.Appearance = Appearance22
        Me.lblSangyoKyosoSpecialKojoHantei23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoSpecialKojoHantei23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoSpecialKojoHantei23.JustifyFull = True
        Me.lblSangyoKyosoSpecialKojoHantei23.JustifyPaddingLeft = 1
        Me.lblSangyoKyosoSpecialKojoHantei23.JustifyPaddingRight = 1
        Me.lblSangyoKyosoSpecialKojoHantei23.Location = New System.Drawing.Point(455, 296)
        Me.lblSangyoKyosoSpecialKojoHantei23.Name = "lblSangyoKyosoSpecialKojoHantei23"
        Me.lblSangyoKyosoSpecialKojoHantei23.Size = New System.Drawing.Size(190, 20)
        Me.lblSangyoKyosoSpecialKojoHantei23.TabIndex = 2392
        Me.lblSangyoKyosoSpecialKojoHantei23.Text = "の特別控除の適用可否の判定"
        '
        'lblSangyoKyosoSpecialKojoHantei22
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoSpecialKojoHantei22.Appearance = Appearance7
        Me.lblSangyoKyosoSpecialKojoHantei22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoSpecialKojoHantei22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoSpecialKojoHantei22.JustifyFull = True
        Me.lblSangyoKyosoSpecialKojoHantei22.JustifyPaddingLeft = 1
        Me.lblSangyoKyosoSpecialKojoHantei22.JustifyPaddingRight = 1
        Me.lblSangyoKyosoSpecialKojoHantei22.Location = New System.Drawing.Point(455, 280)
        Me.lblSangyoKyosoSpecialKojoHantei22.Name = "lblSangyoKyosoSpecialKojoHantei22"
        Me.lblSangyoKyosoSpecialKojoHantei22.Size = New System.Drawing.Size(190, 20)
        Me.lblSangyoKyosoSpecialKojoHantei22.TabIndex = 2391
        Me.lblSangyoKyosoSpecialKojoHantei22.Text = "資産を取得した場合の法人税額"
        '
        'lblSangyoKyosoSpecialKojoHantei21
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoSpecialKojoHantei21.Appearance = Appearance8
        Me.lblSangyoKyosoSpecialKojoHantei21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoSpecialKojoHantei21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoSpecialKojoHantei21.JustifyFull = True
        Me.lblSangyoKyosoSpecialKojoHantei21.JustifyPaddingLeft = 1
        Me.lblSangyoKyosoSpecialKojoHantei21.JustifyPaddingRight = 1
        Me.lblSangyoKyosoSpecialKojoHantei21.Location = New System.Drawing.Point(455, 264)
        Me.lblSangyoKyosoSpecialKojoHantei21.Name = "lblSangyoKyosoSpecialKojoHantei21"
        Me.lblSangyoKyosoSpecialKojoHantei21.Size = New System.Drawing.Size(190, 20)
        Me.lblSangyoKyosoSpecialKojoHantei21.TabIndex = 2390
        Me.lblSangyoKyosoSpecialKojoHantei21.Text = "産業競争力基盤強化商品生産用"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(450, 262)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine52.TabIndex = 2378
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.Location = New System.Drawing.Point(585, 244)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(20, 1)
        Me.JalnorexLine56.TabIndex = 2386
        Me.JalnorexLine56.TabStop = False
        '
        'lblKokunaisetsubiTekiyoYoken4
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKokunaisetsubiTekiyoYoken4.Appearance = Appearance16
        Me.lblKokunaisetsubiTekiyoYoken4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokunaisetsubiTekiyoYoken4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaisetsubiTekiyoYoken4.JustifyPaddingLeft = 1
        Me.lblKokunaisetsubiTekiyoYoken4.JustifyPaddingRight = 1
        Me.lblKokunaisetsubiTekiyoYoken4.Location = New System.Drawing.Point(584, 246)
        Me.lblKokunaisetsubiTekiyoYoken4.Name = "lblKokunaisetsubiTekiyoYoken4"
        Me.lblKokunaisetsubiTekiyoYoken4.Size = New System.Drawing.Size(22, 15)
        Me.lblKokunaisetsubiTekiyoYoken4.TabIndex = 2388
        Me.lblKokunaisetsubiTekiyoYoken4.Text = "100"
        '
        'lblKokunaisetsubiTekiyoYoken3
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKokunaisetsubiTekiyoYoken3.Appearance = Appearance14
        Me.lblKokunaisetsubiTekiyoYoken3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokunaisetsubiTekiyoYoken3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaisetsubiTekiyoYoken3.JustifyPaddingLeft = 1
        Me.lblKokunaisetsubiTekiyoYoken3.JustifyPaddingRight = 1
        Me.lblKokunaisetsubiTekiyoYoken3.Location = New System.Drawing.Point(584, 231)
        Me.lblKokunaisetsubiTekiyoYoken3.Name = "lblKokunaisetsubiTekiyoYoken3"
        Me.lblKokunaisetsubiTekiyoYoken3.Size = New System.Drawing.Size(22, 15)
        Me.lblKokunaisetsubiTekiyoYoken3.TabIndex = 2387
        Me.lblKokunaisetsubiTekiyoYoken3.Text = "30"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(485, 212)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(334, 1)
        Me.JalnorexLine55.TabIndex = 2369
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(585, 194)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(20, 1)
        Me.JalnorexLine41.TabIndex = 2292
        Me.JalnorexLine41.TabStop = False
        '
        'lblTokuteizeigakuKojoKiteiTekiyoHantei7
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei7.Appearance = Appearance24
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei7.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei7.JustifyPaddingLeft = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei7.JustifyPaddingRight = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei7.Location = New System.Drawing.Point(584, 196)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei7.Name = "lblTokuteizeigakuKojoKiteiTekiyoHantei7"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei7.Size = New System.Drawing.Size(22, 15)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei7.TabIndex = 2294
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei7.Text = "100"
        '
        'lblTokuteizeigakuKojoKiteiTekiyoHantei6
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei6.Appearance = Appearance1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei6.JustifyPaddingLeft = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei6.JustifyPaddingRight = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei6.Location = New System.Drawing.Point(584, 181)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei6.Name = "lblTokuteizeigakuKojoKiteiTekiyoHantei6"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei6.Size = New System.Drawing.Size(22, 15)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei6.TabIndex = 2293
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei6.Text = "40"
        '
        'lblKokunaisetsubiTekiyoYoken2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKokunaisetsubiTekiyoYoken2.Appearance = Appearance2
        Me.lblKokunaisetsubiTekiyoYoken2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokunaisetsubiTekiyoYoken2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaisetsubiTekiyoYoken2.JustifyPaddingLeft = 1
        Me.lblKokunaisetsubiTekiyoYoken2.JustifyPaddingRight = 1
        Me.lblKokunaisetsubiTekiyoYoken2.Location = New System.Drawing.Point(519, 236)
        Me.lblKokunaisetsubiTekiyoYoken2.Name = "lblKokunaisetsubiTekiyoYoken2"
        Me.lblKokunaisetsubiTekiyoYoken2.Size = New System.Drawing.Size(70, 20)
        Me.lblKokunaisetsubiTekiyoYoken2.TabIndex = 2385
        Me.lblKokunaisetsubiTekiyoYoken2.Text = "(9)＞(10)×"
        '
        'lblTokuteizeigakuKojoKiteiTekiyoHantei5
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei5.Appearance = Appearance9
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei5.JustifyPaddingLeft = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei5.JustifyPaddingRight = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei5.Location = New System.Drawing.Point(519, 186)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei5.Name = "lblTokuteizeigakuKojoKiteiTekiyoHantei5"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei5.Size = New System.Drawing.Size(70, 20)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei5.TabIndex = 2261
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei5.Text = "(9)＞(10)×"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(650, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 583)
        Me.JalnorexLine10.TabIndex = 2235
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(485, 101)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 161)
        Me.JalnorexLine29.TabIndex = 2379
        Me.JalnorexLine29.TabStop = False
        '
        'lblTokuteizeigakuKojoKiteiTekiyoHantei4
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei4.Appearance = Appearance5
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei4.JustifyFull = True
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei4.JustifyPaddingLeft = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei4.JustifyPaddingRight = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei4.Location = New System.Drawing.Point(487, 165)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei4.Name = "lblTokuteizeigakuKojoKiteiTekiyoHantei4"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei4.Size = New System.Drawing.Size(163, 14)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei4.TabIndex = 2383
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei4.Text = "等事業年度に該当するとき"
        '
        'lblTokuteizeigakuKojoKiteiTekiyoHantei3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei3.Appearance = Appearance6
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei3.JustifyFull = True
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei3.JustifyPaddingLeft = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei3.JustifyPaddingRight = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei3.Location = New System.Drawing.Point(487, 151)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei3.Name = "lblTokuteizeigakuKojoKiteiTekiyoHantei3"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei3.Size = New System.Drawing.Size(163, 14)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei3.TabIndex = 2382
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei3.Text = "設立事業年度若しくは合併"
        '
        'lblKokunaisetsubiTekiyoYokenTitle2
        '
        Appearance17.TextHAlignAsString = "Center"
        Me.lblKokunaisetsubiTekiyoYokenTitle2.Appearance = Appearance17
        Me.lblKokunaisetsubiTekiyoYokenTitle2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokunaisetsubiTekiyoYokenTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaisetsubiTekiyoYokenTitle2.Location = New System.Drawing.Point(468, 110)
        Me.lblKokunaisetsubiTekiyoYokenTitle2.Name = "lblKokunaisetsubiTekiyoYokenTitle2"
        Me.lblKokunaisetsubiTekiyoYokenTitle2.Size = New System.Drawing.Size(16, 70)
        Me.lblKokunaisetsubiTekiyoYokenTitle2.TabIndex = 2381
        Me.lblKokunaisetsubiTekiyoYokenTitle2.Text = "可否の判定"
        '
        'lblKokunaisetsubiTekiyoYokenTitle1
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKokunaisetsubiTekiyoYokenTitle1.Appearance = Appearance15
        Me.lblKokunaisetsubiTekiyoYokenTitle1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokunaisetsubiTekiyoYokenTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaisetsubiTekiyoYokenTitle1.Location = New System.Drawing.Point(452, 107)
        Me.lblKokunaisetsubiTekiyoYokenTitle1.Name = "lblKokunaisetsubiTekiyoYokenTitle1"
        Me.lblKokunaisetsubiTekiyoYokenTitle1.Size = New System.Drawing.Size(16, 150)
        Me.lblKokunaisetsubiTekiyoYokenTitle1.TabIndex = 2380
        Me.lblKokunaisetsubiTekiyoYokenTitle1.Text = "特定税額控除規定の適用"
        '
        'txtKokunaisetsubiTekiyoYoken
        '
        Me.txtKokunaisetsubiTekiyoYoken.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokunaisetsubiTekiyoYoken.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokunaisetsubiTekiyoYoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokunaisetsubiTekiyoYoken.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKokunaisetsubiTekiyoYoken.Location = New System.Drawing.Point(695, 227)
        Me.txtKokunaisetsubiTekiyoYoken.Name = "txtKokunaisetsubiTekiyoYoken"
        Me.txtKokunaisetsubiTekiyoYoken.ReadOnly = True
        Me.txtKokunaisetsubiTekiyoYoken.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokunaisetsubiTekiyoYoken.Size = New System.Drawing.Size(100, 20)
        Me.txtKokunaisetsubiTekiyoYoken.TabIndex = 2367
        Me.txtKokunaisetsubiTekiyoYoken.TabStop = False
        Me.txtKokunaisetsubiTekiyoYoken.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKokunaisetsubiTekiyoYoken.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblTokuteizeigakuKojoKiteiTekiyoHantei2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei2.Appearance = Appearance10
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei2.JustifyFull = True
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei2.JustifyPaddingLeft = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei2.JustifyPaddingRight = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei2.Location = New System.Drawing.Point(487, 137)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei2.Name = "lblTokuteizeigakuKojoKiteiTekiyoHantei2"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei2.Size = New System.Drawing.Size(163, 14)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei2.TabIndex = 2376
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei2.Text = "において、(15)>0のとき又は"
        '
        'lblTokuteizeigakuKojoKiteiTekiyoHantei1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei1.Appearance = Appearance13
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei1.JustifyFull = True
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei1.JustifyPaddingLeft = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei1.JustifyPaddingRight = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei1.Location = New System.Drawing.Point(487, 123)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei1.Name = "lblTokuteizeigakuKojoKiteiTekiyoHantei1"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei1.Size = New System.Drawing.Size(163, 14)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei1.TabIndex = 2375
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei1.Text = "の場合又は(2)>2,000人の場合"
        '
        'lblKokunaisetsubiTekiyoYoken
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKokunaisetsubiTekiyoYoken.Appearance = Appearance3
        Me.lblKokunaisetsubiTekiyoYoken.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokunaisetsubiTekiyoYoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaisetsubiTekiyoYoken.JustifyFull = True
        Me.lblKokunaisetsubiTekiyoYoken.JustifyPaddingLeft = 1
        Me.lblKokunaisetsubiTekiyoYoken.JustifyPaddingRight = 1
        Me.lblKokunaisetsubiTekiyoYoken.Location = New System.Drawing.Point(491, 216)
        Me.lblKokunaisetsubiTekiyoYoken.Name = "lblKokunaisetsubiTekiyoYoken"
        Me.lblKokunaisetsubiTekiyoYoken.Size = New System.Drawing.Size(154, 16)
        Me.lblKokunaisetsubiTekiyoYoken.TabIndex = 2373
        Me.lblKokunaisetsubiTekiyoYoken.Text = "同上以外の場合"

    End Sub

End Class
