Partial Public Class frmHtsChihoBasic
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '* メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    '* Windows フォーム デザイナを使用して変更できます。  
    '* コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance316 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance317 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance318 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance319 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance320 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance321 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance322 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance323 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance324 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance325 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance326 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance327 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance328 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance329 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance331 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance330 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance332 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance333 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance334 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance335 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance336 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance337 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance338 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance316.TextHAlignAsString = "Center"
        Appearance316.TextVAlignAsString = "Middle"
        Me.lblKazeiStandardZeigakuNo1.Appearance = Appearance316
        Me.lblKazeiStandardZeigakuNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiStandardZeigakuNo1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiStandardZeigakuNo1.Location = New System.Drawing.Point(662, 10)
        Me.lblKazeiStandardZeigakuNo1.Name = "lblKazeiStandardZeigakuNo1"
        Me.lblKazeiStandardZeigakuNo1.Size = New System.Drawing.Size(29, 48)
        Me.lblKazeiStandardZeigakuNo1.TabIndex = 50
        Me.lblKazeiStandardZeigakuNo1.Text = "1"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine9.Location = New System.Drawing.Point(447, 109)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine9.TabIndex = 99
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine8.Location = New System.Drawing.Point(447, 84)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine8.TabIndex = 98
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine7.Location = New System.Drawing.Point(447, 59)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine7.TabIndex = 97
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.dot
        Me.JalnorexLine6.Location = New System.Drawing.Point(446, 7)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 129)
        Me.JalnorexLine6.TabIndex = 93
        Me.JalnorexLine6.TabStop = False
        '
        'lblHoujinzeigakuNoKeisan
        '
        Appearance317.TextHAlignAsString = "Center"
        Appearance317.TextVAlignAsString = "Middle"
        Me.lblHoujinzeigakuNoKeisan.Appearance = Appearance317
        Me.lblHoujinzeigakuNoKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHoujinzeigakuNoKeisan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoujinzeigakuNoKeisan.Location = New System.Drawing.Point(422, 12)
        Me.lblHoujinzeigakuNoKeisan.Name = "lblHoujinzeigakuNoKeisan"
        Me.lblHoujinzeigakuNoKeisan.Size = New System.Drawing.Size(24, 121)
        Me.lblHoujinzeigakuNoKeisan.TabIndex = 47
        Me.lblHoujinzeigakuNoKeisan.Text = "法人税額の計算"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.dot
        Me.JalnorexLine46.Location = New System.Drawing.Point(274, 291)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine46.TabIndex = 1243
        Me.JalnorexLine46.TabStop = False
        '
        'lblTokiKakuteiGaku
        '
        Appearance318.TextHAlignAsString = "Center"
        Appearance318.TextVAlignAsString = "Middle"
        Me.lblTokiKakuteiGaku.Appearance = Appearance318
        Me.lblTokiKakuteiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiKakuteiGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKakuteiGaku.JustifyFull = True
        Me.lblTokiKakuteiGaku.Location = New System.Drawing.Point(5, 294)
        Me.lblTokiKakuteiGaku.Name = "lblTokiKakuteiGaku"
        Me.lblTokiKakuteiGaku.Size = New System.Drawing.Size(267, 23)
        Me.lblTokiKakuteiGaku.TabIndex = 70
        Me.lblTokiKakuteiGaku.Text = "法人税の当期確定税額"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.solidWithDoubleLine
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(3, 291)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(408, 28)
        Me.JalnorexLine22.TabIndex = 4
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.dot
        Me.JalnorexLine24.Location = New System.Drawing.Point(244, 250)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine24.TabIndex = 76
        Me.JalnorexLine24.TabStop = False
        '
        'lblShunyuGakuNo43
        '
        Appearance319.TextHAlignAsString = "Center"
        Appearance319.TextVAlignAsString = "Middle"
        Me.lblShunyuGakuNo43.Appearance = Appearance319
        Me.lblShunyuGakuNo43.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuGakuNo43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuGakuNo43.Location = New System.Drawing.Point(245, 253)
        Me.lblShunyuGakuNo43.Name = "lblShunyuGakuNo43"
        Me.lblShunyuGakuNo43.Size = New System.Drawing.Size(29, 23)
        Me.lblShunyuGakuNo43.TabIndex = 77
        Me.lblShunyuGakuNo43.Text = "43"
        '
        'lblShunyuGaku
        '
        Appearance320.TextHAlignAsString = "Center"
        Appearance320.TextVAlignAsString = "Middle"
        Me.lblShunyuGaku.Appearance = Appearance320
        Me.lblShunyuGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuGaku.JustifyFull = True
        Me.lblShunyuGaku.Location = New System.Drawing.Point(5, 253)
        Me.lblShunyuGaku.Name = "lblShunyuGaku"
        Me.lblShunyuGaku.Size = New System.Drawing.Size(235, 23)
        Me.lblShunyuGaku.TabIndex = 69
        Me.lblShunyuGaku.Text = "収入金額総額"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.solidWithDoubleLine
        Me.JalnorexLine27.LineWidth = 2
        Me.JalnorexLine27.Location = New System.Drawing.Point(3, 250)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(408, 28)
        Me.JalnorexLine27.TabIndex = 3
        Me.JalnorexLine27.TabStop = False
        '
        'lblHojinShotokuGakuNo71
        '
        Appearance321.TextHAlignAsString = "Center"
        Appearance321.TextVAlignAsString = "Middle"
        Me.lblHojinShotokuGakuNo71.Appearance = Appearance321
        Me.lblHojinShotokuGakuNo71.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinShotokuGakuNo71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinShotokuGakuNo71.Location = New System.Drawing.Point(245, 212)
        Me.lblHojinShotokuGakuNo71.Name = "lblHojinShotokuGakuNo71"
        Me.lblHojinShotokuGakuNo71.Size = New System.Drawing.Size(29, 23)
        Me.lblHojinShotokuGakuNo71.TabIndex = 75
        Me.lblHojinShotokuGakuNo71.Text = "71"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.dot
        Me.JalnorexLine28.Location = New System.Drawing.Point(274, 209)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine28.TabIndex = 1231
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.dot
        Me.JalnorexLine29.Location = New System.Drawing.Point(244, 209)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine29.TabIndex = 1230
        Me.JalnorexLine29.TabStop = False
        '
        'lblHojinShotokuGaku
        '
        Appearance322.TextHAlignAsString = "Center"
        Appearance322.TextVAlignAsString = "Middle"
        Me.lblHojinShotokuGaku.Appearance = Appearance322
        Me.lblHojinShotokuGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinShotokuGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinShotokuGaku.JustifyFull = True
        Me.lblHojinShotokuGaku.Location = New System.Drawing.Point(5, 212)
        Me.lblHojinShotokuGaku.Name = "lblHojinShotokuGaku"
        Me.lblHojinShotokuGaku.Size = New System.Drawing.Size(235, 23)
        Me.lblHojinShotokuGaku.TabIndex = 68
        Me.lblHojinShotokuGaku.Text = "法人税の所得金額"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.solidWithDoubleLine
        Me.JalnorexLine30.LineWidth = 2
        Me.JalnorexLine30.Location = New System.Drawing.Point(3, 209)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(408, 28)
        Me.JalnorexLine30.TabIndex = 2
        Me.JalnorexLine30.TabStop = False
        '
        'lblShotokuSashihikiTotalNo70
        '
        Appearance323.TextHAlignAsString = "Center"
        Appearance323.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotalNo70.Appearance = Appearance323
        Me.lblShotokuSashihikiTotalNo70.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuSashihikiTotalNo70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalNo70.Location = New System.Drawing.Point(245, 161)
        Me.lblShotokuSashihikiTotalNo70.Name = "lblShotokuSashihikiTotalNo70"
        Me.lblShotokuSashihikiTotalNo70.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuSashihikiTotalNo70.TabIndex = 46
        Me.lblShotokuSashihikiTotalNo70.Text = "70"
        '
        'lblShotokuToukiKojoGakuNo69
        '
        Appearance324.TextHAlignAsString = "Center"
        Appearance324.TextVAlignAsString = "Middle"
        Me.lblShotokuToukiKojoGakuNo69.Appearance = Appearance324
        Me.lblShotokuToukiKojoGakuNo69.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuToukiKojoGakuNo69.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToukiKojoGakuNo69.Location = New System.Drawing.Point(245, 136)
        Me.lblShotokuToukiKojoGakuNo69.Name = "lblShotokuToukiKojoGakuNo69"
        Me.lblShotokuToukiKojoGakuNo69.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuToukiKojoGakuNo69.TabIndex = 45
        Me.lblShotokuToukiKojoGakuNo69.Text = "69"
        '
        'lblShotokuGaikokuHojinZeiNo68
        '
        Appearance325.TextHAlignAsString = "Center"
        Appearance325.TextVAlignAsString = "Middle"
        Me.lblShotokuGaikokuHojinZeiNo68.Appearance = Appearance325
        Me.lblShotokuGaikokuHojinZeiNo68.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuGaikokuHojinZeiNo68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGaikokuHojinZeiNo68.Location = New System.Drawing.Point(245, 111)
        Me.lblShotokuGaikokuHojinZeiNo68.Name = "lblShotokuGaikokuHojinZeiNo68"
        Me.lblShotokuGaikokuHojinZeiNo68.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuGaikokuHojinZeiNo68.TabIndex = 44
        Me.lblShotokuGaikokuHojinZeiNo68.Text = "68"
        '
        'lblShotokuToshiModoshiGakuNo67
        '
        Appearance326.TextHAlignAsString = "Center"
        Appearance326.TextVAlignAsString = "Middle"
        Me.lblShotokuToshiModoshiGakuNo67.Appearance = Appearance326
        Me.lblShotokuToshiModoshiGakuNo67.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuToshiModoshiGakuNo67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToshiModoshiGakuNo67.Location = New System.Drawing.Point(245, 86)
        Me.lblShotokuToshiModoshiGakuNo67.Name = "lblShotokuToshiModoshiGakuNo67"
        Me.lblShotokuToshiModoshiGakuNo67.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuToshiModoshiGakuNo67.TabIndex = 43
        Me.lblShotokuToshiModoshiGakuNo67.Text = "67"
        '
        'lblShotokuToshiKuriireGakuNo66
        '
        Appearance327.TextHAlignAsString = "Center"
        Appearance327.TextVAlignAsString = "Middle"
        Me.lblShotokuToshiKuriireGakuNo66.Appearance = Appearance327
        Me.lblShotokuToshiKuriireGakuNo66.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuToshiKuriireGakuNo66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToshiKuriireGakuNo66.Location = New System.Drawing.Point(245, 61)
        Me.lblShotokuToshiKuriireGakuNo66.Name = "lblShotokuToshiKuriireGakuNo66"
        Me.lblShotokuToshiKuriireGakuNo66.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuToshiKuriireGakuNo66.TabIndex = 42
        Me.lblShotokuToshiKuriireGakuNo66.Text = "66"
        '
        'lblShotokuKasanShotokuZeiNo65
        '
        Appearance328.TextHAlignAsString = "Center"
        Appearance328.TextVAlignAsString = "Middle"
        Me.lblShotokuKasanShotokuZeiNo65.Appearance = Appearance328
        Me.lblShotokuKasanShotokuZeiNo65.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKasanShotokuZeiNo65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKasanShotokuZeiNo65.Location = New System.Drawing.Point(245, 36)
        Me.lblShotokuKasanShotokuZeiNo65.Name = "lblShotokuKasanShotokuZeiNo65"
        Me.lblShotokuKasanShotokuZeiNo65.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuKasanShotokuZeiNo65.TabIndex = 35
        Me.lblShotokuKasanShotokuZeiNo65.Text = "65"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.dot
        Me.JalnorexLine31.Location = New System.Drawing.Point(274, 7)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 178)
        Me.JalnorexLine31.TabIndex = 29
        Me.JalnorexLine31.TabStop = False
        '
        'lblShotokuSashihikiTotal
        '
        Appearance329.TextHAlignAsString = "Center"
        Appearance329.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotal.Appearance = Appearance329
        Me.lblShotokuSashihikiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuSashihikiTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotal.Location = New System.Drawing.Point(30, 136)
        Me.lblShotokuSashihikiTotal.Name = "lblShotokuSashihikiTotal"
        Me.lblShotokuSashihikiTotal.Size = New System.Drawing.Size(214, 23)
        Me.lblShotokuSashihikiTotal.TabIndex = 39
        Me.lblShotokuSashihikiTotal.Text = "仮　　　　計"
        '
        'lblShotokuToukiKojoGaku
        '
        Appearance331.TextHAlignAsString = "Center"
        Appearance331.TextVAlignAsString = "Middle"
        Me.lblShotokuToukiKojoGaku.Appearance = Appearance331
        Me.lblShotokuToukiKojoGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuToukiKojoGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToukiKojoGaku.JustifyFull = True
        Me.lblShotokuToukiKojoGaku.Location = New System.Drawing.Point(30, 161)
        Me.lblShotokuToukiKojoGaku.Name = "lblShotokuToukiKojoGaku"
        Me.lblShotokuToukiKojoGaku.Size = New System.Drawing.Size(214, 23)
        Me.lblShotokuToukiKojoGaku.TabIndex = 38
        Me.lblShotokuToukiKojoGaku.Text = "欠損金の当期控除額"
        '
        'lblShotokuGaikokuHojinZei
        '
        Appearance330.TextHAlignAsString = "Center"
        Appearance330.TextVAlignAsString = "Middle"
        Me.lblShotokuGaikokuHojinZei.Appearance = Appearance330
        Me.lblShotokuGaikokuHojinZei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuGaikokuHojinZei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGaikokuHojinZei.JustifyFull = True
        Me.lblShotokuGaikokuHojinZei.Location = New System.Drawing.Point(55, 111)
        Me.lblShotokuGaikokuHojinZei.Name = "lblShotokuGaikokuHojinZei"
        Me.lblShotokuGaikokuHojinZei.Size = New System.Drawing.Size(189, 23)
        Me.lblShotokuGaikokuHojinZei.TabIndex = 37
        Me.lblShotokuGaikokuHojinZei.Text = "外国法人税額"
        '
        'lblShotokuToshiModoshiGaku
        '
        Appearance332.TextHAlignAsString = "Center"
        Appearance332.TextVAlignAsString = "Middle"
        Me.lblShotokuToshiModoshiGaku.Appearance = Appearance332
        Me.lblShotokuToshiModoshiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuToshiModoshiGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToshiModoshiGaku.JustifyFull = True
        Me.lblShotokuToshiModoshiGaku.Location = New System.Drawing.Point(55, 86)
        Me.lblShotokuToshiModoshiGaku.Name = "lblShotokuToshiModoshiGaku"
        Me.lblShotokuToshiModoshiGaku.Size = New System.Drawing.Size(189, 23)
        Me.lblShotokuToshiModoshiGaku.TabIndex = 40
        Me.lblShotokuToshiModoshiGaku.Text = "海外投資損失準備金戻入"
        '
        'lblShotokuToshiKuriireGaku
        '
        Appearance333.TextHAlignAsString = "Center"
        Appearance333.TextVAlignAsString = "Middle"
        Me.lblShotokuToshiKuriireGaku.Appearance = Appearance333
        Me.lblShotokuToshiKuriireGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuToshiKuriireGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToshiKuriireGaku.JustifyFull = True
        Me.lblShotokuToshiKuriireGaku.Location = New System.Drawing.Point(55, 61)
        Me.lblShotokuToshiKuriireGaku.Name = "lblShotokuToshiKuriireGaku"
        Me.lblShotokuToshiKuriireGaku.Size = New System.Drawing.Size(189, 23)
        Me.lblShotokuToshiKuriireGaku.TabIndex = 39
        Me.lblShotokuToshiKuriireGaku.Text = "海外投資損失準備金繰入"
        '
        'lblGenzan
        '
        Appearance334.TextHAlignAsString = "Center"
        Appearance334.TextVAlignAsString = "Middle"
        Me.lblGenzan.Appearance = Appearance334
        Me.lblGenzan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenzan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenzan.Location = New System.Drawing.Point(30, 85)
        Me.lblGenzan.Name = "lblGenzan"
        Me.lblGenzan.Size = New System.Drawing.Size(24, 49)
        Me.lblGenzan.TabIndex = 41
        Me.lblGenzan.Text = "減算"
        '
        'lblKasan
        '
        Appearance335.TextHAlignAsString = "Center"
        Appearance335.TextVAlignAsString = "Middle"
        Me.lblKasan.Appearance = Appearance335
        Me.lblKasan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKasan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasan.Location = New System.Drawing.Point(30, 35)
        Me.lblKasan.Name = "lblKasan"
        Me.lblKasan.Size = New System.Drawing.Size(24, 49)
        Me.lblKasan.TabIndex = 38
        Me.lblKasan.Text = "加算"
        '
        'lblShotokuKingakuNoKeisan
        '
        Appearance336.TextHAlignAsString = "Center"
        Appearance336.TextVAlignAsString = "Middle"
        Me.lblShotokuKingakuNoKeisan.Appearance = Appearance336
        Me.lblShotokuKingakuNoKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKingakuNoKeisan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKingakuNoKeisan.Location = New System.Drawing.Point(5, 12)
        Me.lblShotokuKingakuNoKeisan.Name = "lblShotokuKingakuNoKeisan"
        Me.lblShotokuKingakuNoKeisan.Size = New System.Drawing.Size(24, 168)
        Me.lblShotokuKingakuNoKeisan.TabIndex = 23
        Me.lblShotokuKingakuNoKeisan.Text = "所得金額の計算の内訳"
        '
        'lblShotokuKasanShotokuZei
        '
        Appearance337.TextHAlignAsString = "Center"
        Appearance337.TextVAlignAsString = "Middle"
        Me.lblShotokuKasanShotokuZei.Appearance = Appearance337
        Me.lblShotokuKasanShotokuZei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKasanShotokuZei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKasanShotokuZei.JustifyFull = True
        Me.lblShotokuKasanShotokuZei.Location = New System.Drawing.Point(55, 36)
        Me.lblShotokuKasanShotokuZei.Name = "lblShotokuKasanShotokuZei"
        Me.lblShotokuKasanShotokuZei.Size = New System.Drawing.Size(189, 23)
        Me.lblShotokuKasanShotokuZei.TabIndex = 34
        Me.lblShotokuKasanShotokuZei.Text = "損金に算入した所得税額"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine32.Location = New System.Drawing.Point(29, 159)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(382, 1)
        Me.JalnorexLine32.TabIndex = 89
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine33.Location = New System.Drawing.Point(29, 134)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(382, 1)
        Me.JalnorexLine33.TabIndex = 88
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine34.Location = New System.Drawing.Point(54, 109)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(356, 1)
        Me.JalnorexLine34.TabIndex = 87
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine35.Location = New System.Drawing.Point(29, 84)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(382, 1)
        Me.JalnorexLine35.TabIndex = 86
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine36.Location = New System.Drawing.Point(54, 59)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(356, 1)
        Me.JalnorexLine36.TabIndex = 85
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.dot
        Me.JalnorexLine37.Location = New System.Drawing.Point(54, 34)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 100)
        Me.JalnorexLine37.TabIndex = 36
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.dot
        Me.JalnorexLine38.Location = New System.Drawing.Point(244, 7)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 178)
        Me.JalnorexLine38.TabIndex = 28
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.dot
        Me.JalnorexLine39.Location = New System.Drawing.Point(29, 7)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 178)
        Me.JalnorexLine39.TabIndex = 37
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.solid
        Me.JalnorexLine40.Location = New System.Drawing.Point(29, 34)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(382, 1)
        Me.JalnorexLine40.TabIndex = 33
        Me.JalnorexLine40.TabStop = False
        '
        'lblShotokuGaku
        '
        Appearance338.TextHAlignAsString = "Center"
        Appearance338.TextVAlignAsString = "Middle"
        Me.lblShotokuGaku.Appearance = Appearance338
        Me.lblShotokuGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGaku.JustifyFull = True
        Me.lblShotokuGaku.Location = New System.Drawing.Point(30, 11)
        Me.lblShotokuGaku.Name = "lblShotokuGaku"
        Me.lblShotokuGaku.Size = New System.Drawing.Size(214, 23)
        Me.lblShotokuGaku.TabIndex = 30
        Me.lblShotokuGaku.Text = "所　　得　　金　　額"
    End Sub

End Class
