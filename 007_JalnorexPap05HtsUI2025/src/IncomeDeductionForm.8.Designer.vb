Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB03x01f
    Inherits frmHtsTreePageBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblTsumitateKimatsu3
        '
        Me.lblTsumitateKimatsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKimatsu3.Location = New System.Drawing.Point(225, 210)
        Me.lblTsumitateKimatsu3.Name = "lblTsumitateKimatsu3"
        Me.lblTsumitateKimatsu3.Size = New System.Drawing.Size(18, 22)
        Me.lblTsumitateKimatsu3.TabIndex = 278
        Me.lblTsumitateKimatsu3.Text = "6"
        '
        'lblTsumitateKichuGensho3
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblTsumitateKichuGensho3.Appearance = Appearance58
        Me.lblTsumitateKichuGensho3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKichuGensho3.Location = New System.Drawing.Point(225, 169)
        Me.lblTsumitateKichuGensho3.Name = "lblTsumitateKichuGensho3"
        Me.lblTsumitateKichuGensho3.Size = New System.Drawing.Size(18, 22)
        Me.lblTsumitateKichuGensho3.TabIndex = 266
        Me.lblTsumitateKichuGensho3.Text = "5"
        '
        'lblTsumitateKichuZoka3
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblTsumitateKichuZoka3.Appearance = Appearance63
        Me.lblTsumitateKichuZoka3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKichuZoka3.Location = New System.Drawing.Point(225, 131)
        Me.lblTsumitateKichuZoka3.Name = "lblTsumitateKichuZoka3"
        Me.lblTsumitateKichuZoka3.Size = New System.Drawing.Size(18, 22)
        Me.lblTsumitateKichuZoka3.TabIndex = 264
        Me.lblTsumitateKichuZoka3.Text = "4"
        '
        'lblTsumitateKishu3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTsumitateKishu3.Appearance = Appearance6
        Me.lblTsumitateKishu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKishu3.Location = New System.Drawing.Point(225, 92)
        Me.lblTsumitateKishu3.Name = "lblTsumitateKishu3"
        Me.lblTsumitateKishu3.Size = New System.Drawing.Size(18, 22)
        Me.lblTsumitateKishu3.TabIndex = 243
        Me.lblTsumitateKishu3.Text = "3"
        '
        'lblShotokuRyuhoSonkinSannyuGaku3
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblShotokuRyuhoSonkinSannyuGaku3.Appearance = Appearance13
        Me.lblShotokuRyuhoSonkinSannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuRyuhoSonkinSannyuGaku3.Location = New System.Drawing.Point(650, 625)
        Me.lblShotokuRyuhoSonkinSannyuGaku3.Name = "lblShotokuRyuhoSonkinSannyuGaku3"
        Me.lblShotokuRyuhoSonkinSannyuGaku3.Size = New System.Drawing.Size(19, 22)
        Me.lblShotokuRyuhoSonkinSannyuGaku3.TabIndex = 218
        Me.lblShotokuRyuhoSonkinSannyuGaku3.Text = "30"
        '
        'lblShotokuBeefKojoGaku3
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblShotokuBeefKojoGaku3.Appearance = Appearance14
        Me.lblShotokuBeefKojoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuBeefKojoGaku3.Location = New System.Drawing.Point(650, 576)
        Me.lblShotokuBeefKojoGaku3.Name = "lblShotokuBeefKojoGaku3"
        Me.lblShotokuBeefKojoGaku3.Size = New System.Drawing.Size(19, 22)
        Me.lblShotokuBeefKojoGaku3.TabIndex = 209
        Me.lblShotokuBeefKojoGaku3.Text = "29"
        '
        'lblShotokuShuyoKojoGaku3
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShotokuShuyoKojoGaku3.Appearance = Appearance4
        Me.lblShotokuShuyoKojoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuShuyoKojoGaku3.Location = New System.Drawing.Point(650, 403)
        Me.lblShotokuShuyoKojoGaku3.Name = "lblShotokuShuyoKojoGaku3"
        Me.lblShotokuShuyoKojoGaku3.Size = New System.Drawing.Size(19, 22)
        Me.lblShotokuShuyoKojoGaku3.TabIndex = 204
        Me.lblShotokuShuyoKojoGaku3.Text = "26"
        '
        'lblShotokuShipEkikinSannyuGaku3
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShotokuShipEkikinSannyuGaku3.Appearance = Appearance5
        Me.lblShotokuShipEkikinSannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuShipEkikinSannyuGaku3.Location = New System.Drawing.Point(650, 206)
        Me.lblShotokuShipEkikinSannyuGaku3.Name = "lblShotokuShipEkikinSannyuGaku3"
        Me.lblShotokuShipEkikinSannyuGaku3.Size = New System.Drawing.Size(19, 21)
        Me.lblShotokuShipEkikinSannyuGaku3.TabIndex = 182
        Me.lblShotokuShipEkikinSannyuGaku3.Text = "22"
        '
        'lblShotokuShipSonkinSannyuGaku3
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblShotokuShipSonkinSannyuGaku3.Appearance = Appearance8
        Me.lblShotokuShipSonkinSannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuShipSonkinSannyuGaku3.Location = New System.Drawing.Point(650, 160)
        Me.lblShotokuShipSonkinSannyuGaku3.Name = "lblShotokuShipSonkinSannyuGaku3"
        Me.lblShotokuShipSonkinSannyuGaku3.Size = New System.Drawing.Size(19, 21)
        Me.lblShotokuShipSonkinSannyuGaku3.TabIndex = 177
        Me.lblShotokuShipSonkinSannyuGaku3.Text = "21"
        '
        'lblShotokuTankoKojoGaku3
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblShotokuTankoKojoGaku3.Appearance = Appearance16
        Me.lblShotokuTankoKojoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTankoKojoGaku3.Location = New System.Drawing.Point(650, 112)
        Me.lblShotokuTankoKojoGaku3.Name = "lblShotokuTankoKojoGaku3"
        Me.lblShotokuTankoKojoGaku3.Size = New System.Drawing.Size(19, 21)
        Me.lblShotokuTankoKojoGaku3.TabIndex = 170
        Me.lblShotokuTankoKojoGaku3.Text = "20"
        '
        'lblShotokuKampuKin5
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShotokuKampuKin5.Appearance = Appearance10
        Me.lblShotokuKampuKin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKampuKin5.Location = New System.Drawing.Point(225, 618)
        Me.lblShotokuKampuKin5.Name = "lblShotokuKampuKin5"
        Me.lblShotokuKampuKin5.Size = New System.Drawing.Size(18, 20)
        Me.lblShotokuKampuKin5.TabIndex = 162
        Me.lblShotokuKampuKin5.Text = "14"
        '
        'lblTsumitateShihonkinPercentGaku2
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblTsumitateShihonkinPercentGaku2.Appearance = Appearance38
        Me.lblTsumitateShihonkinPercentGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateShihonkinPercentGaku2.Location = New System.Drawing.Point(225, 54)
        Me.lblTsumitateShihonkinPercentGaku2.Name = "lblTsumitateShihonkinPercentGaku2"
        Me.lblTsumitateShihonkinPercentGaku2.Size = New System.Drawing.Size(18, 22)
        Me.lblTsumitateShihonkinPercentGaku2.TabIndex = 151
        Me.lblTsumitateShihonkinPercentGaku2.Text = "2"
        '
        'lblTsumitateShihonkin2
        '
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblTsumitateShihonkin2.Appearance = Appearance84
        Me.lblTsumitateShihonkin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateShihonkin2.Location = New System.Drawing.Point(225, 17)
        Me.lblTsumitateShihonkin2.Name = "lblTsumitateShihonkin2"
        Me.lblTsumitateShihonkin2.Size = New System.Drawing.Size(18, 22)
        Me.lblTsumitateShihonkin2.TabIndex = 143
        Me.lblTsumitateShihonkin2.Text = "1"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine6.Location = New System.Drawing.Point(416, 389)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(406, 1)
        Me.JalnorexLine6.TabIndex = 435
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine17.Location = New System.Drawing.Point(25, 122)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine17.TabIndex = 445
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RightLine
        Me.JalnorexLine38.Location = New System.Drawing.Point(42, 122)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine38.TabIndex = 466
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(1, 833)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine40.TabIndex = 470
        Me.JalnorexLine40.TabStop = False
        '
        'lblShotokuHaitoEkikinFusannyuGaku3
        '
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblShotokuHaitoEkikinFusannyuGaku3.Appearance = Appearance87
        Me.lblShotokuHaitoEkikinFusannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuHaitoEkikinFusannyuGaku3.Location = New System.Drawing.Point(25, 475)
        Me.lblShotokuHaitoEkikinFusannyuGaku3.Name = "lblShotokuHaitoEkikinFusannyuGaku3"
        Me.lblShotokuHaitoEkikinFusannyuGaku3.Size = New System.Drawing.Size(200, 13)
        Me.lblShotokuHaitoEkikinFusannyuGaku3.TabIndex = 547
        Me.lblShotokuHaitoEkikinFusannyuGaku3.Text = "の額に係る金額を除いた金額)"
        '
        'lblTeigakuKijunGaku3
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblTeigakuKijunGaku3.Appearance = Appearance17
        Me.lblTeigakuKijunGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKijunGaku3.Location = New System.Drawing.Point(140, 318)
        Me.lblTeigakuKijunGaku3.Name = "lblTeigakuKijunGaku3"
        Me.lblTeigakuKijunGaku3.Size = New System.Drawing.Size(19, 15)
        Me.lblTeigakuKijunGaku3.TabIndex = 552
        Me.lblTeigakuKijunGaku3.Text = "12"
        '
        'lblTeigakuKijunGaku4
        '
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblTeigakuKijunGaku4.Appearance = Appearance86
        Me.lblTeigakuKijunGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKijunGaku4.Location = New System.Drawing.Point(225, 296)
        Me.lblTeigakuKijunGaku4.Name = "lblTeigakuKijunGaku4"
        Me.lblTeigakuKijunGaku4.Size = New System.Drawing.Size(18, 21)
        Me.lblTeigakuKijunGaku4.TabIndex = 288
        Me.lblTeigakuKijunGaku4.Text = "8"
        '
        'lblShotokuKijunGakuRate
        '
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblShotokuKijunGakuRate.Appearance = Appearance88
        Me.lblShotokuKijunGakuRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKijunGakuRate.Location = New System.Drawing.Point(416, 763)
        Me.lblShotokuKijunGakuRate.Name = "lblShotokuKijunGakuRate"
        Me.lblShotokuKijunGakuRate.Size = New System.Drawing.Size(233, 20)
        Me.lblShotokuKijunGakuRate.TabIndex = 505
        Me.lblShotokuKijunGakuRate.Text = "(32)×" & ChrW(&H3000) & ChrW(&H3000) & ChrW(&H3000) & ChrW(&H3000) & ChrW(&H3000) & ChrW(&H3000) & "％"
        '
        'lblShotokuItenShisanJotoRiekiGaku4
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShotokuItenShisanJotoRiekiGaku4.Appearance = Appearance3
        Me.lblShotokuItenShisanJotoRiekiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuItenShisanJotoRiekiGaku4.Location = New System.Drawing.Point(225, 395)
        Me.lblShotokuItenShisanJotoRiekiGaku4.Name = "lblShotokuItenShisanJotoRiekiGaku4"
        Me.lblShotokuItenShisanJotoRiekiGaku4.Size = New System.Drawing.Size(18, 21)
        Me.lblShotokuItenShisanJotoRiekiGaku4.TabIndex = 676
        Me.lblShotokuItenShisanJotoRiekiGaku4.Text = "10"
        '
        'lblShotokuKessonkinTokikojoGaku4
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblShotokuKessonkinTokikojoGaku4.Appearance = Appearance7
        Me.lblShotokuKessonkinTokikojoGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKessonkinTokikojoGaku4.Location = New System.Drawing.Point(225, 685)
        Me.lblShotokuKessonkinTokikojoGaku4.Name = "lblShotokuKessonkinTokikojoGaku4"
        Me.lblShotokuKessonkinTokikojoGaku4.Size = New System.Drawing.Size(18, 21)
        Me.lblShotokuKessonkinTokikojoGaku4.TabIndex = 681
        Me.lblShotokuKessonkinTokikojoGaku4.Text = "15"
        '
        'lblZogen
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblZogen.Appearance = Appearance64
        Me.lblZogen.AutoSize = True
        Me.lblZogen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogen.Location = New System.Drawing.Point(26, 133)
        Me.lblZogen.Name = "lblZogen"
        Me.lblZogen.Padding = New System.Drawing.Size(0, 3)
        Me.lblZogen.Size = New System.Drawing.Size(18, 60)
        Me.lblZogen.TabIndex = 272
        Me.lblZogen.Text = "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "中" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "増" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "減"
        '
        'lblEn1
        '
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblEn1.Appearance = Appearance85
        Me.lblEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.Location = New System.Drawing.Point(375, 6)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(18, 16)
        Me.lblEn1.TabIndex = 600
        Me.lblEn1.Text = "円"
        '
        'lblShotokuJuzoEkikinFusannyuGaku3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShotokuJuzoEkikinFusannyuGaku3.Appearance = Appearance1
        Me.lblShotokuJuzoEkikinFusannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuJuzoEkikinFusannyuGaku3.Location = New System.Drawing.Point(225, 567)
        Me.lblShotokuJuzoEkikinFusannyuGaku3.Name = "lblShotokuJuzoEkikinFusannyuGaku3"
        Me.lblShotokuJuzoEkikinFusannyuGaku3.Size = New System.Drawing.Size(18, 21)
        Me.lblShotokuJuzoEkikinFusannyuGaku3.TabIndex = 633
        Me.lblShotokuJuzoEkikinFusannyuGaku3.Text = "13"
        '
        'lblTsusanShotokuKasanGaku
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblTsusanShotokuKasanGaku.Appearance = Appearance65
        Me.lblTsusanShotokuKasanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanShotokuKasanGaku.JustifyFull = True
        Me.lblTsusanShotokuKasanGaku.JustifyPaddingLeft = 5
        Me.lblTsusanShotokuKasanGaku.JustifyPaddingRight = 5
        Me.lblTsusanShotokuKasanGaku.Location = New System.Drawing.Point(24, 800)
        Me.lblTsusanShotokuKasanGaku.Name = "lblTsusanShotokuKasanGaku"
        Me.lblTsusanShotokuKasanGaku.Size = New System.Drawing.Size(201, 21)
        Me.lblTsusanShotokuKasanGaku.TabIndex = 752
        Me.lblTsusanShotokuKasanGaku.Text = "通算法人の所得基準額加算額"
        '
        'lblShotokuPatentJotoSpecialKojo3
        '
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblShotokuPatentJotoSpecialKojo3.Appearance = Appearance93
        Me.lblShotokuPatentJotoSpecialKojo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuPatentJotoSpecialKojo3.Location = New System.Drawing.Point(650, 253)
        Me.lblShotokuPatentJotoSpecialKojo3.Name = "lblShotokuPatentJotoSpecialKojo3"
        Me.lblShotokuPatentJotoSpecialKojo3.Size = New System.Drawing.Size(19, 22)
        Me.lblShotokuPatentJotoSpecialKojo3.TabIndex = 762
        Me.lblShotokuPatentJotoSpecialKojo3.Text = "23"
        '
        'lblShotokuPatentJotoSpecialKojo1
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblShotokuPatentJotoSpecialKojo1.Appearance = Appearance34
        Me.lblShotokuPatentJotoSpecialKojo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuPatentJotoSpecialKojo1.JustifyFull = True
        Me.lblShotokuPatentJotoSpecialKojo1.JustifyPaddingLeft = 5
        Me.lblShotokuPatentJotoSpecialKojo1.JustifyPaddingRight = 5
        Me.lblShotokuPatentJotoSpecialKojo1.Location = New System.Drawing.Point(412, 244)
        Me.lblShotokuPatentJotoSpecialKojo1.Name = "lblShotokuPatentJotoSpecialKojo1"
        Me.lblShotokuPatentJotoSpecialKojo1.Size = New System.Drawing.Size(241, 24)
        Me.lblShotokuPatentJotoSpecialKojo1.TabIndex = 763
        Me.lblShotokuPatentJotoSpecialKojo1.Text = "特許権等の譲渡等による所得の特別控除額"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance91.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance91
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 3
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
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'IncomeDeductionForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB03x01f"
        Me.ReportClassName = New String() {"HtsB03x01fEdit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.txtShotokuPatentJotoSpecialKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuChoseiEkikinSannyugaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuTokubetsuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokSpecialKanjoTorikuzushiEkikinSannyugaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokSpecialKanjokuriireSonkinSannyugaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherHojinChoboGenzangaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuChukanSaigaiKessonEkikinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuBeefKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKessonkinTokikojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuItenShisanJotoRiekiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuJuzoEkikinFusannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeigakuKijunGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuShipEkikinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuShipSonkinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuForeignEkikinFusannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKijunGakuRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsumitateKishu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsumitateShihonkinPercentGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsumitateShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsumitateShihonkinRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsumitateKijunGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsumitateKimatsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsumitateKichuGensho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsumitateKichuZoka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeigakuKijunGakuTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuHaitoEkikinFusannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKampuKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuTankoKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuShuyoKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuRyuhoSonkinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuRyuhoEkikinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKijunGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRyuhoKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
