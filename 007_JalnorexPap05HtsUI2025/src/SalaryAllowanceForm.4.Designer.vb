Partial Public Class frmHtsB06x24
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'lblDai2TekiyoKyoikuKunrenhiZokaRateOver22
        '
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22.JustifyFull = True
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22.JustifyPaddingLeft = 1
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22.JustifyPaddingRight = 1
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22.Location = New System.Drawing.Point(47, 343)
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22.Name = "lblDai2TekiyoKyoikuKunrenhiZokaRateOver22"
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22.Size = New System.Drawing.Size(194, 25)
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22.TabIndex = 2292
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22.Text = "合で、かつ、(19)≧0.05％の場合"
        '
        'lblDai2TekiyoKyoikuKunrenhiZokaRateOver23
        '
        Dim lblDai2TekiyoKyoikuKunrenhiZokaRateOver23_Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai2TekiyoKyoikuKunrenhiZokaRateOver23_Appearance16.TextHAlignAsString = "Center"
        lblDai2TekiyoKyoikuKunrenhiZokaRateOver23_Appearance16.TextVAlignAsString = "Top"
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver23.Appearance = lblDai2TekiyoKyoikuKunrenhiZokaRateOver23_Appearance16
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver23.Location = New System.Drawing.Point(47, 367)
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver23.Name = "lblDai2TekiyoKyoikuKunrenhiZokaRateOver23"
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver23.Size = New System.Drawing.Size(194, 25)
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver23.TabIndex = 2290
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver23.Text = "0.05"
        '
        'lblDai1TekiyoZeigakuKojoGendoGaku23
        '
        Dim lblDai1TekiyoZeigakuKojoGendoGaku23_Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1TekiyoZeigakuKojoGendoGaku23_Appearance56.TextHAlignAsString = "Center"
        lblDai1TekiyoZeigakuKojoGendoGaku23_Appearance56.TextVAlignAsString = "Top"
        Me.lblDai1TekiyoZeigakuKojoGendoGaku23.Appearance = lblDai1TekiyoZeigakuKojoGendoGaku23_Appearance56
        Me.lblDai1TekiyoZeigakuKojoGendoGaku23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1TekiyoZeigakuKojoGendoGaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1TekiyoZeigakuKojoGendoGaku23.Location = New System.Drawing.Point(51, 240)
        Me.lblDai1TekiyoZeigakuKojoGendoGaku23.Name = "lblDai1TekiyoZeigakuKojoGendoGaku23"
        Me.lblDai1TekiyoZeigakuKojoGendoGaku23.Size = New System.Drawing.Size(186, 25)
        Me.lblDai1TekiyoZeigakuKojoGendoGaku23.TabIndex = 2287
        Me.lblDai1TekiyoZeigakuKojoGendoGaku23.Text = "((14)＜0.03の場合は０)"
        '
        'lblDai1TekiyoZeigakuKojoGendoGaku21
        '
        Dim lblDai1TekiyoZeigakuKojoGendoGaku21_Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1TekiyoZeigakuKojoGendoGaku21_Appearance9.TextVAlignAsString = "Bottom"
        Me.lblDai1TekiyoZeigakuKojoGendoGaku21.Appearance = lblDai1TekiyoZeigakuKojoGendoGaku21_Appearance9
        Me.lblDai1TekiyoZeigakuKojoGendoGaku21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1TekiyoZeigakuKojoGendoGaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1TekiyoZeigakuKojoGendoGaku21.JustifyFull = True
        Me.lblDai1TekiyoZeigakuKojoGendoGaku21.JustifyPaddingLeft = 1
        Me.lblDai1TekiyoZeigakuKojoGendoGaku21.JustifyPaddingRight = 1
        Me.lblDai1TekiyoZeigakuKojoGendoGaku21.Location = New System.Drawing.Point(51, 193)
        Me.lblDai1TekiyoZeigakuKojoGendoGaku21.Name = "lblDai1TekiyoZeigakuKojoGendoGaku21"
        Me.lblDai1TekiyoZeigakuKojoGendoGaku21.Size = New System.Drawing.Size(186, 25)
        Me.lblDai1TekiyoZeigakuKojoGendoGaku21.TabIndex = 2288
        Me.lblDai1TekiyoZeigakuKojoGendoGaku21.Text = "税額控除限度額"
        '
        'lblDai1KuruminEruboshiRate1
        '
        Dim lblDai1KuruminEruboshiRate1_Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1KuruminEruboshiRate1_Appearance53.TextVAlignAsString = "Bottom"
        Me.lblDai1KuruminEruboshiRate1.Appearance = lblDai1KuruminEruboshiRate1_Appearance53
        Me.lblDai1KuruminEruboshiRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1KuruminEruboshiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1KuruminEruboshiRate1.JustifyFull = True
        Me.lblDai1KuruminEruboshiRate1.JustifyPaddingLeft = 1
        Me.lblDai1KuruminEruboshiRate1.JustifyPaddingRight = 1
        Me.lblDai1KuruminEruboshiRate1.Location = New System.Drawing.Point(51, 128)
        Me.lblDai1KuruminEruboshiRate1.Name = "lblDai1KuruminEruboshiRate1"
        Me.lblDai1KuruminEruboshiRate1.Size = New System.Drawing.Size(186, 25)
        Me.lblDai1KuruminEruboshiRate1.TabIndex = 2285
        Me.lblDai1KuruminEruboshiRate1.Text = "プラチナくるみん又はプラチナ"
        '
        'lblDai1TekiyoKyoikuKunrenhiZokaRateOver21
        '
        Dim lblDai1TekiyoKyoikuKunrenhiZokaRateOver21_Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1TekiyoKyoikuKunrenhiZokaRateOver21_Appearance51.TextVAlignAsString = "Bottom"
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21.Appearance = lblDai1TekiyoKyoikuKunrenhiZokaRateOver21_Appearance51
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21.JustifyFull = True
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21.JustifyPaddingLeft = 1
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21.JustifyPaddingRight = 1
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21.Location = New System.Drawing.Point(47, 63)
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21.Name = "lblDai1TekiyoKyoikuKunrenhiZokaRateOver21"
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21.Size = New System.Drawing.Size(194, 25)
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21.TabIndex = 2227
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver21.Text = "(18)≧10％又は(15)＝(17)＞０の場"
        '
        'lblDai1KuruminEruboshiRate3
        '
        Dim lblDai1KuruminEruboshiRate3_Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1KuruminEruboshiRate3_Appearance16.TextHAlignAsString = "Center"
        lblDai1KuruminEruboshiRate3_Appearance16.TextVAlignAsString = "Top"
        Me.lblDai1KuruminEruboshiRate3.Appearance = lblDai1KuruminEruboshiRate3_Appearance16
        Me.lblDai1KuruminEruboshiRate3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1KuruminEruboshiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1KuruminEruboshiRate3.Location = New System.Drawing.Point(51, 175)
        Me.lblDai1KuruminEruboshiRate3.Name = "lblDai1KuruminEruboshiRate3"
        Me.lblDai1KuruminEruboshiRate3.Size = New System.Drawing.Size(186, 25)
        Me.lblDai1KuruminEruboshiRate3.TabIndex = 2284
        Me.lblDai1KuruminEruboshiRate3.Text = "0.05"
        '
        'lblDai1TekiyoZeigakuKojoGendoGaku22
        '
        Dim lblDai1TekiyoZeigakuKojoGendoGaku22_Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1TekiyoZeigakuKojoGendoGaku22_Appearance57.TextVAlignAsString = "Middle"
        Me.lblDai1TekiyoZeigakuKojoGendoGaku22.Appearance = lblDai1TekiyoZeigakuKojoGendoGaku22_Appearance57
        Me.lblDai1TekiyoZeigakuKojoGendoGaku22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1TekiyoZeigakuKojoGendoGaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1TekiyoZeigakuKojoGendoGaku22.JustifyFull = True
        Me.lblDai1TekiyoZeigakuKojoGendoGaku22.JustifyPaddingLeft = 1
        Me.lblDai1TekiyoZeigakuKojoGendoGaku22.JustifyPaddingRight = 1
        Me.lblDai1TekiyoZeigakuKojoGendoGaku22.Location = New System.Drawing.Point(51, 216)
        Me.lblDai1TekiyoZeigakuKojoGendoGaku22.Name = "lblDai1TekiyoZeigakuKojoGendoGaku22"
        Me.lblDai1TekiyoZeigakuKojoGendoGaku22.Size = New System.Drawing.Size(186, 25)
        Me.lblDai1TekiyoZeigakuKojoGendoGaku22.TabIndex = 2289
        Me.lblDai1TekiyoZeigakuKojoGendoGaku22.Text = "(22)×(0.1+(23)+(24)+(25))"
        '
        'lblDai1KuruminEruboshiRate2
        '
        Dim lblDai1KuruminEruboshiRate2_Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1KuruminEruboshiRate2_Appearance52.TextVAlignAsString = "Middle"
        Me.lblDai1KuruminEruboshiRate2.Appearance = lblDai1KuruminEruboshiRate2_Appearance52
        Me.lblDai1KuruminEruboshiRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1KuruminEruboshiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1KuruminEruboshiRate2.JustifyFull = True
        Me.lblDai1KuruminEruboshiRate2.JustifyPaddingLeft = 1
        Me.lblDai1KuruminEruboshiRate2.JustifyPaddingRight = 1
        Me.lblDai1KuruminEruboshiRate2.Location = New System.Drawing.Point(51, 151)
        Me.lblDai1KuruminEruboshiRate2.Name = "lblDai1KuruminEruboshiRate2"
        Me.lblDai1KuruminEruboshiRate2.Size = New System.Drawing.Size(186, 25)
        Me.lblDai1KuruminEruboshiRate2.TabIndex = 2286
        Me.lblDai1KuruminEruboshiRate2.Text = "えるぼしを取得している場合"
        '
        'lblDai1TekiyoKyoikuKunrenhiZokaRateOver22
        '
        Dim lblDai1TekiyoKyoikuKunrenhiZokaRateOver22_Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1TekiyoKyoikuKunrenhiZokaRateOver22_Appearance52.TextVAlignAsString = "Middle"
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22.Appearance = lblDai1TekiyoKyoikuKunrenhiZokaRateOver22_Appearance52
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22.JustifyFull = True
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22.JustifyPaddingLeft = 1
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22.JustifyPaddingRight = 1
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22.Location = New System.Drawing.Point(47, 86)
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22.Name = "lblDai1TekiyoKyoikuKunrenhiZokaRateOver22"
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22.Size = New System.Drawing.Size(194, 25)
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22.TabIndex = 2283
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver22.Text = "合で、かつ、(19)≧0.05％の場合"
        '
        'lblDai3KuruminEruboshiRateNo
        '
        Dim lblDai3KuruminEruboshiRateNo_Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai3KuruminEruboshiRateNo_Appearance7.TextHAlignAsString = "Center"
        lblDai3KuruminEruboshiRateNo_Appearance7.TextVAlignAsString = "Middle"
        Me.lblDai3KuruminEruboshiRateNo.Appearance = lblDai3KuruminEruboshiRateNo_Appearance7
        Me.lblDai3KuruminEruboshiRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3KuruminEruboshiRateNo.Location = New System.Drawing.Point(250, 660)
        Me.lblDai3KuruminEruboshiRateNo.Name = "lblDai3KuruminEruboshiRateNo"
        Me.lblDai3KuruminEruboshiRateNo.Size = New System.Drawing.Size(20, 68)
        Me.lblDai3KuruminEruboshiRateNo.TabIndex = 2276
        Me.lblDai3KuruminEruboshiRateNo.Text = "33"
        '
        'lblDai3TekiyoZeigakuKojoGendoGaku2No
        '
        Dim lblDai3TekiyoZeigakuKojoGendoGaku2No_Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai3TekiyoZeigakuKojoGendoGaku2No_Appearance7.TextHAlignAsString = "Center"
        lblDai3TekiyoZeigakuKojoGendoGaku2No_Appearance7.TextVAlignAsString = "Middle"
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2No.Appearance = lblDai3TekiyoZeigakuKojoGendoGaku2No_Appearance7
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2No.Location = New System.Drawing.Point(250, 731)
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2No.Name = "lblDai3TekiyoZeigakuKojoGendoGaku2No"
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2No.Size = New System.Drawing.Size(20, 68)
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2No.TabIndex = 2277
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2No.Text = "34"
        '
        'lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No
        '
        Dim lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No_Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No_Appearance45.TextHAlignAsString = "Center"
        lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No_Appearance45.TextVAlignAsString = "Middle"
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No.Appearance = lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No_Appearance45
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No.Location = New System.Drawing.Point(250, 593)
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No.Name = "lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No"
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No.Size = New System.Drawing.Size(20, 64)
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No.TabIndex = 2278
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver2No.Text = "32"
        '
        'lblDai3TekiyoKeizokuKyuyoZokaRateOver2No
        '
        Dim lblDai3TekiyoKeizokuKyuyoZokaRateOver2No_Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai3TekiyoKeizokuKyuyoZokaRateOver2No_Appearance45.TextHAlignAsString = "Center"
        lblDai3TekiyoKeizokuKyuyoZokaRateOver2No_Appearance45.TextVAlignAsString = "Middle"
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver2No.Appearance = lblDai3TekiyoKeizokuKyuyoZokaRateOver2No_Appearance45
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver2No.Location = New System.Drawing.Point(250, 532)
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver2No.Name = "lblDai3TekiyoKeizokuKyuyoZokaRateOver2No"
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver2No.Size = New System.Drawing.Size(20, 58)
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver2No.TabIndex = 2279
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver2No.Text = "31"
        '
        'lblTekiyoKbn22
        '
        Dim lblTekiyoKbn22_Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblTekiyoKbn22_Appearance2.TextHAlignAsString = "Center"
        lblTekiyoKbn22_Appearance2.TextVAlignAsString = "Middle"
        Me.lblTekiyoKbn22.Appearance = lblTekiyoKbn22_Appearance2
        Me.lblTekiyoKbn22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKbn22.Location = New System.Drawing.Point(21, 532)
        Me.lblTekiyoKbn22.Name = "lblTekiyoKbn22"
        Me.lblTekiyoKbn22.Size = New System.Drawing.Size(18, 267)
        Me.lblTekiyoKbn22.TabIndex = 2269
        Me.lblTekiyoKbn22.Text = "第" & vbCrLf & vbCrLf & "3" & vbCrLf & vbCrLf & "項" & vbCrLf & vbCrLf & "適" & vbCrLf & vbCrLf & "用" & vbCrLf & vbCrLf & "の" & vbCrLf & vbCrLf & "場" & vbCrLf & vbCrLf & "合"
        '
        'lblDai3TekiyoZeigakuKojoGendoGaku2Yen
        '
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2Yen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dim lblDai3TekiyoZeigakuKojoGendoGaku2Yen_Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai3TekiyoZeigakuKojoGendoGaku2Yen_Appearance13.TextHAlignAsString = "Center"
        lblDai3TekiyoZeigakuKojoGendoGaku2Yen_Appearance13.TextVAlignAsString = "Middle"
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2Yen.Appearance = lblDai3TekiyoZeigakuKojoGendoGaku2Yen_Appearance13
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2Yen.AutoSize = True
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2Yen.Location = New System.Drawing.Point(385, 733)
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2Yen.Name = "lblDai3TekiyoZeigakuKojoGendoGaku2Yen"
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2Yen.Size = New System.Drawing.Size(21, 17)
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2Yen.TabIndex = 2270
        Me.lblDai3TekiyoZeigakuKojoGendoGaku2Yen.Text = "円"
        '
        'lblDai2KuruminEruboshiRateNo
        '
        Dim lblDai2KuruminEruboshiRateNo_Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai2KuruminEruboshiRateNo_Appearance7.TextHAlignAsString = "Center"
        lblDai2KuruminEruboshiRateNo_Appearance7.TextVAlignAsString = "Middle"
        Me.lblDai2KuruminEruboshiRateNo.Appearance = lblDai2KuruminEruboshiRateNo_Appearance7
        Me.lblDai2KuruminEruboshiRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2KuruminEruboshiRateNo.Location = New System.Drawing.Point(250, 390)
        Me.lblDai2KuruminEruboshiRateNo.Name = "lblDai2KuruminEruboshiRateNo"
        Me.lblDai2KuruminEruboshiRateNo.Size = New System.Drawing.Size(20, 68)
        Me.lblDai2KuruminEruboshiRateNo.TabIndex = 2255
        Me.lblDai2KuruminEruboshiRateNo.Text = "29"
        '
        'lblDai2TekiyoZeigakuKojoGendoGaku2No
        '
        Dim lblDai2TekiyoZeigakuKojoGendoGaku2No_Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai2TekiyoZeigakuKojoGendoGaku2No_Appearance7.TextHAlignAsString = "Center"
        lblDai2TekiyoZeigakuKojoGendoGaku2No_Appearance7.TextVAlignAsString = "Middle"
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2No.Appearance = lblDai2TekiyoZeigakuKojoGendoGaku2No_Appearance7
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2No.Location = New System.Drawing.Point(250, 461)
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2No.Name = "lblDai2TekiyoZeigakuKojoGendoGaku2No"
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2No.Size = New System.Drawing.Size(20, 68)
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2No.TabIndex = 2256
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2No.Text = "30"
        '
        'lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No
        '
        Dim lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No_Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No_Appearance45.TextHAlignAsString = "Center"
        lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No_Appearance45.TextVAlignAsString = "Middle"
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No.Appearance = lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No_Appearance45
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No.Location = New System.Drawing.Point(250, 323)
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No.Name = "lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No"
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No.Size = New System.Drawing.Size(20, 64)
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No.TabIndex = 2257
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver2No.Text = "28"
        '
        'lblDai2TekiyoKeizokuKyuyoZokaRateOver2No
        '
        Dim lblDai2TekiyoKeizokuKyuyoZokaRateOver2No_Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai2TekiyoKeizokuKyuyoZokaRateOver2No_Appearance45.TextHAlignAsString = "Center"
        lblDai2TekiyoKeizokuKyuyoZokaRateOver2No_Appearance45.TextVAlignAsString = "Middle"
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver2No.Appearance = lblDai2TekiyoKeizokuKyuyoZokaRateOver2No_Appearance45
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver2No.Location = New System.Drawing.Point(250, 262)
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver2No.Name = "lblDai2TekiyoKeizokuKyuyoZokaRateOver2No"
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver2No.Size = New System.Drawing.Size(20, 58)
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver2No.TabIndex = 2258
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver2No.Text = "27"
        '
        'lblDai1KuruminEruboshiRateNo
        '
        Dim lblDai1KuruminEruboshiRateNo_Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1KuruminEruboshiRateNo_Appearance49.TextHAlignAsString = "Center"
        lblDai1KuruminEruboshiRateNo_Appearance49.TextVAlignAsString = "Middle"
        Me.lblDai1KuruminEruboshiRateNo.Appearance = lblDai1KuruminEruboshiRateNo_Appearance49
        Me.lblDai1KuruminEruboshiRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1KuruminEruboshiRateNo.Location = New System.Drawing.Point(250, 132)
        Me.lblDai1KuruminEruboshiRateNo.Name = "lblDai1KuruminEruboshiRateNo"
        Me.lblDai1KuruminEruboshiRateNo.Size = New System.Drawing.Size(20, 62)
        Me.lblDai1KuruminEruboshiRateNo.TabIndex = 2243
        Me.lblDai1KuruminEruboshiRateNo.Text = "25"
        '
        'lblDai1TekiyoZeigakuKojoGendoGaku2No
        '
        Dim lblDai1TekiyoZeigakuKojoGendoGaku2No_Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1TekiyoZeigakuKojoGendoGaku2No_Appearance49.TextHAlignAsString = "Center"
        lblDai1TekiyoZeigakuKojoGendoGaku2No_Appearance49.TextVAlignAsString = "Middle"
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2No.Appearance = lblDai1TekiyoZeigakuKojoGendoGaku2No_Appearance49
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2No.Location = New System.Drawing.Point(250, 197)
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2No.Name = "lblDai1TekiyoZeigakuKojoGendoGaku2No"
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2No.Size = New System.Drawing.Size(20, 62)
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2No.TabIndex = 2244
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2No.Text = "26"
        '
        'lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No
        '
        Dim lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No_Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No_Appearance49.TextHAlignAsString = "Center"
        lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No_Appearance49.TextVAlignAsString = "Middle"
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No.Appearance = lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No_Appearance49
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No.Location = New System.Drawing.Point(250, 67)
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No.Name = "lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No"
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No.Size = New System.Drawing.Size(20, 62)
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No.TabIndex = 2245
        Me.lblDai1TekiyoKyoikuKunrenhiZokaRateOver2No.Text = "24"
        '
        'lblDai1TekiyoKeizokuKyuyoZokaRateOver2No
        '
        Dim lblDai1TekiyoKeizokuKyuyoZokaRateOver2No_Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1TekiyoKeizokuKyuyoZokaRateOver2No_Appearance49.TextHAlignAsString = "Center"
        lblDai1TekiyoKeizokuKyuyoZokaRateOver2No_Appearance49.TextVAlignAsString = "Middle"
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver2No.Appearance = lblDai1TekiyoKeizokuKyuyoZokaRateOver2No_Appearance49
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver2No.Location = New System.Drawing.Point(250, 2)
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver2No.Name = "lblDai1TekiyoKeizokuKyuyoZokaRateOver2No"
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver2No.Size = New System.Drawing.Size(20, 62)
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver2No.TabIndex = 2246
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver2No.Text = "23"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.縦線_中線のみ
        Me.JalnorexLine48.Location = New System.Drawing.Point(39, 1)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 800)
        Me.JalnorexLine48.TabIndex = 2241
        Me.JalnorexLine48.TabStop = False
        '
        'lblTekiyoKbn21
        '
        Dim lblTekiyoKbn21_Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblTekiyoKbn21_Appearance95.TextHAlignAsString = "Center"
        lblTekiyoKbn21_Appearance95.TextVAlignAsString = "Middle"
        Me.lblTekiyoKbn21.Appearance = lblTekiyoKbn21_Appearance95
        Me.lblTekiyoKbn21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKbn21.Location = New System.Drawing.Point(21, 262)
        Me.lblTekiyoKbn21.Name = "lblTekiyoKbn21"
        Me.lblTekiyoKbn21.Size = New System.Drawing.Size(18, 267)
        Me.lblTekiyoKbn21.TabIndex = 2238
        Me.lblTekiyoKbn21.Text = "第" & vbCrLf & vbCrLf & "2" & vbCrLf & vbCrLf & "項" & vbCrLf & vbCrLf & "適" & vbCrLf & vbCrLf & "用" & vbCrLf & vbCrLf & "の" & vbCrLf & vbCrLf & "場" & vbCrLf & vbCrLf & "合"
        '
        'lblTekiyoKbn20
        '
        Dim lblTekiyoKbn20_Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblTekiyoKbn20_Appearance7.TextHAlignAsString = "Center"
        lblTekiyoKbn20_Appearance7.TextVAlignAsString = "Middle"
        Me.lblTekiyoKbn20.Appearance = lblTekiyoKbn20_Appearance7
        Me.lblTekiyoKbn20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKbn20.Location = New System.Drawing.Point(21, 2)
        Me.lblTekiyoKbn20.Name = "lblTekiyoKbn20"
        Me.lblTekiyoKbn20.Size = New System.Drawing.Size(18, 257)
        Me.lblTekiyoKbn20.TabIndex = 2223
        Me.lblTekiyoKbn20.Text = "第" & vbCrLf & vbCrLf & "1" & vbCrLf & vbCrLf & "項" & vbCrLf & vbCrLf & "適" & vbCrLf & vbCrLf & "用" & vbCrLf & vbCrLf & "の" & vbCrLf & vbCrLf & "場" & vbCrLf & vbCrLf & "合"
        '
        'lblDai2TekiyoZeigakuKojoGendoGaku2Yen
        '
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2Yen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dim lblDai2TekiyoZeigakuKojoGendoGaku2Yen_Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai2TekiyoZeigakuKojoGendoGaku2Yen_Appearance20.TextHAlignAsString = "Center"
        lblDai2TekiyoZeigakuKojoGendoGaku2Yen_Appearance20.TextVAlignAsString = "Middle"
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2Yen.Appearance = lblDai2TekiyoZeigakuKojoGendoGaku2Yen_Appearance20
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2Yen.AutoSize = True
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2Yen.Location = New System.Drawing.Point(385, 463)
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2Yen.Name = "lblDai2TekiyoZeigakuKojoGendoGaku2Yen"
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2Yen.Size = New System.Drawing.Size(21, 17)
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2Yen.TabIndex = 2240
        Me.lblDai2TekiyoZeigakuKojoGendoGaku2Yen.Text = "円"
        '
        'lblDai1TekiyoZeigakuKojoGendoGaku2Yen
        '
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2Yen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Dim lblDai1TekiyoZeigakuKojoGendoGaku2Yen_Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1TekiyoZeigakuKojoGendoGaku2Yen_Appearance6.TextHAlignAsString = "Center"
        lblDai1TekiyoZeigakuKojoGendoGaku2Yen_Appearance6.TextVAlignAsString = "Middle"
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2Yen.Appearance = lblDai1TekiyoZeigakuKojoGendoGaku2Yen_Appearance6
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2Yen.AutoSize = True
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2Yen.Location = New System.Drawing.Point(385, 199)
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2Yen.Name = "lblDai1TekiyoZeigakuKojoGendoGaku2Yen"
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2Yen.Size = New System.Drawing.Size(21, 17)
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2Yen.TabIndex = 2239
        Me.lblDai1TekiyoZeigakuKojoGendoGaku2Yen.Text = "円"
        '
        'lblDai1TekiyoKeizokuKyuyoZokaRateOver22
        '
        Dim lblDai1TekiyoKeizokuKyuyoZokaRateOver22_Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1TekiyoKeizokuKyuyoZokaRateOver22_Appearance53.TextHAlignAsString = "Center"
        lblDai1TekiyoKeizokuKyuyoZokaRateOver22_Appearance53.TextVAlignAsString = "Top"
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver22.Appearance = lblDai1TekiyoKeizokuKyuyoZokaRateOver22_Appearance53
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver22.Location = New System.Drawing.Point(51, 42)
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver22.Name = "lblDai1TekiyoKeizokuKyuyoZokaRateOver22"
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver22.Size = New System.Drawing.Size(183, 20)
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver22.TabIndex = 2224
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver22.Text = "(0.05、0.1又は0.15)"
        '
        'lblDai1TekiyoKeizokuKyuyoZokaRateOver21
        '
        Dim lblDai1TekiyoKeizokuKyuyoZokaRateOver21_Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai1TekiyoKeizokuKyuyoZokaRateOver21_Appearance57.TextVAlignAsString = "Bottom"
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21.Appearance = lblDai1TekiyoKeizokuKyuyoZokaRateOver21_Appearance57
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21.JustifyFull = True
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21.JustifyPaddingLeft = 1
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21.JustifyPaddingRight = 1
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21.Location = New System.Drawing.Point(51, 19)
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21.Name = "lblDai1TekiyoKeizokuKyuyoZokaRateOver21"
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21.Size = New System.Drawing.Size(183, 20)
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21.TabIndex = 2225
        Me.lblDai1TekiyoKeizokuKyuyoZokaRateOver21.Text = "(14)≧4％の場合"
        '
        'lblHojinZeiGakuCalc21
        '
        Dim lblHojinZeiGakuCalc21_Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblHojinZeiGakuCalc21_Appearance13.TextHAlignAsString = "Center"
        lblHojinZeiGakuCalc21_Appearance13.TextVAlignAsString = "Middle"
        Me.lblHojinZeiGakuCalc21.Appearance = lblHojinZeiGakuCalc21_Appearance13
        Me.lblHojinZeiGakuCalc21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiGakuCalc21.Location = New System.Drawing.Point(1, 2)
        Me.lblHojinZeiGakuCalc21.Name = "lblHojinZeiGakuCalc21"
        Me.lblHojinZeiGakuCalc21.Size = New System.Drawing.Size(18, 797)
        Me.lblHojinZeiGakuCalc21.TabIndex = 2215
        Me.lblHojinZeiGakuCalc21.Text = "税" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "額" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "控" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "除" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "限" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "度" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "額" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "等" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "の" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "計" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "算"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.縦線_中線のみ
        Me.JalnorexLine55.Location = New System.Drawing.Point(19, 1)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(1, 800)
        Me.JalnorexLine55.TabIndex = 2216
        Me.JalnorexLine55.TabStop = False
        '
        'lblDai2TekiyoKeizokuKyuyoZokaRateOver21
        '
        Dim lblDai2TekiyoKeizokuKyuyoZokaRateOver21_Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai2TekiyoKeizokuKyuyoZokaRateOver21_Appearance69.TextVAlignAsString = "Bottom"
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21.Appearance = lblDai2TekiyoKeizokuKyuyoZokaRateOver21_Appearance69
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21.JustifyFull = True
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21.JustifyPaddingLeft = 1
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21.JustifyPaddingRight = 1
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21.Location = New System.Drawing.Point(51, 279)
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21.Name = "lblDai2TekiyoKeizokuKyuyoZokaRateOver21"
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21.Size = New System.Drawing.Size(183, 20)
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21.TabIndex = 2232
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver21.Text = "(14)≧4％の場合"
        '
        'lblDai2TekiyoKeizokuKyuyoZokaRateOver22
        '
        Dim lblDai2TekiyoKeizokuKyuyoZokaRateOver22_Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblDai2TekiyoKeizokuKyuyoZokaRateOver22_Appearance70.TextHAlignAsString = "Center"
        lblDai2TekiyoKeizokuKyuyoZokaRateOver22_Appearance70.TextVAlignAsString = "Top"
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver22.Appearance = lblDai2TekiyoKeizokuKyuyoZokaRateOver22_Appearance70
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver22.Location = New System.Drawing.Point(51, 301)
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver22.Name = "lblDai2TekiyoKeizokuKyuyoZokaRateOver22"
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver22.Size = New System.Drawing.Size(183, 20)
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver22.TabIndex = 2231
        Me.lblDai2TekiyoKeizokuKyuyoZokaRateOver22.Text = "0.15"
        '
        'lblHojinZeugakuChoseimaeHojinzeiGaku3
        '
        Dim lblHojinZeugakuChoseimaeHojinzeiGaku3_Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblHojinZeugakuChoseimaeHojinzeiGaku3_Appearance74.TextVAlignAsString = "Top"
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku3.Appearance = lblHojinZeugakuChoseimaeHojinzeiGaku3_Appearance74
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku3.Location = New System.Drawing.Point(23, 844)
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku3.Name = "lblHojinZeugakuChoseimaeHojinzeiGaku3"
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku3.Size = New System.Drawing.Size(214, 14)
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku3.TabIndex = 2211
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku3.Text = "若しくは「13」)"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.縦線_中線のみ
        Me.JalnorexLine34.Location = New System.Drawing.Point(408, 1)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 1422)
        Me.JalnorexLine34.TabIndex = 2210
        Me.JalnorexLine34.TabStop = False
        '
        'txtHojinZeugakuChoseimaeHojinzeiGaku
        '
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearTextAndValue
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.Location = New System.Drawing.Point(277, 822)
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.Name = "txtHojinZeugakuChoseimaeHojinzeiGaku"
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.ReadOnly = True
    End Sub
End Class
