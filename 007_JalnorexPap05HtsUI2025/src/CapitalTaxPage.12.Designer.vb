Partial Public Class frmHtsC06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ:  以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim AppearanceStyle1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceStyle15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblChohyoSakuseiAutoHandanKbn
        '
        Me.lblChohyoSakuseiAutoHandanKbn.TabIndex = 3209
        Me.lblChohyoSakuseiAutoHandanKbn.Text = "第六号様式別表十四："
        '
        'lblHiChushoHojinKbn1
        '
        AppearanceStyle1.TextVAlignAsString = "Middle"
        Me.lblHiChushoHojinKbn1.Appearance = AppearanceStyle1
        Me.lblHiChushoHojinKbn1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHiChushoHojinKbn1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHiChushoHojinKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiChushoHojinKbn1.JustifyFull = True
        Me.lblHiChushoHojinKbn1.Location = New System.Drawing.Point(538, 222)
        Me.lblHiChushoHojinKbn1.Name = "lblHiChushoHojinKbn1"
        Me.lblHiChushoHojinKbn1.Size = New System.Drawing.Size(181, 15)
        Me.lblHiChushoHojinKbn1.TabIndex = 1698
        Me.lblHiChushoHojinKbn1.Text = "資本金の額が1億円以下の普通法人"
        '
        'lblKojoChokaKasanGakuNo
        '
        Me.lblKojoChokaKasanGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoChokaKasanGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoChokaKasanGakuNo.IsEllipse = True
        Me.lblKojoChokaKasanGakuNo.Location = New System.Drawing.Point(684, 663)
        Me.lblKojoChokaKasanGakuNo.Name = "lblKojoChokaKasanGakuNo"
        Me.lblKojoChokaKasanGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoChokaKasanGakuNo.TabIndex = 3207
        Me.lblKojoChokaKasanGakuNo.TabStop = False
        Me.lblKojoChokaKasanGakuNo.Text = "9"
        Me.lblKojoChokaKasanGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHiChushoHojinKbn2
        '
        AppearanceStyle2.TextVAlignAsString = "Middle"
        Me.lblHiChushoHojinKbn2.Appearance = AppearanceStyle2
        Me.lblHiChushoHojinKbn2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHiChushoHojinKbn2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHiChushoHojinKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiChushoHojinKbn2.JustifyFull = True
        Me.lblHiChushoHojinKbn2.Location = New System.Drawing.Point(538, 239)
        Me.lblHiChushoHojinKbn2.Name = "lblHiChushoHojinKbn2"
        Me.lblHiChushoHojinKbn2.Size = New System.Drawing.Size(181, 15)
        Me.lblHiChushoHojinKbn2.TabIndex = 2513
        Me.lblHiChushoHojinKbn2.Text = "のうち中小法人等に該当しないもの"
        '
        'lblNo33
        '
        Me.lblNo33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo33.IsEllipse = True
        Me.lblNo33.Location = New System.Drawing.Point(160, 408)
        Me.lblNo33.Name = "lblNo33"
        Me.lblNo33.Size = New System.Drawing.Size(20, 19)
        Me.lblNo33.TabIndex = 1726
        Me.lblNo33.TabStop = False
        Me.lblNo33.Text = "28"
        Me.lblNo33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ShortVer
        Me.JalnorexLine137.LineWidth = 2
        Me.JalnorexLine137.Location = New System.Drawing.Point(0, 375)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(2, 1291)
        Me.JalnorexLine137.TabIndex = 1702
        Me.JalnorexLine137.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleHor
        Me.JalnorexLine7.Location = New System.Drawing.Point(0, 1606)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(825, 3)
        Me.JalnorexLine7.TabIndex = 3202
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine143
        '
        Me.JalnorexLine143.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ShortVer
        Me.JalnorexLine143.Location = New System.Drawing.Point(180, 1608)
        Me.JalnorexLine143.Name = "JalnorexLine143"
        Me.JalnorexLine143.Size = New System.Drawing.Size(1, 58)
        Me.JalnorexLine143.TabIndex = 3206
        Me.JalnorexLine143.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleHor
        Me.JalnorexLine39.Location = New System.Drawing.Point(504, 376)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(5, 1231)
        Me.JalnorexLine39.TabIndex = 1712
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ShortVer
        Me.JalnorexLine138.LineWidth = 2
        Me.JalnorexLine138.Location = New System.Drawing.Point(824, 376)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(2, 1290)
        Me.JalnorexLine138.TabIndex = 1702
        Me.JalnorexLine138.TabStop = False
        '
        'JalnorexLine158
        '
        Me.JalnorexLine158.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ShortVer
        Me.JalnorexLine158.Location = New System.Drawing.Point(504, 1608)
        Me.JalnorexLine158.Name = "JalnorexLine158"
        Me.JalnorexLine158.Size = New System.Drawing.Size(1, 58)
        Me.JalnorexLine158.TabIndex = 3201
        Me.JalnorexLine158.TabStop = False
        Me.JalnorexLine158.Text = "ｘ"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SmallHor
        Me.JalnorexLine33.Location = New System.Drawing.Point(508, 1502)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine33.TabIndex = 3200
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine142
        '
        Me.JalnorexLine142.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SmallHor
        Me.JalnorexLine142.Location = New System.Drawing.Point(529, 1009)
        Me.JalnorexLine142.Name = "JalnorexLine142"
        Me.JalnorexLine142.Size = New System.Drawing.Size(296, 1)
        Me.JalnorexLine142.TabIndex = 3199
        Me.JalnorexLine142.TabStop = False
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SmallHor
        Me.JalnorexLine139.Location = New System.Drawing.Point(509, 815)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(317, 1)
        Me.JalnorexLine139.TabIndex = 3198
        Me.JalnorexLine139.TabStop = False
        '
        'lblKojoChokaKasanGaku
        '
        AppearanceStyle3.TextVAlignAsString = "Middle"
        Me.lblKojoChokaKasanGaku.Appearance = AppearanceStyle3
        Me.lblKojoChokaKasanGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoChokaKasanGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoChokaKasanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoChokaKasanGaku.Location = New System.Drawing.Point(512, 661)
        Me.lblKojoChokaKasanGaku.Name = "lblKojoChokaKasanGaku"
        Me.lblKojoChokaKasanGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblKojoChokaKasanGaku.TabIndex = 3197
        Me.lblKojoChokaKasanGaku.Text = "税額控除超過額相当額の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "加算額"
        '
        'lblNofusubekiTokubetsuzeigaku2
        '
        AppearanceStyle4.TextVAlignAsString = "Middle"
        Me.lblNofusubekiTokubetsuzeigaku2.Appearance = AppearanceStyle4
        Me.lblNofusubekiTokubetsuzeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofusubekiTokubetsuzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofusubekiTokubetsuzeigaku2.JustifyFull = True
        Me.lblNofusubekiTokubetsuzeigaku2.Location = New System.Drawing.Point(2, 1282)
        Me.lblNofusubekiTokubetsuzeigaku2.Name = "lblNofusubekiTokubetsuzeigaku2"
        Me.lblNofusubekiTokubetsuzeigaku2.Size = New System.Drawing.Size(104, 8)
        Me.lblNofusubekiTokubetsuzeigaku2.TabIndex = 2588
        Me.lblNofusubekiTokubetsuzeigaku2.Text = "特別法人事業税額"
        '
        'lblShotokuwari2
        '
        AppearanceStyle5.TextVAlignAsString = "Middle"
        Me.lblShotokuwari2.Appearance = AppearanceStyle5
        Me.lblShotokuwari2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuwari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuwari2.JustifyFull = True
        Me.lblShotokuwari2.Location = New System.Drawing.Point(3, 1120)
        Me.lblShotokuwari2.Name = "lblShotokuwari2"
        Me.lblShotokuwari2.Size = New System.Drawing.Size(151, 17)
        Me.lblShotokuwari2.TabIndex = 2587
        Me.lblShotokuwari2.Text = "特別法人事業税額"
        '
        'lblKasoukeiriKojogaku2
        '
        AppearanceStyle6.TextVAlignAsString = "Middle"
        Me.lblKasoukeiriKojogaku2.Appearance = AppearanceStyle6
        Me.lblKasoukeiriKojogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasoukeiriKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKasoukeiriKojogaku2.JustifyFull = True
        Me.lblKasoukeiriKojogaku2.Location = New System.Drawing.Point(4, 1218)
        Me.lblKasoukeiriKojogaku2.Name = "lblKasoukeiriKojogaku2"
        Me.lblKasoukeiriKojogaku2.Size = New System.Drawing.Size(104, 14)
        Me.lblKasoukeiriKojogaku2.TabIndex = 2586
        Me.lblKasoukeiriKojogaku2.Text = "法人事業税額の控除額"
        '
        'lblSozeiJoyakuKoujogaku2
        '
        AppearanceStyle7.TextVAlignAsString = "Middle"
        Me.lblSozeiJoyakuKoujogaku2.Appearance = AppearanceStyle7
        Me.lblSozeiJoyakuKoujogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSozeiJoyakuKoujogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSozeiJoyakuKoujogaku2.JustifyFull = True
        Me.lblSozeiJoyakuKoujogaku2.Location = New System.Drawing.Point(254, 1254)
        Me.lblSozeiJoyakuKoujogaku2.Name = "lblSozeiJoyakuKoujogaku2"
        Me.lblSozeiJoyakuKoujogaku2.Size = New System.Drawing.Size(104, 14)
        Me.lblSozeiJoyakuKoujogaku2.TabIndex = 2585
        Me.lblSozeiJoyakuKoujogaku2.Text = "特別法人事業税額の控除額"
        '
        'lblToukiChihohoujin2
        '
        AppearanceStyle8.TextVAlignAsString = "Middle"
        Me.lblToukiChihohoujin2.Appearance = AppearanceStyle8
        Me.lblToukiChihohoujin2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToukiChihohoujin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblToukiChihohoujin2.JustifyFull = True
        Me.lblToukiChihohoujin2.Location = New System.Drawing.Point(4, 1259)
        Me.lblToukiChihohoujin2.Name = "lblToukiChihohoujin2"
        Me.lblToukiChihohoujin2.Size = New System.Drawing.Size(104, 12)
        Me.lblToukiChihohoujin2.TabIndex = 2584
        Me.lblToukiChihohoujin2.Text = "当期分の特別法人事業税額"
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SmallHor
        Me.JalnorexLine96.Location = New System.Drawing.Point(0, 1271)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine96.TabIndex = 1907
        Me.JalnorexLine96.TabStop = False
        '
        'lblShunyuwariChihoSpecialZei2
        '
        AppearanceStyle9.TextVAlignAsString = "Middle"
        Me.lblShunyuwariChihoSpecialZei2.Appearance = AppearanceStyle9
        Me.lblShunyuwariChihoSpecialZei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuwariChihoSpecialZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuwariChihoSpecialZei2.JustifyFull = True
        Me.lblShunyuwariChihoSpecialZei2.Location = New System.Drawing.Point(3, 1152)
        Me.lblShunyuwariChihoSpecialZei2.Name = "lblShunyuwariChihoSpecialZei2"
        Me.lblShunyuwariChihoSpecialZei2.Size = New System.Drawing.Size(151, 17)
        Me.lblShunyuwariChihoSpecialZei2.TabIndex = 2582
        Me.lblShunyuwariChihoSpecialZei2.Text = "特別法人事業税額"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SmallHor
        Me.JalnorexLine18.LineWidth = 2
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 325)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine18.TabIndex = 1610
        Me.JalnorexLine18.TabStop = False
        '
        'lblNofusubekiTokubetsuzeigakuCalc4
        '
        AppearanceStyle10.TextHAlignAsString = "Center"
        AppearanceStyle10.TextVAlignAsString = "Middle"
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Appearance = AppearanceStyle10
        Me.lblNofusubekiTokubetsuzeigakuCalc4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofusubekiTokubetsuzeigakuCalc4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Font = New System.Drawing.Font("ＭＳ ゴシック", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Location = New System.Drawing.Point(66, 1292)
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Name = "lblNofusubekiTokubetsuzeigakuCalc4"
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Size = New System.Drawing.Size(4, 10)
        Me.lblNofusubekiTokubetsuzeigakuCalc4.TabIndex = 2442
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Text = "－"
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ShortVer
        Me.JalnorexLine135.Location = New System.Drawing.Point(800, 1568)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(1, 39)
        Me.JalnorexLine135.TabIndex = 2578
        Me.JalnorexLine135.TabStop = False
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ShortVer
        Me.JalnorexLine134.Location = New System.Drawing.Point(684, 1568)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(1, 39)
        Me.JalnorexLine134.TabIndex = 2578
        Me.JalnorexLine134.TabStop = False
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ShortVer
        Me.JalnorexLine133.Location = New System.Drawing.Point(639, 1568)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(1, 98)
        Me.JalnorexLine133.TabIndex = 2578
        Me.JalnorexLine133.TabStop = False
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleHor
        Me.JalnorexLine95.Location = New System.Drawing.Point(1, 1335)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(825, 3)
        Me.JalnorexLine95.TabIndex = 1913
        Me.JalnorexLine95.TabStop = False
        '
        'lblSashihikiTokubetsuZeiGaku3
        '
        AppearanceStyle11.TextHAlignAsString = "Center"
        AppearanceStyle11.TextVAlignAsString = "Middle"
        Me.lblSashihikiTokubetsuZeiGaku3.Appearance = AppearanceStyle11
        Me.lblSashihikiTokubetsuZeiGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiTokubetsuZeiGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiTokubetsuZeiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiTokubetsuZeiGaku3.JustifyFull = True
        Me.lblSashihikiTokubetsuZeiGaku3.Location = New System.Drawing.Point(304, 1220)
        Me.lblSashihikiTokubetsuZeiGaku3.Name = "lblSashihikiTokubetsuZeiGaku3"
        Me.lblSashihikiTokubetsuZeiGaku3.Size = New System.Drawing.Size(5, 12)
        Me.lblSashihikiTokubetsuZeiGaku3.TabIndex = 2557
        Me.lblSashihikiTokubetsuZeiGaku3.Text = "－"
        '
        'lblSashihikiTokubetsuZeiGaku4
        '
        Me.lblSashihikiTokubetsuZeiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiTokubetsuZeiGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiTokubetsuZeiGaku4.IsEllipse = True
        Me.lblSashihikiTokubetsuZeiGaku4.Location = New System.Drawing.Point(311, 1220)
        Me.lblSashihikiTokubetsuZeiGaku4.Name = "lblSashihikiTokubetsuZeiGaku4"
        Me.lblSashihikiTokubetsuZeiGaku4.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiTokubetsuZeiGaku4.TabIndex = 2556
        Me.lblSashihikiTokubetsuZeiGaku4.TabStop = False
        Me.lblSashihikiTokubetsuZeiGaku4.Text = "56"
        Me.lblSashihikiTokubetsuZeiGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiTokubetsuZeiGaku2
        '
        Me.lblSashihikiTokubetsuZeiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiTokubetsuZeiGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiTokubetsuZeiGaku2.IsEllipse = True
        Me.lblSashihikiTokubetsuZeiGaku2.Location = New System.Drawing.Point(292, 1220)
        Me.lblSashihikiTokubetsuZeiGaku2.Name = "lblSashihikiTokubetsuZeiGaku2"
        Me.lblSashihikiTokubetsuZeiGaku2.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiTokubetsuZeiGaku2.TabIndex = 2542
        Me.lblSashihikiTokubetsuZeiGaku2.TabStop = False
        Me.lblSashihikiTokubetsuZeiGaku2.Text = "55"
        Me.lblSashihikiTokubetsuZeiGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiTokubetsuZeiGaku1
        '
        AppearanceStyle12.TextVAlignAsString = "Middle"
        Me.lblSashihikiTokubetsuZeiGaku1.Appearance = AppearanceStyle12
        Me.lblSashihikiTokubetsuZeiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiTokubetsuZeiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiTokubetsuZeiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTokubetsuZeiGaku1.Location = New System.Drawing.Point(258, 1203)
        Me.lblSashihikiTokubetsuZeiGaku1.Name = "lblSashihikiTokubetsuZeiGaku1"
        Me.lblSashihikiTokubetsuZeiGaku1.Size = New System.Drawing.Size(102, 22)
        Me.lblSashihikiTokubetsuZeiGaku1.TabIndex = 1844
        Me.lblSashihikiTokubetsuZeiGaku1.Text = "差引特別法人事業税額"
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ShortVer
        Me.JalnorexLine90.Location = New System.Drawing.Point(251, 1201)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(1, 135)
        Me.JalnorexLine90.TabIndex = 2434
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LongVer
        Me.JalnorexLine132.Location = New System.Drawing.Point(251, 1304)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(252, 31)
        Me.JalnorexLine132.TabIndex = 2577
        Me.JalnorexLine132.TabStop = False
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SmallHor
        Me.JalnorexLine131.Location = New System.Drawing.Point(0, 1303)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine131.TabIndex = 2576
        Me.JalnorexLine131.TabStop = False
        '
        'lblSashihikiJigyoZeiGaku6
        '
        Me.lblSashihikiJigyoZeiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiJigyoZeiGaku6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiJigyoZeiGaku6.IsEllipse = True
        Me.lblSashihikiJigyoZeiGaku6.Location = New System.Drawing.Point(75, 867)
        Me.lblSashihikiJigyoZeiGaku6.Name = "lblSashihikiJigyoZeiGaku6"
        Me.lblSashihikiJigyoZeiGaku6.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiJigyoZeiGaku6.TabIndex = 2575
        Me.lblSashihikiJigyoZeiGaku6.TabStop = False
        Me.lblSashihikiJigyoZeiGaku6.Text = "42"
        Me.lblSashihikiJigyoZeiGaku6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiJigyoZeiGaku5
        '
        AppearanceStyle13.TextHAlignAsString = "Center"
        AppearanceStyle13.TextVAlignAsString = "Middle"
        Me.lblSashihikiJigyoZeiGaku5.Appearance = AppearanceStyle13
        Me.lblSashihikiJigyoZeiGaku5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiJigyoZeiGaku5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiJigyoZeiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiJigyoZeiGaku5.Location = New System.Drawing.Point(63, 869)
        Me.lblSashihikiJigyoZeiGaku5.Name = "lblSashihikiJigyoZeiGaku5"
        Me.lblSashihikiJigyoZeiGaku5.Size = New System.Drawing.Size(12, 10)
        Me.lblSashihikiJigyoZeiGaku5.TabIndex = 2574
        Me.lblSashihikiJigyoZeiGaku5.Text = "－"
        '
        'JalnorexLine117
        '
        Me.JalnorexLine117.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SmallHor
        Me.JalnorexLine117.Location = New System.Drawing.Point(1, 849)
        Me.JalnorexLine117.Name = "JalnorexLine117"
        Me.JalnorexLine117.Size = New System.Drawing.Size(503, 1)
        Me.JalnorexLine117.TabIndex = 2573
        Me.JalnorexLine117.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SmallHor
        Me.JalnorexLine128.Location = New System.Drawing.Point(508, 1568)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine128.TabIndex = 2570
        Me.JalnorexLine128.TabStop = False
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ShortVer
        Me.JalnorexLine116.Location = New System.Drawing.Point(766, 1436)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(1, 34)
        Me.JalnorexLine116.TabIndex = 2568
        Me.JalnorexLine116.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SmallHor
        Me.JalnorexLine77.Location = New System.Drawing.Point(508, 1469)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine77.TabIndex = 2567
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SmallHor
        Me.JalnorexLine76.Location = New System.Drawing.Point(507, 1435)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(319, 1)
        Me.JalnorexLine76.TabIndex = 2566
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SmallHor
        Me.JalnorexLine19.Location = New System.Drawing.Point(508, 1402)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine19.TabIndex = 2565
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SmallHor
        Me.JalnorexLine10.Location = New System.Drawing.Point(504, 1368)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(322, 1)
        Me.JalnorexLine10.TabIndex = 2564
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine154
        '
        Me.JalnorexLine154.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleHor
        Me.JalnorexLine154.Location = New System.Drawing.Point(508, 1269)
        Me.JalnorexLine154.Name = "JalnorexLine154"
        Me.JalnorexLine154.Size = New System.Drawing.Size(317, 3)
        Me.JalnorexLine154.TabIndex = 2066
        Me.JalnorexLine154.TabStop = False
        '
        'lblTokuteiKifuKojoGaku
        '
        AppearanceStyle14.TextVAlignAsString = "Middle"
        Me.lblTokuteiKifuKojoGaku.Appearance = AppearanceStyle14
        Me.lblTokuteiKifuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokuteiKifuKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKifuKojoGaku.Location = New System.Drawing.Point(512, 629)
        Me.lblTokuteiKifuKojoGaku.Name = "lblTokuteiKifuKojoGaku"
        Me.lblTokuteiKifuKojoGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblTokuteiKifuKojoGaku.TabIndex = 2560
        Me.lblTokuteiKifuKojoGaku.Text = "道府県民税の特定寄附金税額控除額"
        '
        'txtTokuteiKifuKojoGaku
        '
        Me.txtTokuteiKifuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtTokuteiKifuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKifuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtTokuteiKifuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokuteiKifuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokuteiKifuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKifuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKifuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKifuKojoGaku.Location = New System.Drawing.Point(712, 632)
        Me.txtTokuteiKifuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKifuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKifuKojoGaku.Name = "txtTokuteiKifuKojoGaku"
        Me.txtTokuteiKifuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectNext, GrapeCity.Win.Input.KeyActions.SelectPrevious})
        Me.txtTokuteiKifuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtTokuteiKifuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKifuKojoGaku.TabIndex = 22
        Me.txtTokuteiKifuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokuteiKifuKojoGaku.Value = Nothing
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ShortVer
        Me.JalnorexLine112.Location = New System.Drawing.Point(108, 817)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(1, 68)
        Me.JalnorexLine112.TabIndex = 2558
        Me.JalnorexLine112.TabStop = False
        '
        'lblKingaku49CalcSig05
        '
        AppearanceStyle15.TextHAlignAsString = "Center"
        AppearanceStyle15.TextVAlignAsString = "Middle"
        Me.lblKingaku49CalcSig05.Appearance = AppearanceStyle15
        Me.lblKingaku49CalcSig05.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku49CalcSig05.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku49CalcSig05.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblKingaku49CalcSig05.JustifyFull = True
        Me.lblKingaku49CalcSig05.Location = New System.Drawing.Point(337, 964)
        Me.lblKingaku49CalcSig05.Name = "lblKingaku49CalcSig05"
        Me.lblKingaku49CalcSig05.Size = New System.Drawing.Size(5, 12)
        Me.lblKingaku49CalcSig05.TabIndex = 2557
        Me.lblKingaku49CalcSig05.Text = "－"
        '
        'lblKingaku49Calc50
        '
        Me.lblKingaku49Calc50.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblKingaku49Calc50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku49Calc50.IsEllipse = True
        Me.lblKingaku49Calc50.Location = New System.Drawing.Point(344, 964)
        Me.lblKingaku49Calc50.Name = "lblKingaku49Calc50"
        Me.lblKingaku49Calc50.Size = New System.Drawing.Size(12, 12)
        Me.lblKingaku49Calc50.TabIndex = 2556
        Me.lblKingaku49Calc50.TabStop = False
        Me.lblKingaku49Calc50.Text = "45"
        Me.lblKingaku49Calc50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtJigyoTokuteiKifuKojoGaku
        '
        Me.txtJigyoTokuteiKifuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtJigyoTokuteiKifuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoTokuteiKifuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtJigyoTokuteiKifuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoTokuteiKifuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtJigyoTokuteiKifuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTokuteiKifuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoTokuteiKifuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(140, 823)
        Me.txtJigyoTokuteiKifuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoTokuteiKifuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoTokuteiKifuKojoGaku.Name = "txtJigyoTokuteiKifuKojoGaku"
        Me.txtJigyoTokuteiKifuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectAll, GrapeCity.Win.Input.KeyActions.SelectNext, GrapeCity.Win.Input.KeyActions.SelectPrevious})
        Me.txtJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtJigyoTokuteiKifuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTokuteiKifuKojoGaku.TabIndex = 45
        Me.txtJigyoTokuteiKifuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoTokuteiKifuKojoGaku.Value = Nothing
        '
        'lblSashihikiJigyoZeiGakuNo
        '
        Me.lblSashihikiJigyoZeiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiJigyoZeiGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiJigyoZeiGakuNo.IsEllipse = True
        Me.lblSashihikiJigyoZeiGakuNo.Location = New System.Drawing.Point(112, 858)
        Me.lblSashihikiJigyoZeiGakuNo.Name = "lblSashihikiJigyoZeiGakuNo"
        Me.lblSashihikiJigyoZeiGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblSashihikiJigyoZeiGakuNo.TabIndex = 2553
        Me.lblSashihikiJigyoZeiGakuNo.TabStop = False
        Me.lblSashihikiJigyoZeiGakuNo.Text = "43"
        Me.lblSashihikiJigyoZeiGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoTokuteiKifuKojoGakuNo
        '
        Me.lblJigyoTokuteiKifuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoTokuteiKifuKojoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoTokuteiKifuKojoGakuNo.IsEllipse = True
        Me.lblJigyoTokuteiKifuKojoGakuNo.Location = New System.Drawing.Point(112, 823)
        Me.lblJigyoTokuteiKifuKojoGakuNo.Name = "lblJigyoTokuteiKifuKojoGakuNo"
        Me.lblJigyoTokuteiKifuKojoGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblJigyoTokuteiKifuKojoGakuNo.TabIndex = 2553
        Me.lblJigyoTokuteiKifuKojoGakuNo.TabStop = False
        Me.lblJigyoTokuteiKifuKojoGakuNo.Text = "41"
        Me.lblJigyoTokuteiKifuKojoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
