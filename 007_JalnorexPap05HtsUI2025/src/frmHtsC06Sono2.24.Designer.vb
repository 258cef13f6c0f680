Partial Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance276 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MainPanel.Controls.Add(Me.JalnorexLine29)
        Me.MainPanel.Controls.Add(Me.JalnorexLine63)
        Me.MainPanel.Controls.Add(Me.JalnorexLine64)
        Me.MainPanel.Controls.Add(Me.JalnorexLine65)
        Me.MainPanel.Controls.Add(Me.JalnorexLine66)
        Me.MainPanel.Controls.Add(Me.lblPlate1)
        Me.MainPanel.Controls.Add(Me.lblKakuteiToukiHojinZeiwari)
        Me.MainPanel.Controls.Add(Me.lblKintowariKakuteiKintowari)
        Me.MainPanel.Controls.Add(Me.lblHeadTel)
        Me.MainPanel.Controls.Add(Me.lblEltaxTeishutsusaki2)
        Me.MainPanel.Controls.Add(Me.lblEltaxTeishutsusaki1)
        Me.MainPanel.Controls.Add(Me.lblForeignShotokuKojoGaku)
        Me.MainPanel.Controls.Add(Me.txtForeignShotokuKojoGaku)
        Me.MainPanel.Controls.Add(Me.lblKojoChokaKasanGakuNo)
        Me.MainPanel.Controls.Add(Me.JalnorexLine138)
        Me.MainPanel.Controls.Add(Me.JalnorexLine137)
        Me.MainPanel.Controls.Add(Me.JalnorexLine20)
        Me.MainPanel.Controls.Add(Me.lblPct46)
        Me.MainPanel.Controls.Add(Me.lblPct40)
        Me.MainPanel.Controls.Add(Me.lblSashihikiJigyoZeiGaku3)
        Me.MainPanel.Controls.Add(Me.lblNofuJigyoZeiMikomiGaku2)
        Me.MainPanel.Controls.Add(Me.lblShotokuwariKazei1)
        Me.MainPanel.Controls.Add(Me.lblKingaku65b)
        Me.MainPanel.Controls.Add(Me.lblShunyuwariKazei2)
        Me.MainPanel.Controls.Add(Me.lblKasoukeiriKojogaku)
        Me.MainPanel.Controls.Add(Me.lblSashihikiTokubetsuZeiGaku1)
        Me.MainPanel.Controls.Add(Me.lblToukiChihohoujin2)
        Me.MainPanel.Controls.Add(Me.lblToukiChihohoujin)
        Me.MainPanel.Controls.Add(Me.lblSozeiJoyakuKoujogaku2)
        Me.MainPanel.Controls.Add(Me.lblNofusubekiTokubetsuzeigakuCalc7)
        Me.MainPanel.Controls.Add(Me.lblNofusubekiTokubetsuzeigakuCalc6)
        Me.MainPanel.Controls.Add(Me.lblNofusubekiTokubetsuzeigakuCalc5)
        Me.MainPanel.Controls.Add(Me.lblNofusubekiTokubetsuzeigakuCalc4)
        Me.MainPanel.Controls.Add(Me.lblNofusubekiTokubetsuzeigaku)
        Me.MainPanel.Controls.Add(Me.lblNofusubekiTokubetsuzeigakuCalc3)
        Me.MainPanel.Controls.Add(Me.lblNofusubekiTokubetsuzeigaku2)
        Me.MainPanel.Controls.Add(Me.lblMikomiNofuGaku2)
        Me.MainPanel.Controls.Add(Me.lblShotokuGaku2)
        Me.MainPanel.Controls.Add(Me.lblChoshuYuyoZeiGaku)
        Me.MainPanel.Controls.Add(Me.lblKanpuchukanNofuGaku)
        Me.MainPanel.Controls.Add(Me.lblKanpuShiharai)
        Me.MainPanel.Controls.Add(Me.lblKozaBango)
        Me.MainPanel.Controls.Add(Me.lblHeadKimatsuKobetsuShihonKingaku1)
        Me.MainPanel.Controls.Add(Me.lblKessanKakuteiDate)
        Me.MainPanel.Controls.Add(Me.lbKaisaniDate)
        Me.MainPanel.Controls.Add(Me.lblKokugaiKanrensha)
        Me.MainPanel.Controls.Add(Me.lblYokuChukanShinkoku)
        Me.MainPanel.Controls.Add(Me.lblD3ShihonSogaku)
        Me.MainPanel.Controls.Add(Me.JalnorexLine58)
        Me.MainPanel.Controls.Add(Me.JalnorexLine67)
        Me.MainPanel.Controls.Add(Me.lblPlate3)
        Me.MainPanel.Controls.Add(Me.JalnorexLine192)
        Me.MainPanel.Controls.Add(Me.JalnorexLine182)
        Me.MainPanel.Controls.Add(Me.JalnorexLine224)
        Me.MainPanel.Controls.Add(Me.JalnorexLine228)
        Me.MainPanel.Controls.Add(Me.JalnorexLine231)
        Me.MainPanel.Controls.Add(Me.lblD1ChukanShunyuGaku)
        Me.MainPanel.Controls.Add(Me.lblD1ChukanShotokuwariGaku)
        Me.MainPanel.Controls.Add(Me.JalnorexLine72)
        Me.MainPanel.Controls.Add(Me.lblKingaku65a)
        Me.MainPanel.Controls.Add(Me.lblKasoukeiriKojogaku2)
        Me.MainPanel.Controls.Add(Me.lblTsuki)
        Me.MainPanel.Controls.Add(Me.JalnorexLine183)
        Me.MainPanel.Controls.Add(Me.lblD3ChukanFukakachiGaku)
        Me.MainPanel.Controls.Add(Me.lblZanyoZaisamBumpaiDate1)
        Me.MainPanel.Controls.Add(Me.lblHojinZeiEncho)
        Me.MainPanel.Controls.Add(Me.lblJigyoZeiEncho)
        Me.MainPanel.Controls.Add(Me.lblKazeiHyojun2)
        Me.MainPanel.Controls.Add(Me.ApplicableLabel2)
        Me.MainPanel.Controls.Add(Me.lblEnchoUmu)
        Me.MainPanel.Controls.Add(Me.lblD3NofuJigyoZeiShunyuGaku)
        Me.MainPanel.Controls.Add(Me.lblD3NofuJigyoZeiShihonGaku)
        Me.MainPanel.Controls.Add(Me.JalnorexLine78)
        Me.MainPanel.Controls.Add(Me.JalnorexLine98)
        Me.MainPanel.Controls.Add(Me.JalnorexLine100)
        Me.MainPanel.Controls.Add(Me.JalnorexLine144)
        Me.MainPanel.Controls.Add(Me.JalnorexLine102)
        Me.MainPanel.Controls.Add(Me.JalnorexLine145)
        Me.MainPanel.Controls.Add(Me.JalnorexLine176)
        Me.MainPanel.Controls.Add(Me.JalnorexLine147)
        Me.MainPanel.Controls.Add(Me.JalnorexLine68)
        Me.MainPanel.Controls.Add(Me.JalnorexLine149)
        Me.MainPanel.Controls.Add(Me.JalnorexLine133)
        Me.MainPanel.Controls.Add(Me.JalnorexLine143)
        Me.MainPanel.Controls.Add(Me.JalnorexLine95)
        Me.MainPanel.Controls.Add(Me.JalnorexLine97)
        Me.MainPanel.Controls.Add(Me.JalnorexLine230)
        Me.MainPanel.Controls.Add(Me.lblD1ChukanFukakachiGaku)
        Me.MainPanel.Controls.Add(Me.JalnorexLine219)
        Me.MainPanel.Controls.Add(Me.lblCaseTokyo1)
        Me.MainPanel.Controls.Add(Me.lblD1Shotokuwari400UnderKazeiGaku1)
        Me.MainPanel.Controls.Add(Me.lblD1ShihonSogaku)
        Me.MainPanel.Controls.Add(Me.lblD1Shotokuwari400UnderKazeiGaku2)
        Me.MainPanel.Controls.Add(Me.lbllaw72_2_1_2c)
        Me.MainPanel.Controls.Add(Me.lbllaw72_2_1_2b)
        Me.MainPanel.Controls.Add(Me.lbllaw72_2_1_2a)
        Me.MainPanel.Controls.Add(Me.lblJigyoZeiTotal2)
        Me.MainPanel.Controls.Add(Me.lblJigyoZeiTotal1)
        Me.MainPanel.Controls.Add(Me.lblD1Shotokuwari800Under)
        Me.MainPanel.Controls.Add(Me.lblD1Shotokuwari800Over2)
        Me.MainPanel.Controls.Add(Me.lblZeiritsu2)
        Me.MainPanel.Controls.Add(Me.txtShotokuwariZeigaku)
        Me.MainPanel.Controls.Add(Me.lblZeigaku2)
        Me.MainPanel.Controls.Add(Me.lblSozeiJoyakuKoujogaku)
        Me.MainPanel.Controls.Add(Me.lblShotokuwariKazei2)
        Me.MainPanel.Controls.Add(Me.lblUchiwake53no3)
        Me.MainPanel.Controls.Add(Me.lblD1NofuJigyoZeiFukakachiGaku)
        Me.MainPanel.Controls.Add(Me.lblD1NofuJigyoZeiShotokuwariGaku)
        Me.MainPanel.Controls.Add(Me.lblD3NofuJigyoZeiShotokuwariGaku)
        Me.MainPanel.Controls.Add(Me.lblD3NofuJigyoZeiFukakachiGaku)
        Me.MainPanel.Controls.Add(Me.lblHojinShinkokuShurui)
        Me.MainPanel.Controls.Add(Me.lblUchiwake51no1or2)
        Me.MainPanel.Controls.Add(Me.lblUchiwake51no3)
        Me.MainPanel.Controls.Add(Me.lblShunyuwariKazei1)
        Me.MainPanel.Controls.Add(Me.PercentLabel64)
        Me.MainPanel.Controls.Add(Me.PercentLabel66)
        Me.MainPanel.Controls.Add(Me.lblKingaku53Chukan2)
        Me.MainPanel.Controls.Add(Me.lblKingaku51Chukan2)
        Me.MainPanel.Controls.Add(Me.JalnorexLine111)
        Me.MainPanel.Controls.Add(Me.JalnorexLine112)
        Me.MainPanel.Controls.Add(Me.JalnorexLine202)
        Me.MainPanel.Controls.Add(Me.btnShozichiTeisei)
        Me.MainPanel.Controls.Add(Me.lblHeadKaisanShihonKingaku1)
        Me.MainPanel.Controls.Add(Me.lblKaisanShihonShihonJoyokinGassanGaku1)
        Me.MainPanel.Controls.Add(Me.lblKimatsuShihonto2)
        Me.MainPanel.Controls.Add(Me.JalnorexLine36)
        Me.MainPanel.Location = New System.Drawing.Point(4, 32)
        Me.MainPanel.Name = "pnlHtsC06"
        Me.MainPanel.Size = New System.Drawing.Size(846, 480)
        Me.MainPanel.TabIndex = 0
        '
        'JalnorexLine181
        '
        Me.JalnorexLine181.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine181.Location = New System.Drawing.Point(403, 169)
        Me.JalnorexLine181.Name = "JalnorexLine181"
        Me.JalnorexLine181.Size = New System.Drawing.Size(1, 91)
        Me.JalnorexLine181.TabIndex = 3292
        Me.JalnorexLine181.TabStop = False
        '
        'pnlShihonkin
        '
        Me.pnlShihonkin.Controls.Add(Me.txtZenkiGaikeiKazeiKbn)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine148)
        Me.pnlShihonkin.Controls.Add(Me.lblZenkiGaikeiKazeiKbn1)
        Me.pnlShihonkin.Controls.Add(Me.lblZenkiGaikeiKazeiKbn2)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine25)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine48)
        Me.pnlShihonkin.Controls.Add(Me.lblShihonJoyokinGaika1)
        Me.pnlShihonkin.Controls.Add(Me.lblShihonJoyokinGaika2)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine62)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine71)
        Me.pnlShihonkin.Controls.Add(Me.lblShihonJumbikinGaika1)
        Me.pnlShihonkin.Controls.Add(Me.lblShihonJumbikinGaika2)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine108)
        Me.pnlShihonkin.Controls.Add(Me.lblShihonkinGaika1)
        Me.pnlShihonkin.Controls.Add(Me.lblShihonkinGaika2)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine130)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine175)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine177)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine178)
        Me.pnlShihonkin.Controls.Add(Me.JalnorexLine180)
        Me.pnlShihonkin.Location = New System.Drawing.Point(0, 1817)
        Me.pnlShihonkin.Name = "pnlShihonkin"
        Me.pnlShihonkin.Size = New System.Drawing.Size(826, 50)
        Me.pnlShihonkin.TabIndex = 3291
        '
        'txtZenkiGaikeiKazeiKbn
        '
        Me.txtZenkiGaikeiKazeiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiGaikeiKazeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGaikeiKazeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGaikeiKazeiKbn.Location = New System.Drawing.Point(709, 15)
        Me.txtZenkiGaikeiKazeiKbn.MaxLength = 14
        Me.txtZenkiGaikeiKazeiKbn.Name = "txtZenkiGaikeiKazeiKbn"
        Me.txtZenkiGaikeiKazeiKbn.ReadOnly = True
        Me.txtZenkiGaikeiKazeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(CType(New String() {"Enter", "Shift+Enter"}, String()), CType(New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl}, GrapeCity.Win.Input.KeyActions()))
        Me.txtZenkiGaikeiKazeiKbn.Size = New System.Drawing.Size(112, 20)
        Me.txtZenkiGaikeiKazeiKbn.TabIndex = 3226
        Me.txtZenkiGaikeiKazeiKbn.TabStop = False
        Me.txtZenkiGaikeiKazeiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZenkiGaikeiKazeiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine148
        '
        Me.JalnorexLine148.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine148.Location = New System.Drawing.Point(617, 2)
        Me.JalnorexLine148.Name = "JalnorexLine148"
        Me.JalnorexLine148.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine148.TabIndex = 3221
        Me.JalnorexLine148.TabStop = False
        '
        'lblZenkiGaikeiKazeiKbn1
        '
        Appearance125.TextHAlignAsString = "Center"
        Appearance125.TextVAlignAsString = "Bottom"
        Me.lblZenkiGaikeiKazeiKbn1.Appearance = Appearance125
        Me.lblZenkiGaikeiKazeiKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiGaikeiKazeiKbn1.JustifyFull = True
        Me.lblZenkiGaikeiKazeiKbn1.JustifyPaddingLeft = 1
        Me.lblZenkiGaikeiKazeiKbn1.JustifyPaddingRight = 1
        Me.lblZenkiGaikeiKazeiKbn1.Location = New System.Drawing.Point(622, 9)
        Me.lblZenkiGaikeiKazeiKbn1.Name = "lblZenkiGaikeiKazeiKbn1"
        Me.lblZenkiGaikeiKazeiKbn1.Size = New System.Drawing.Size(80, 15)
        Me.lblZenkiGaikeiKazeiKbn1.TabIndex = 3219
        Me.lblZenkiGaikeiKazeiKbn1.Text = "前事業年度の"
        '
        'lblZenkiGaikeiKazeiKbn2
        '
        Appearance217.TextHAlignAsString = "Center"
        Appearance217.TextVAlignAsString = "Top"
        Me.lblZenkiGaikeiKazeiKbn2.Appearance = Appearance217
        Me.lblZenkiGaikeiKazeiKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiGaikeiKazeiKbn2.JustifyFull = True
        Me.lblZenkiGaikeiKazeiKbn2.JustifyPaddingLeft = 1
        Me.lblZenkiGaikeiKazeiKbn2.JustifyPaddingRight = 1
        Me.lblZenkiGaikeiKazeiKbn2.Location = New System.Drawing.Point(634, 27)
        Me.lblZenkiGaikeiKazeiKbn2.Name = "lblZenkiGaikeiKazeiKbn2"
        Me.lblZenkiGaikeiKazeiKbn2.Size = New System.Drawing.Size(56, 15)
        Me.lblZenkiGaikeiKazeiKbn2.TabIndex = 3220
        Me.lblZenkiGaikeiKazeiKbn2.Text = "法人区分"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(705, 2)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine25.TabIndex = 3218
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine48.Location = New System.Drawing.Point(403, 2)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine48.TabIndex = 3217
        Me.JalnorexLine48.TabStop = False
        '
        'lblShihonJoyokinGaika1
        '
        Appearance218.TextHAlignAsString = "Center"
        Appearance218.TextVAlignAsString = "Middle"
        Me.lblShihonJoyokinGaika1.Appearance = Appearance218
        Me.lblShihonJoyokinGaika1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonJoyokinGaika1.JustifyFull = True
        Me.lblShihonJoyokinGaika1.JustifyPaddingLeft = 1
        Me.lblShihonJoyokinGaika1.JustifyPaddingRight = 1
        Me.lblShihonJoyokinGaika1.Location = New System.Drawing.Point(408, 9)
        Me.lblShihonJoyokinGaika1.Name = "lblShihonJoyokinGaika1"
        Me.lblShihonJoyokinGaika1.Size = New System.Drawing.Size(91, 15)
        Me.lblShihonJoyokinGaika1.TabIndex = 3215
        Me.lblShihonJoyokinGaika1.Text = "資本剰余金の額"
        '
        'lblShihonJoyokinGaika2
        '
        Appearance219.TextHAlignAsString = "Center"
        Appearance219.TextVAlignAsString = "Middle"
        Me.lblShihonJoyokinGaika2.Appearance = Appearance219
        Me.lblShihonJoyokinGaika2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonJoyokinGaika2.JustifyFull = True
        Me.lblShihonJoyokinGaika2.JustifyPaddingLeft = 1
        Me.lblShihonJoyokinGaika2.JustifyPaddingRight = 1
        Me.lblShihonJoyokinGaika2.Location = New System.Drawing.Point(427, 27)
        Me.lblShihonJoyokinGaika2.Name = "lblShihonJoyokinGaika2"
        Me.lblShihonJoyokinGaika2.Size = New System.Drawing.Size(52, 15)
        Me.lblShihonJoyokinGaika2.TabIndex = 3216
        Me.lblShihonJoyokinGaika2.Text = "(外貨)"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.Location = New System.Drawing.Point(503, 2)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine62.TabIndex = 3214
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine71.Location = New System.Drawing.Point(189, 2)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine71.TabIndex = 3213
        Me.JalnorexLine71.TabStop = False
        '
        'lblShihonJumbikinGaika1
        '
        Appearance220.TextHAlignAsString = "Center"
        Appearance220.TextVAlignAsString = "Middle"
        Me.lblShihonJumbikinGaika1.Appearance = Appearance220
        Me.lblShihonJumbikinGaika1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonJumbikinGaika1.JustifyFull = True
        Me.lblShihonJumbikinGaika1.JustifyPaddingLeft = 1
        Me.lblShihonJumbikinGaika1.JustifyPaddingRight = 1
        Me.lblShihonJumbikinGaika1.Location = New System.Drawing.Point(194, 9)
        Me.lblShihonJumbikinGaika1.Name = "lblShihonJumbikinGaika1"
        Me.lblShihonJumbikinGaika1.Size = New System.Drawing.Size(91, 15)
        Me.lblShihonJumbikinGaika1.TabIndex = 3211
        Me.lblShihonJumbikinGaika1.Text = "資本準備金の額"
        '
        'lblShihonJumbikinGaika2
        '
        Appearance221.TextHAlignAsString = "Center"
        Appearance221.TextVAlignAsString = "Middle"
        Me.lblShihonJumbikinGaika2.Appearance = Appearance221
        Me.lblShihonJumbikinGaika2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonJumbikinGaika2.JustifyFull = True
        Me.lblShihonJumbikinGaika2.JustifyPaddingLeft = 1
        Me.lblShihonJumbikinGaika2.JustifyPaddingRight = 1
        Me.lblShihonJumbikinGaika2.Location = New System.Drawing.Point(213, 27)
        Me.lblShihonJumbikinGaika2.Name = "lblShihonJumbikinGaika2"
        Me.lblShihonJumbikinGaika2.Size = New System.Drawing.Size(52, 15)
        Me.lblShihonJumbikinGaika2.TabIndex = 3212
        Me.lblShihonJumbikinGaika2.Text = "(外貨)"
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine108.Location = New System.Drawing.Point(289, 2)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine108.TabIndex = 3210
        Me.JalnorexLine108.TabStop = False
        '
        'lblShihonkinGaika1
        '
        Appearance222.TextHAlignAsString = "Center"
        Appearance222.TextVAlignAsString = "Middle"
        Me.lblShihonkinGaika1.Appearance = Appearance222
        Me.lblShihonkinGaika1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonkinGaika1.JustifyFull = True
        Me.lblShihonkinGaika1.JustifyPaddingLeft = 1
        Me.lblShihonkinGaika1.JustifyPaddingRight = 1
        Me.lblShihonkinGaika1.Location = New System.Drawing.Point(6, 9)
        Me.lblShihonkinGaika1.Name = "lblShihonkinGaika1"
        Me.lblShihonkinGaika1.Size = New System.Drawing.Size(65, 15)
        Me.lblShihonkinGaika1.TabIndex = 3208
        Me.lblShihonkinGaika1.Text = "資本金の額"
        '
        'lblShihonkinGaika2
        '
        Appearance223.TextHAlignAsString = "Center"
        Appearance223.TextVAlignAsString = "Middle"
        Me.lblShihonkinGaika2.Appearance = Appearance223
        Me.lblShihonkinGaika2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonkinGaika2.JustifyFull = True
        Me.lblShihonkinGaika2.JustifyPaddingLeft = 1
        Me.lblShihonkinGaika2.JustifyPaddingRight = 1
        Me.lblShihonkinGaika2.Location = New System.Drawing.Point(12, 26)
        Me.lblShihonkinGaika2.Name = "lblShihonkinGaika2"
        Me.lblShihonkinGaika2.Size = New System.Drawing.Size(52, 15)
        Me.lblShihonkinGaika2.TabIndex = 3209
        Me.lblShihonkinGaika2.Text = "(外貨)"
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine130.Location = New System.Drawing.Point(75, 2)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine130.TabIndex = 3207
        Me.JalnorexLine130.TabStop = False
        '
        'JalnorexLine175
        '
        Me.JalnorexLine175.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine175.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine175.LineWidth = 2
        Me.JalnorexLine175.Location = New System.Drawing.Point(824, 2)
        Me.JalnorexLine175.Name = "JalnorexLine175"
        Me.JalnorexLine175.Size = New System.Drawing.Size(2, 46)
        Me.JalnorexLine175.TabIndex = 2017
        Me.JalnorexLine175.TabStop = False
        '
        'JalnorexLine177
        '
        Me.JalnorexLine177.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine177.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine177.LineWidth = 2
        Me.JalnorexLine177.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine177.Name = "JalnorexLine177"
        Me.JalnorexLine177.Size = New System.Drawing.Size(2, 46)
        Me.JalnorexLine177.TabIndex = 2016
        Me.JalnorexLine177.TabStop = False
        '
        'JalnorexLine178
        '
        Me.JalnorexLine178.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine178.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine178.LineWidth = 2
        Me.JalnorexLine178.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine178.Name = "JalnorexLine178"
        Me.JalnorexLine178.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine178.TabIndex = 2015
        Me.JalnorexLine178.TabStop = False
        '
        'JalnorexLine180
        '
        Me.JalnorexLine180.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine180.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine180.LineWidth = 2
        Me.JalnorexLine180.Location = New System.Drawing.Point(0, 48)
        Me.JalnorexLine180.Name = "JalnorexLine180"
        Me.JalnorexLine180.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine180.TabIndex = 2014
        Me.JalnorexLine180.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine16.Location = New System.Drawing.Point(298, 168)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(526, 1)
        Me.JalnorexLine16.TabIndex = 3290
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(535, 94)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine8.TabIndex = 3289
        Me.JalnorexLine8.TabStop = False
        '
        'lblGaikeiKazeiKbn
        '
        Appearance276.TextHAlignAsString = "Center"
        Appearance276.TextVAlignAsString = "Middle"
        Me.lblGaikeiKazeiKbn.Appearance = Appearance276
        Me.lblGaikeiKazeiKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGaikeiKazeiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGaikeiKazeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaikeiKazeiKbn.JustifyFull = True
        Me.lblGaikeiKazeiKbn.Location = New System.Drawing.Point(310, 300)
        Me.lblGaikeiKazeiKbn.Name = "lblGaikeiKazeiKbn"
        Me.lblGaikeiKazeiKbn.Size = New System.Drawing.Size(84, 20)
        Me.lblGaikeiKazeiKbn.TabIndex = 3288
        Me.lblGaikeiKazeiKbn.Text = "法人区分"
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(403, 293)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine37.TabIndex = 3287
        Me.JalnorexLine37.TabStop = False
        '
        'txtGaikeiKazeiKbn
        '
        Me.txtGaikeiKazeiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGaikeiKazeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikeiKazeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGaikeiKazeiKbn.Location = New System.Drawing.Point(414, 300)
        Me.txtGaikeiKazeiKbn.MaxLength = 14
        Me.txtGaikeiKazeiKbn.Name = "txtGaikeiKazeiKbn"
        Me.txtGaikeiKazeiKbn.ReadOnly = True
        Me.txtGaikeiKazeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(CType(New String() {"Enter", "Shift+Enter"}, String()), CType(New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl}, GrapeCity.Win.Input.KeyActions()))
        Me.txtGaikeiKazeiKbn.Size = New System.Drawing.Size(112, 20)
        Me.txtGaikeiKazeiKbn.TabIndex = 3286
        Me.txtGaikeiKazeiKbn.TabStop = False
        Me.txtGaikeiKazeiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtGaikeiKazeiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine34.Location = New System.Drawing.Point(298, 293)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(526, 1)
        Me.JalnorexLine34.TabIndex = 3284
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine28.Location = New System.Drawing.Point(298, 214)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(526, 1)
        Me.JalnorexLine28.TabIndex = 3283
        Me.JalnorexLine28.TabStop = False
        '
        'txtKaisanShihonShihonJoyokinGassanGaku
        '
        Me.txtKaisanShihonShihonJoyokinGassanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaisanShihonShihonJoyokinGassanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaisanShihonShihonJoyokinGassanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKaisanShihonShihonJoyokinGassanGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaisanShihonShihonJoyokinGassanGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKaisanShihonShihonJoyokinGassanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaisanShihonShihonJoyokinGassanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Location = New System.Drawing.Point(414, 239)
        Me.txtKaisanShihonShihonJoyokinGassanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaisanShihonShihonJoyokinGassanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Name = "txtKaisanShihonShihonJoyokinGassanGaku"
        Me.txtKaisanShihonShihonJoyokinGassanGaku.ReadOnly = True
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(CType(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, String()), CType(New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl}, GrapeCity.Win.Input.KeyActions()))
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonShihonJoyokinGassanGaku.TabIndex = 3282
        Me.txtKaisanShihonShihonJoyokinGassanGaku.TabStop = False
        Me.txtKaisanShihonShihonJoyokinGassanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Value = Nothing
        '
        'txtShihonShihonJoyokinGassanGaku
        '
        Me.txtShihonShihonJoyokinGassanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonShihonJoyokinGassanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonShihonJoyokinGassanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShihonShihonJoyokinGassanGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonShihonJoyokinGassanGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonShihonJoyokinGassanGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonShihonJoyokinGassanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonShihonJoyokinGassanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShihonJoyokinGassanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonShihonJoyokinGassanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonShihonJoyokinGassanGaku.Location = New System.Drawing.Point(414, 217)
        Me.txtShihonShihonJoyokinGassanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonShihonJoyokinGassanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonShihonJoyokinGassanGaku.Name = "txtShihonShihonJoyokinGassanGaku"
        Me.txtShihonShihonJoyokinGassanGaku.ReadOnly = True
        Me.txtShihonShihonJoyokinGassanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(CType(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, String()), CType(New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl}, GrapeCity.Win.Input.KeyActions()))
        Me.txtShihonShihonJoyokinGassanGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtShihonShihonJoyokinGassanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShihonJoyokinGassanGaku.TabIndex = 3277
        Me.txtShihonShihonJoyokinGassanGaku.TabStop = False
        Me.txtShihonShihonJoyokinGassanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonShihonJoyokinGassanGaku.Value = Nothing
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
    End Sub

End Class
