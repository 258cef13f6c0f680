Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsKampuSeikyu

    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        '
        'lblHojinZeigaku
        '
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblHojinZeigaku.Appearance = appearance1
        Me.lblHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeigaku.JustifyFull = True
        Me.lblHojinZeigaku.Location = New System.Drawing.Point(67, 717)
        Me.lblHojinZeigaku.Name = "lblHojinZeigaku"
        Me.lblHojinZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblHojinZeigaku.TabIndex = 0
        Me.lblHojinZeigaku.Text = "法人税額(6＋7＋8－9－10－11)"
        '
        'lblLeaseTorimodoshiZeigaku
        '
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance101.TextHAlignAsString = "Center"
        appearance101.TextVAlignAsString = "Middle"
        Me.lblLeaseTorimodoshiZeigaku.Appearance = appearance101
        Me.lblLeaseTorimodoshiZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLeaseTorimodoshiZeigaku.JustifyFull = True
        Me.lblLeaseTorimodoshiZeigaku.Location = New System.Drawing.Point(67, 690)
        Me.lblLeaseTorimodoshiZeigaku.Name = "lblLeaseTorimodoshiZeigaku"
        Me.lblLeaseTorimodoshiZeigaku.Size = New System.Drawing.Size(287, 11)
        Me.lblLeaseTorimodoshiZeigaku.TabIndex = 0
        Me.lblLeaseTorimodoshiZeigaku.Text = "連結納税の承認を取消された場合等における"
        '
        'lblTochiJotoZeigaku
        '
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance102.TextHAlignAsString = "Center"
        appearance102.TextVAlignAsString = "Middle"
        Me.lblTochiJotoZeigaku.Appearance = appearance102
        Me.lblTochiJotoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTochiJotoZeigaku.JustifyFull = True
        Me.lblTochiJotoZeigaku.Location = New System.Drawing.Point(67, 669)
        Me.lblTochiJotoZeigaku.Name = "lblTochiJotoZeigaku"
        Me.lblTochiJotoZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblTochiJotoZeigaku.TabIndex = 0
        Me.lblTochiJotoZeigaku.Text = "課税土地譲渡利益金額に対する税額"
        '
        'lblShitoHitokuZeigaku
        '
        Dim appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance103.TextHAlignAsString = "Center"
        appearance103.TextVAlignAsString = "Middle"
        Me.lblShitoHitokuZeigaku.Appearance = appearance103
        Me.lblShitoHitokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShitoHitokuZeigaku.JustifyFull = True
        Me.lblShitoHitokuZeigaku.Location = New System.Drawing.Point(67, 645)
        Me.lblShitoHitokuZeigaku.Name = "lblShitoHitokuZeigaku"
        Me.lblShitoHitokuZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblShitoHitokuZeigaku.TabIndex = 0
        Me.lblShitoHitokuZeigaku.Text = "使途秘匿金額に対する税額"
        '
        'lblKojoZeigaku
        '
        Dim appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance104.TextHAlignAsString = "Center"
        appearance104.TextVAlignAsString = "Middle"
        Me.lblKojoZeigaku.Appearance = appearance104
        Me.lblKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoZeigaku.JustifyFull = True
        Me.lblKojoZeigaku.Location = New System.Drawing.Point(67, 621)
        Me.lblKojoZeigaku.Name = "lblKojoZeigaku"
        Me.lblKojoZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKojoZeigaku.TabIndex = 0
        Me.lblKojoZeigaku.Text = "控除税額"
        '
        'lblKasoKeiriKojoZeigaku
        '
        Dim appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance105.TextHAlignAsString = "Center"
        appearance105.TextVAlignAsString = "Middle"
        Me.lblKasoKeiriKojoZeigaku.Appearance = appearance105
        Me.lblKasoKeiriKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasoKeiriKojoZeigaku.JustifyFull = True
        Me.lblKasoKeiriKojoZeigaku.Location = New System.Drawing.Point(67, 597)
        Me.lblKasoKeiriKojoZeigaku.Name = "lblKasoKeiriKojoZeigaku"
        Me.lblKasoKeiriKojoZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKasoKeiriKojoZeigaku.TabIndex = 0
        Me.lblKasoKeiriKojoZeigaku.Text = "仮装経理に基づく過大申告の更正に伴う控除法人税額"
        '
        'lblKakuteiHojinZeigaku
        '
        Dim appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance106.TextHAlignAsString = "Center"
        appearance106.TextVAlignAsString = "Middle"
        Me.lblKakuteiHojinZeigaku.Appearance = appearance106
        Me.lblKakuteiHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiHojinZeigaku.JustifyFull = True
        Me.lblKakuteiHojinZeigaku.Location = New System.Drawing.Point(67, 573)
        Me.lblKakuteiHojinZeigaku.Name = "lblKakuteiHojinZeigaku"
        Me.lblKakuteiHojinZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKakuteiHojinZeigaku.TabIndex = 0
        Me.lblKakuteiHojinZeigaku.Text = "納付の確定した法人税額"
        '
        'lblKoban14
        '
        Dim appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance107.TextHAlignAsString = "Center"
        appearance107.TextVAlignAsString = "Middle"
        Me.lblKoban14.Appearance = appearance107
        Me.lblKoban14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban14.Location = New System.Drawing.Point(364, 764)
        Me.lblKoban14.Name = "lblKoban14"
        Me.lblKoban14.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban14.TabIndex = 0
        Me.lblKoban14.Text = "14"
        '
        'lblKoban13
        '
        Dim appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance108.TextHAlignAsString = "Center"
        appearance108.TextVAlignAsString = "Middle"
        Me.lblKoban13.Appearance = appearance108
        Me.lblKoban13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban13.Location = New System.Drawing.Point(364, 740)
        Me.lblKoban13.Name = "lblKoban13"
        Me.lblKoban13.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban13.TabIndex = 0
        Me.lblKoban13.Text = "13"
        '
        'lblKoban12
        '
        Dim appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance109.TextHAlignAsString = "Center"
        appearance109.TextVAlignAsString = "Middle"
        Me.lblKoban12.Appearance = appearance109
        Me.lblKoban12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban12.Location = New System.Drawing.Point(364, 716)
        Me.lblKoban12.Name = "lblKoban12"
        Me.lblKoban12.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban12.TabIndex = 0
        Me.lblKoban12.Text = "12"
        '
        'lblKoban11
        '
        Dim appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance110.TextHAlignAsString = "Center"
        appearance110.TextVAlignAsString = "Middle"
        Me.lblKoban11.Appearance = appearance110
        Me.lblKoban11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban11.Location = New System.Drawing.Point(364, 692)
        Me.lblKoban11.Name = "lblKoban11"
        Me.lblKoban11.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban11.TabIndex = 0
        Me.lblKoban11.Text = "11"
        '
        'lblKoban10
        '
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance111.TextHAlignAsString = "Center"
        appearance111.TextVAlignAsString = "Middle"
        Me.lblKoban10.Appearance = appearance111
        Me.lblKoban10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban10.Location = New System.Drawing.Point(364, 668)
        Me.lblKoban10.Name = "lblKoban10"
        Me.lblKoban10.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban10.TabIndex = 0
        Me.lblKoban10.Text = "10"
        '
        'lblKoban9
        '
        Dim appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance112.TextHAlignAsString = "Center"
        appearance112.TextVAlignAsString = "Middle"
        Me.lblKoban9.Appearance = appearance112
        Me.lblKoban9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban9.Location = New System.Drawing.Point(368, 644)
        Me.lblKoban9.Name = "lblKoban9"
        Me.lblKoban9.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban9.TabIndex = 0
        Me.lblKoban9.Text = "9"
        '
        'lblKoban8
        '
        Dim appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance113.TextHAlignAsString = "Center"
        appearance113.TextVAlignAsString = "Middle"
        Me.lblKoban8.Appearance = appearance113
        Me.lblKoban8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban8.Location = New System.Drawing.Point(368, 620)
        Me.lblKoban8.Name = "lblKoban8"
        Me.lblKoban8.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban8.TabIndex = 0
        Me.lblKoban8.Text = "8"
        '
        'lblKoban7
        '
        Dim appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance114.TextHAlignAsString = "Center"
        appearance114.TextVAlignAsString = "Middle"
        Me.lblKoban7.Appearance = appearance114
        Me.lblKoban7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban7.Location = New System.Drawing.Point(368, 596)
        Me.lblKoban7.Name = "lblKoban7"
        Me.lblKoban7.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban7.TabIndex = 0
        Me.lblKoban7.Text = "7"
        '
        'lblKoban6
        '
        Dim appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance115.TextHAlignAsString = "Center"
        appearance115.TextVAlignAsString = "Middle"
        Me.lblKoban6.Appearance = appearance115
        Me.lblKoban6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban6.Location = New System.Drawing.Point(368, 572)
        Me.lblKoban6.Name = "lblKoban6"
        Me.lblKoban6.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban6.TabIndex = 0
        Me.lblKoban6.Text = "6"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(2, 784)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine38.TabIndex = 0
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(64, 760)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine34.TabIndex = 0
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(64, 736)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine35.TabIndex = 0
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(64, 712)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine36.TabIndex = 0
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.Location = New System.Drawing.Point(64, 688)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine37.TabIndex = 0
        Me.JalnorexLine37.TabStop = False
        '
        'lblHojinZei1
        '
        Dim appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance116.TextVAlignAsString = "Middle"
        Me.lblHojinZei1.Appearance = appearance116
        Me.lblHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei1.Location = New System.Drawing.Point(8, 632)
        Me.lblHojinZei1.Name = "lblHojinZei1"
        Me.lblHojinZei1.Size = New System.Drawing.Size(56, 15)
        Me.lblHojinZei1.TabIndex = 0
        Me.lblHojinZei1.Text = "還付所得"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(64, 664)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine33.TabIndex = 0
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(64, 640)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine31.Location = New System.Drawing.Point(64, 616)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine31.TabIndex = 0
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine30.Location = New System.Drawing.Point(64, 592)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine30.TabIndex = 0
        Me.JalnorexLine30.TabStop = False
        '
        'lblSashihikiShotokuKingaku
        '
        Dim appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance117.TextHAlignAsString = "Center"
        appearance117.TextVAlignAsString = "Middle"
        Me.lblSashihikiShotokuKingaku.Appearance = appearance117
        Me.lblSashihikiShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiShotokuKingaku.JustifyFull = True
        Me.lblSashihikiShotokuKingaku.Location = New System.Drawing.Point(67, 549)
        Me.lblSashihikiShotokuKingaku.Name = "lblSashihikiShotokuKingaku"
        Me.lblSashihikiShotokuKingaku.Size = New System.Drawing.Size(287, 15)
        Me.lblSashihikiShotokuKingaku.TabIndex = 0
        Me.lblSashihikiShotokuKingaku.Text = "差引所得金額（ 3 － 4 ）"
        '
        'lblKiKurimodoshiKingaku
        '
        Dim appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance118.TextHAlignAsString = "Center"
        appearance118.TextVAlignAsString = "Middle"
        Me.lblKiKurimodoshiKingaku.Appearance = appearance118
        Me.lblKiKurimodoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKiKurimodoshiKingaku.JustifyFull = True
        Me.lblKiKurimodoshiKingaku.Location = New System.Drawing.Point(67, 525)
        Me.lblKiKurimodoshiKingaku.Name = "lblKiKurimodoshiKingaku"
        Me.lblKiKurimodoshiKingaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKiKurimodoshiKingaku.TabIndex = 0
        Me.lblKiKurimodoshiKingaku.Text = "既に欠損金の繰戻しを行った金額"
        '
        'lblShotokuKingaku
        '
        Dim appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance119.TextHAlignAsString = "Center"
        appearance119.TextVAlignAsString = "Middle"
        Me.lblShotokuKingaku.Appearance = appearance119
        Me.lblShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKingaku.JustifyFull = True
        Me.lblShotokuKingaku.Location = New System.Drawing.Point(67, 502)
        Me.lblShotokuKingaku.Name = "lblShotokuKingaku"
        Me.lblShotokuKingaku.Size = New System.Drawing.Size(287, 15)
        Me.lblShotokuKingaku.TabIndex = 0
        Me.lblShotokuKingaku.Text = "所得金額"
        '
        'lblKoban5
        '
        Dim appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance120.TextHAlignAsString = "Center"
        appearance120.TextVAlignAsString = "Middle"
        Me.lblKoban5.Appearance = appearance120
        Me.lblKoban5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban5.Location = New System.Drawing.Point(368, 548)
        Me.lblKoban5.Name = "lblKoban5"
        Me.lblKoban5.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban5.TabIndex = 0
        Me.lblKoban5.Text = "5"
        '
        'lblKoban4
        '
        Dim appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance121.TextHAlignAsString = "Center"
        appearance121.TextVAlignAsString = "Middle"
        Me.lblKoban4.Appearance = appearance121
        Me.lblKoban4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban4.Location = New System.Drawing.Point(368, 524)
        Me.lblKoban4.Name = "lblKoban4"
        Me.lblKoban4.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban4.TabIndex = 0
        Me.lblKoban4.Text = "4"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(64, 544)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine29.TabIndex = 0
        Me.JalnorexLine29.TabStop = False
        '
        'lblKoban3
        '
        Dim appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance122.TextHAlignAsString = "Center"
        appearance122.TextVAlignAsString = "Middle"
        Me.lblKoban3.Appearance = appearance122
        Me.lblKoban3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban3.Location = New System.Drawing.Point(368, 501)
        Me.lblKoban3.Name = "lblKoban3"
        Me.lblKoban3.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban3.TabIndex = 0
        Me.lblKoban3.Text = "3"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine28.Location = New System.Drawing.Point(64, 520)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine28.TabIndex = 0
        Me.JalnorexLine28.TabStop = False
        '
        'lblShotoku1
        '
        Dim appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance123.TextVAlignAsString = "Middle"
        Me.lblShotoku1.Appearance = appearance123
        Me.lblShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1.Location = New System.Drawing.Point(8, 504)
        Me.lblShotoku1.Name = "lblShotoku1"
        Me.lblShotoku1.Size = New System.Drawing.Size(56, 15)
        Me.lblShotoku1.TabIndex = 0
        Me.lblShotoku1.Text = "還付所得"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(2, 568)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine27.TabIndex = 0
        Me.JalnorexLine27.TabStop = False
        '
        'lblKesson1
        '
        Dim appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance124.TextVAlignAsString = "Middle"
        Me.lblKesson1.Appearance = appearance124
        Me.lblKesson1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKesson1.Location = New System.Drawing.Point(8, 451)
        Me.lblKesson1.Name = "lblKesson1"
        Me.lblKesson1.Size = New System.Drawing.Size(56, 15)
        Me.lblKesson1.TabIndex = 0
        Me.lblKesson1.Text = "欠損事業"
        '
        'lblKoban2
        '
        Dim appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance125.TextHAlignAsString = "Center"
        appearance125.TextVAlignAsString = "Middle"
        Me.lblKoban2.Appearance = appearance125
        Me.lblKoban2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban2.Location = New System.Drawing.Point(368, 476)
        Me.lblKoban2.Name = "lblKoban2"
        Me.lblKoban2.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban2.TabIndex = 0
        Me.lblKoban2.Text = "2"
        '
        'lblKoban1
        '
        Dim appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance126.TextHAlignAsString = "Center"
        appearance126.TextVAlignAsString = "Middle"
        Me.lblKoban1.Appearance = appearance126
        Me.lblKoban1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban1.Location = New System.Drawing.Point(368, 452)
        Me.lblKoban1.Name = "lblKoban1"
        Me.lblKoban1.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban1.TabIndex = 0
        Me.lblKoban1.Text = "1"
        '
        'lblKurimodoshiKessonKingaku
        '
        Dim appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance127.TextHAlignAsString = "Center"
        appearance127.TextVAlignAsString = "Middle"
        Me.lblKurimodoshiKessonKingaku.Appearance = appearance127
        Me.lblKurimodoshiKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurimodoshiKessonKingaku.JustifyFull = True
        Me.lblKurimodoshiKessonKingaku.Location = New System.Drawing.Point(67, 477)
        Me.lblKurimodoshiKessonKingaku.Name = "lblKurimodoshiKessonKingaku"
        Me.lblKurimodoshiKessonKingaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKurimodoshiKessonKingaku.TabIndex = 0
        Me.lblKurimodoshiKessonKingaku.Text = "同上のうち還付所得事業年度に繰り戻す欠損金額"
        '
        'lblKessonKingaku
        '
        Dim appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance128.TextHAlignAsString = "Center"
        appearance128.TextVAlignAsString = "Middle"
        Me.lblKessonKingaku.Appearance = appearance128
        Me.lblKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKingaku.JustifyFull = True
        Me.lblKessonKingaku.Location = New System.Drawing.Point(67, 453)
        Me.lblKessonKingaku.Name = "lblKessonKingaku"
        Me.lblKessonKingaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKessonKingaku.TabIndex = 0
        Me.lblKessonKingaku.Text = "欠損金額"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(2, 496)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(360, 448)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 360)
        Me.JalnorexLine25.TabIndex = 0
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(64, 448)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 336)
        Me.JalnorexLine24.TabIndex = 0
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(64, 472)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine23.TabIndex = 0
        Me.JalnorexLine23.TabStop = False
        '
        'lblKingaku
        '
        Dim appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance129.TextHAlignAsString = "Center"
        appearance129.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = appearance129
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.Location = New System.Drawing.Point(640, 421)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(128, 25)
        Me.lblKingaku.TabIndex = 0
        Me.lblKingaku.Text = "※金  額"
        '
        'lblSeikyuGaku
        '
        Dim appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance130.TextHAlignAsString = "Center"
        appearance130.TextVAlignAsString = "Middle"
        Me.lblSeikyuGaku.Appearance = appearance130
        Me.lblSeikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeikyuGaku.JustifyFull = True
        Me.lblSeikyuGaku.Location = New System.Drawing.Point(424, 421)
        Me.lblSeikyuGaku.Name = "lblSeikyuGaku"
        Me.lblSeikyuGaku.Size = New System.Drawing.Size(160, 25)
        Me.lblSeikyuGaku.TabIndex = 0
        Me.lblSeikyuGaku.Text = "請求金額"
        '
        'lblKubun
        '
        Dim appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance131.TextHAlignAsString = "Center"
        appearance131.TextVAlignAsString = "Middle"
        Me.lblKubun.Appearance = appearance131
        Me.lblKubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKubun.JustifyFull = True
        Me.lblKubun.Location = New System.Drawing.Point(88, 421)
        Me.lblKubun.Name = "lblKubun"
        Me.lblKubun.Size = New System.Drawing.Size(208, 25)
        Me.lblKubun.TabIndex = 0
        Me.lblKubun.Text = "区分"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(608, 416)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 416)
        Me.JalnorexLine22.TabIndex = 0
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(2, 448)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine21.TabIndex = 0
        Me.JalnorexLine21.TabStop = False
        '
        'txtKampuJigyoNendoTo
        '
        Me.txtKampuJigyoNendoTo.ButtonWidth = 10
        Me.txtKampuJigyoNendoTo.Day = 0
        Me.txtKampuJigyoNendoTo.DefaultValue = New Date(CType(0, Long))
        Me.txtKampuJigyoNendoTo.Era = "平成"
        Me.txtKampuJigyoNendoTo.EraNumber = 4
        Me.txtKampuJigyoNendoTo.EraSetting = True
        Me.txtKampuJigyoNendoTo.Location = New System.Drawing.Point(640, 389)
        Me.txtKampuJigyoNendoTo.Month = 0
        Me.txtKampuJigyoNendoTo.Name = "txtKampuJigyoNendoTo"
        Me.txtKampuJigyoNendoTo.Size = New System.Drawing.Size(112, 23)
        Me.txtKampuJigyoNendoTo.TabIndex = 15
        Me.txtKampuJigyoNendoTo.Value = New Date(CType(0, Long))
        Me.txtKampuJigyoNendoTo.Year = 0
        '
        'txtKampuJigyoNendoFrom
        '
        Me.txtKampuJigyoNendoFrom.ButtonWidth = 10
        Me.txtKampuJigyoNendoFrom.Day = 0
        Me.txtKampuJigyoNendoFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtKampuJigyoNendoFrom.Era = "平成"
        Me.txtKampuJigyoNendoFrom.EraNumber = 4
        Me.txtKampuJigyoNendoFrom.EraSetting = True
        Me.txtKampuJigyoNendoFrom.Location = New System.Drawing.Point(640, 363)
        Me.txtKampuJigyoNendoFrom.Month = 0
        Me.txtKampuJigyoNendoFrom.Name = "txtKampuJigyoNendoFrom"
        Me.txtKampuJigyoNendoFrom.Size = New System.Drawing.Size(112, 23)
        Me.txtKampuJigyoNendoFrom.TabIndex = 14
        Me.txtKampuJigyoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtKampuJigyoNendoFrom.Year = 0
        '
        'lblKampuJigyoNendoTo
        '
        Dim appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance132.TextHAlignAsString = "Center"
        appearance132.TextVAlignAsString = "Middle"
        Me.lblKampuJigyoNendoTo.Appearance = appearance132
        Me.lblKampuJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuJigyoNendoTo.Location = New System.Drawing.Point(608, 392)
        Me.lblKampuJigyoNendoTo.Name = "lblKampuJigyoNendoTo"
        Me.lblKampuJigyoNendoTo.Size = New System.Drawing.Size(16, 16)
        Me.lblKampuJigyoNendoTo.TabIndex = 0
        Me.lblKampuJigyoNendoTo.Text = "至"
        '
        'lblKampuJigyoNendoFrom
        '
        Dim appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance133.TextHAlignAsString = "Center"
        appearance133.TextVAlignAsString = "Middle"
        Me.lblKampuJigyoNendoFrom.Appearance = appearance133
        Me.lblKampuJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuJigyoNendoFrom.Location = New System.Drawing.Point(608, 367)
        Me.lblKampuJigyoNendoFrom.Name = "lblKampuJigyoNendoFrom"
        Me.lblKampuJigyoNendoFrom.Size = New System.Drawing.Size(16, 16)
        Me.lblKampuJigyoNendoFrom.TabIndex = 0
        Me.lblKampuJigyoNendoFrom.Text = "自"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(568, 360)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine20.TabIndex = 0
        Me.JalnorexLine20.TabStop = False
        '
        'lblKampuJigyoNendo
        '
        Dim appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance134.TextHAlignAsString = "Center"
        appearance134.TextVAlignAsString = "Middle"
        Me.lblKampuJigyoNendo.Appearance = appearance134
        Me.lblKampuJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuJigyoNendo.JustifyFull = True
        Me.lblKampuJigyoNendo.Location = New System.Drawing.Point(408, 380)
        Me.lblKampuJigyoNendo.Name = "lblKampuJigyoNendo"
        Me.lblKampuJigyoNendo.Size = New System.Drawing.Size(145, 16)
        Me.lblKampuJigyoNendo.TabIndex = 0
        Me.lblKampuJigyoNendo.Text = "還付所得事業年度"
        '
        'txtKessonJigyoNendoTo
        '
        Me.txtKessonJigyoNendoTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJigyoNendoTo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJigyoNendoTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKessonJigyoNendoTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], True, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJigyoNendoTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKessonJigyoNendoTo.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKessonJigyoNendoTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtKessonJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
