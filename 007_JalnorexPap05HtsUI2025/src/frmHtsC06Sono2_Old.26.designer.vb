Partial Class frmHtsC06Sono2_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine16)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine92)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsC06.Controls.Add(Me.lblPlate2)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine174)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine179)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine30)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine29)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine63)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine64)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine65)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine66)
        Me.pnlHtsC06.Controls.Add(Me.lblPlate1)
        Me.pnlHtsC06.Controls.Add(Me.pnlHeadNew)
        Me.pnlHtsC06.Controls.Add(Me.lblKakuteiToukiHojinZeiwari)
        Me.pnlHtsC06.Controls.Add(Me.lblKintowariKakuteiKintowari)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadTel)
        Me.pnlHtsC06.Controls.Add(Me.lblEltaxTeishutsusaki2)
        Me.pnlHtsC06.Controls.Add(Me.lblEltaxTeishutsusaki1)
        Me.pnlHtsC06.Controls.Add(Me.lblForeignShotokuKojoGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtForeignShotokuKojoGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblKojoChokaKasanGakuNo)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine138)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine137)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine20)
        Me.pnlHtsC06.Controls.Add(Me.lblPct46)
        Me.pnlHtsC06.Controls.Add(Me.lblPct40)
        Me.pnlHtsC06.Controls.Add(Me.lblSashihikiJigyoZeiGaku3)
        Me.pnlHtsC06.Controls.Add(Me.lblNofuJigyoZeiMikomiGaku2)
        Me.pnlHtsC06.Controls.Add(Me.lblShotokuwariKazei1)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku65b)
        Me.pnlHtsC06.Controls.Add(Me.lblShunyuwariKazei2)
        Me.pnlHtsC06.Controls.Add(Me.lblKasoukeiriKojogaku)
        Me.pnlHtsC06.Controls.Add(Me.lblSashihikiTokubetsuZeiGaku1)
        Me.pnlHtsC06.Controls.Add(Me.lblToukiChihohoujin2)
        Me.pnlHtsC06.Controls.Add(Me.lblToukiChihohoujin)
        Me.pnlHtsC06.Controls.Add(Me.lblSozeiJoyakuKoujogaku2)
        Me.pnlHtsC06.Controls.Add(Me.lblNofusubekiTokubetsuzeigakuCalc7)
        Me.pnlHtsC06.Controls.Add(Me.lblNofusubekiTokubetsuzeigakuCalc6)
        Me.pnlHtsC06.Controls.Add(Me.lblNofusubekiTokubetsuzeigakuCalc5)
        Me.pnlHtsC06.Controls.Add(Me.lblNofusubekiTokubetsuzeigakuCalc4)
        Me.pnlHtsC06.Controls.Add(Me.lblNofusubekiTokubetsuzeigaku)
        Me.pnlHtsC06.Controls.Add(Me.lblNofusubekiTokubetsuzeigakuCalc3)
        Me.pnlHtsC06.Controls.Add(Me.lblNofusubekiTokubetsuzeigaku2)
        Me.pnlHtsC06.Controls.Add(Me.lblMikomiNofuGaku2)
        Me.pnlHtsC06.Controls.Add(Me.lblShotokuGaku2)
        Me.pnlHtsC06.Controls.Add(Me.lblChoshuYuyoZeiGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblKanpuchukanNofuGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblKanpuShiharai)
        Me.pnlHtsC06.Controls.Add(Me.lblKozaBango)
        Me.pnlHtsC06.Controls.Add(Me.lblHeadKimatsuKobetsuShihonKingaku1)
        Me.pnlHtsC06.Controls.Add(Me.lblKessanKakuteiDate)
        Me.pnlHtsC06.Controls.Add(Me.lbKaisaniDate)
        Me.pnlHtsC06.Controls.Add(Me.lblKokugaiKanrensha)
        Me.pnlHtsC06.Controls.Add(Me.lblYokuChukanShinkoku)
        Me.pnlHtsC06.Controls.Add(Me.lblD3ShihonSogaku)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine58)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine67)
        Me.pnlHtsC06.Controls.Add(Me.lblPlate3)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine192)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine182)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine224)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine228)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine231)
        Me.pnlHtsC06.Controls.Add(Me.lblD1ChukanShunyuGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblD1ChukanShotokuwariGaku)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine72)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku65a)
        Me.pnlHtsC06.Controls.Add(Me.lblKasoukeiriKojogaku2)
        Me.pnlHtsC06.Controls.Add(Me.lblTsuki)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine183)
        Me.pnlHtsC06.Controls.Add(Me.lblD3ChukanFukakachiGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblZanyoZaisamBumpaiDate1)
        Me.pnlHtsC06.Controls.Add(Me.lblHojinZeiEncho)
        Me.pnlHtsC06.Controls.Add(Me.lblJigyoZeiEncho)
        Me.pnlHtsC06.Controls.Add(Me.lblKazeiHyojun2)
        Me.pnlHtsC06.Controls.Add(Me.lblTekiyo2)
        Me.pnlHtsC06.Controls.Add(Me.lblEnchoUmu)
        Me.pnlHtsC06.Controls.Add(Me.lblD3NofuJigyoZeiShunyuGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblD3NofuJigyoZeiShihonGaku)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine78)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine98)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine100)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine144)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine102)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine145)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine176)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine147)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine68)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine149)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine133)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine143)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine95)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine97)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine230)
        Me.pnlHtsC06.Controls.Add(Me.lblD1ChukanFukakachiGaku)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine219)
        Me.pnlHtsC06.Controls.Add(Me.lblCaseTokyo1)
        Me.pnlHtsC06.Controls.Add(Me.lblD1Shotokuwari400UnderKazeiGaku1)
        Me.pnlHtsC06.Controls.Add(Me.lblD1ShihonSogaku)
        Me.pnlHtsC06.Controls.Add(Me.lblD1Shotokuwari400UnderKazeiGaku2)
        Me.pnlHtsC06.Controls.Add(Me.lbllaw72_2_1_2c)
        Me.pnlHtsC06.Controls.Add(Me.lbllaw72_2_1_2b)
        Me.pnlHtsC06.Controls.Add(Me.lbllaw72_2_1_2a)
        Me.pnlHtsC06.Controls.Add(Me.lblJigyoZeiTotal2)
        Me.pnlHtsC06.Controls.Add(Me.lblJigyoZeiTotal1)
        Me.pnlHtsC06.Controls.Add(Me.lblD1Shotokuwari800Under)
        Me.pnlHtsC06.Controls.Add(Me.lblD1Shotokuwari800Over2)
        Me.pnlHtsC06.Controls.Add(Me.lblZeiritsu2)
        Me.pnlHtsC06.Controls.Add(Me.txtShotokuwariZeigaku)
        Me.pnlHtsC06.Controls.Add(Me.lblZeigaku2)
        Me.pnlHtsC06.Controls.Add(Me.lblSozeiJoyakuKoujogaku)
        Me.pnlHtsC06.Controls.Add(Me.lblShotokuwariKazei2)
        Me.pnlHtsC06.Controls.Add(Me.lblUchiwake53no3)
        Me.pnlHtsC06.Controls.Add(Me.lblD1NofuJigyoZeiFukakachiGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblD1NofuJigyoZeiShotokuwariGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblD3NofuJigyoZeiShotokuwariGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblD3NofuJigyoZeiFukakachiGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblHojinShinkokuShurui)
        Me.pnlHtsC06.Controls.Add(Me.lblUchiwake51no1or2)
        Me.pnlHtsC06.Controls.Add(Me.lblUchiwake51no3)
        Me.pnlHtsC06.Controls.Add(Me.lblShunyuwariKazei1)
        Me.pnlHtsC06.Controls.Add(Me.lblPct64)
        Me.pnlHtsC06.Controls.Add(Me.lblPct66)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku53Chukan2)
        Me.pnlHtsC06.Controls.Add(Me.lblKingaku51Chukan2)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine111)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine112)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine202)
        '
        'pnlHtsC06
        '
        Me.pnlHtsC06.Location = New System.Drawing.Point(4, 32)
        Me.pnlHtsC06.Name = "pnlHtsC06"
        Me.pnlHtsC06.Size = New System.Drawing.Size(846, 480)
        Me.pnlHtsC06.TabIndex = 0
        '
        'lblToukiChihohoujin0
        '
        appearance75.TextVAlignAsString = "Middle"
        Me.lblToukiChihohoujin0.Appearance = appearance75
        Me.lblToukiChihohoujin0.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToukiChihohoujin0.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblToukiChihohoujin0.Location = New System.Drawing.Point(2, 1720)
        Me.lblToukiChihohoujin0.Name = "lblToukiChihohoujin0"
        Me.lblToukiChihohoujin0.Size = New System.Drawing.Size(69, 12)
        Me.lblToukiChihohoujin0.TabIndex = 3243
        Me.lblToukiChihohoujin0.Text = "(内中間申告分)"
        '
        'lblD3ShotokuwariSogaku1
        '
        appearance76.TextHAlignAsString = "Center"
        appearance76.TextVAlignAsString = "Middle"
        Me.lblD3ShotokuwariSogaku1.Appearance = appearance76
        Me.lblD3ShotokuwariSogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShotokuwariSogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShotokuwariSogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShotokuwariSogaku1.JustifyFull = True
        Me.lblD3ShotokuwariSogaku1.Location = New System.Drawing.Point(107, 802)
        Me.lblD3ShotokuwariSogaku1.Name = "lblD3ShotokuwariSogaku1"
        Me.lblD3ShotokuwariSogaku1.Size = New System.Drawing.Size(35, 13)
        Me.lblD3ShotokuwariSogaku1.TabIndex = 3242
        Me.lblD3ShotokuwariSogaku1.Text = "別表5"
        '
        'lblD3ShotokuwariSogaku2
        '
        Me.lblD3ShotokuwariSogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblD3ShotokuwariSogaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ShotokuwariSogaku2.IsEllipse = True
        Me.lblD3ShotokuwariSogaku2.Location = New System.Drawing.Point(142, 802)
        Me.lblD3ShotokuwariSogaku2.Name = "lblD3ShotokuwariSogaku2"
        Me.lblD3ShotokuwariSogaku2.Size = New System.Drawing.Size(12, 12)
        Me.lblD3ShotokuwariSogaku2.TabIndex = 3241
        Me.lblD3ShotokuwariSogaku2.TabStop = False
        Me.lblD3ShotokuwariSogaku2.Text = "35"
        Me.lblD3ShotokuwariSogaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1ShotokuwariSogakuKazeiGaku1
        '
        appearance77.TextHAlignAsString = "Center"
        appearance77.TextVAlignAsString = "Middle"
        Me.lblD1ShotokuwariSogakuKazeiGaku1.Appearance = appearance77
        Me.lblD1ShotokuwariSogakuKazeiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShotokuwariSogakuKazeiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShotokuwariSogakuKazeiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShotokuwariSogakuKazeiGaku1.JustifyFull = True
        Me.lblD1ShotokuwariSogakuKazeiGaku1.Location = New System.Drawing.Point(107, 418)
        Me.lblD1ShotokuwariSogakuKazeiGaku1.Name = "lblD1ShotokuwariSogakuKazeiGaku1"
        Me.lblD1ShotokuwariSogakuKazeiGaku1.Size = New System.Drawing.Size(35, 13)
        Me.lblD1ShotokuwariSogakuKazeiGaku1.TabIndex = 3240
        Me.lblD1ShotokuwariSogakuKazeiGaku1.Text = "別表5"
        '
        'lblD1ShotokuwariSogakuKazeiGaku2
        '
        Me.lblD1ShotokuwariSogakuKazeiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblD1ShotokuwariSogakuKazeiGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ShotokuwariSogakuKazeiGaku2.IsEllipse = True
        Me.lblD1ShotokuwariSogakuKazeiGaku2.Location = New System.Drawing.Point(142, 418)
        Me.lblD1ShotokuwariSogakuKazeiGaku2.Name = "lblD1ShotokuwariSogakuKazeiGaku2"
        Me.lblD1ShotokuwariSogakuKazeiGaku2.Size = New System.Drawing.Size(12, 12)
        Me.lblD1ShotokuwariSogakuKazeiGaku2.TabIndex = 3239
        Me.lblD1ShotokuwariSogakuKazeiGaku2.TabStop = False
        Me.lblD1ShotokuwariSogakuKazeiGaku2.Text = "35"
        Me.lblD1ShotokuwariSogakuKazeiGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtD1ChukanShihonGaku
        '
        Me.txtD1ChukanShihonGaku.BackColor = System.Drawing.Color.White
        Me.txtD1ChukanShihonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ChukanShihonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtD1ChukanShihonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ChukanShihonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ChukanShihonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ChukanShihonGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtD1ChukanShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ChukanShihonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ChukanShihonGaku.Location = New System.Drawing.Point(140, 1192)
        Me.txtD1ChukanShihonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ChukanShihonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ChukanShihonGaku.Name = "txtD1ChukanShihonGaku"
        Me.txtD1ChukanShihonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ChukanShihonGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ChukanShihonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtD1ChukanShihonGaku.TabIndex = 52
        Me.txtD1ChukanShihonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ChukanShihonGaku.Value = Nothing
        '
        'txtChohyoSakuseiKbn
        '
        Me.txtChohyoSakuseiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChohyoSakuseiKbn.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtChohyoSakuseiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoSakuseiKbn.Location = New System.Drawing.Point(330, 32)
        Me.txtChohyoSakuseiKbn.MaxLength = 10
        Me.txtChohyoSakuseiKbn.Name = "txtChohyoSakuseiKbn"
        Me.txtChohyoSakuseiKbn.ReadOnly = True
        Me.txtChohyoSakuseiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChohyoSakuseiKbn.Size = New System.Drawing.Size(82, 20)
        Me.txtChohyoSakuseiKbn.TabIndex = 3237
        Me.txtChohyoSakuseiKbn.TabStop = False
        Me.txtChohyoSakuseiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtChohyoSakuseiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboChohyoSakuseiAutoHandanKbn
        '
        Me.cboChohyoSakuseiAutoHandanKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChohyoSakuseiAutoHandanKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboChohyoSakuseiAutoHandanKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(1, Nothing, "自動判断", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(2, Nothing, "作成しない(標準税率適用)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(3, Nothing, "作成する(標準税率不適用)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboChohyoSakuseiAutoHandanKbn.Location = New System.Drawing.Point(157, 32)
        Me.cboChohyoSakuseiAutoHandanKbn.MaxDropDownItems = 15
        Me.cboChohyoSakuseiAutoHandanKbn.Name = "cboChohyoSakuseiAutoHandanKbn"
        Me.cboChohyoSakuseiAutoHandanKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboChohyoSakuseiAutoHandanKbn.Size = New System.Drawing.Size(169, 20)
        Me.cboChohyoSakuseiAutoHandanKbn.TabIndex = 1
        Me.cboChohyoSakuseiAutoHandanKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboChohyoSakuseiAutoHandanKbn.Value = ""
        '
        'lblChohyoSakuseiAutoHandanKbn
        '
        appearance84.TextHAlignAsString = "Left"
        appearance84.TextVAlignAsString = "Middle"
        Me.lblChohyoSakuseiAutoHandanKbn.Appearance = appearance84
        Me.lblChohyoSakuseiAutoHandanKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblChohyoSakuseiAutoHandanKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChohyoSakuseiAutoHandanKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChohyoSakuseiAutoHandanKbn.Location = New System.Drawing.Point(0, 32)
        Me.lblChohyoSakuseiAutoHandanKbn.Name = "lblChohyoSakuseiAutoHandanKbn"
        Me.lblChohyoSakuseiAutoHandanKbn.Size = New System.Drawing.Size(172, 20)
        Me.lblChohyoSakuseiAutoHandanKbn.TabIndex = 3238
        Me.lblChohyoSakuseiAutoHandanKbn.Text = "第六号様式別表十四："
        '
        'txtD1FukakachiZeiRitsu
        '
        Me.txtD1FukakachiZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1FukakachiZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1FukakachiZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtD1FukakachiZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1FukakachiZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtD1FukakachiZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1FukakachiZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1FukakachiZeiRitsu.Location = New System.Drawing.Point(304, 631)
        Me.txtD1FukakachiZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1FukakachiZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1FukakachiZeiRitsu.Name = "txtD1FukakachiZeiRitsu"
        Me.txtD1FukakachiZeiRitsu.ReadOnly = True
        Me.txtD1FukakachiZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1FukakachiZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1FukakachiZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtD1FukakachiZeiRitsu.TabIndex = 40
        Me.txtD1FukakachiZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1FukakachiZeiRitsu.Value = Nothing
        '
        'txtD1ShihonZeiRitsu
        '
        Me.txtD1ShihonZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1ShihonZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShihonZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtD1ShihonZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1ShihonZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtD1ShihonZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShihonZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD1ShihonZeiRitsu.Location = New System.Drawing.Point(304, 695)
        Me.txtD1ShihonZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD1ShihonZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShihonZeiRitsu.Name = "txtD1ShihonZeiRitsu"
        Me.txtD1ShihonZeiRitsu.ReadOnly = True
        Me.txtD1ShihonZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ShihonZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1ShihonZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtD1ShihonZeiRitsu.TabIndex = 41
        Me.txtD1ShihonZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ShihonZeiRitsu.Value = Nothing
        '
        'txtD3ShihonZeiRitsu
        '
        Me.txtD3ShihonZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3ShihonZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShihonZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtD3ShihonZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3ShihonZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ShihonZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShihonZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3ShihonZeiRitsu.Location = New System.Drawing.Point(304, 950)
        Me.txtD3ShihonZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD3ShihonZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShihonZeiRitsu.Name = "txtD3ShihonZeiRitsu"
        Me.txtD3ShihonZeiRitsu.ReadOnly = True
        Me.txtD3ShihonZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShihonZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD3ShihonZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ShihonZeiRitsu.TabIndex = 44
        Me.txtD3ShihonZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShihonZeiRitsu.Value = Nothing
        '
        'txtD3FukakachiZeiRitsu
        '
        Me.txtD3FukakachiZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3FukakachiZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3FukakachiZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtD3FukakachiZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3FukakachiZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtD3FukakachiZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3FukakachiZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3FukakachiZeiRitsu.Location = New System.Drawing.Point(304, 887)
        Me.txtD3FukakachiZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD3FukakachiZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3FukakachiZeiRitsu.Name = "txtD3FukakachiZeiRitsu"
        Me.txtD3FukakachiZeiRitsu.ReadOnly = True
        Me.txtD3FukakachiZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3FukakachiZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD3FukakachiZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtD3FukakachiZeiRitsu.TabIndex = 43
        Me.txtD3FukakachiZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3FukakachiZeiRitsu.Value = Nothing
        '
        'txtD3ShotokuwariZeiRitsu
        '
        Me.txtD3ShotokuwariZeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3ShotokuwariZeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariZeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtD3ShotokuwariZeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3ShotokuwariZeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ShotokuwariZeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuwariZeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtD3ShotokuwariZeiRitsu.Location = New System.Drawing.Point(304, 824)
        Me.txtD3ShotokuwariZeiRitsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD3ShotokuwariZeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariZeiRitsu.Name = "txtD3ShotokuwariZeiRitsu"
        Me.txtD3ShotokuwariZeiRitsu.ReadOnly = True
        Me.txtD3ShotokuwariZeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShotokuwariZeiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD3ShotokuwariZeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ShotokuwariZeiRitsu.TabIndex = 42
        Me.txtD3ShotokuwariZeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShotokuwariZeiRitsu.Value = Nothing
        '
        'lblPct35
        '
        appearance86.TextHAlignAsString = "Center"
        appearance86.TextVAlignAsString = "Middle"
        Me.lblPct35.Appearance = appearance86
        Me.lblPct35.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct35.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct35.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct35.Location = New System.Drawing.Point(359, 632)
        Me.lblPct35.Name = "lblPct35"
        Me.lblPct35.Size = New System.Drawing.Size(28, 18)
        Me.lblPct35.TabIndex = 3235
        Me.lblPct35.Text = "/100"
        '
        'lblPct37
        '
        appearance87.TextHAlignAsString = "Center"
        appearance87.TextVAlignAsString = "Middle"
        Me.lblPct37.Appearance = appearance87
        Me.lblPct37.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct37.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct37.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct37.Location = New System.Drawing.Point(359, 696)
        Me.lblPct37.Name = "lblPct37"
        Me.lblPct37.Size = New System.Drawing.Size(28, 18)
        Me.lblPct37.TabIndex = 3234
        Me.lblPct37.Text = "/100"
        '
        'lblPct43
        '
        appearance88.TextHAlignAsString = "Center"
        appearance88.TextVAlignAsString = "Middle"
        Me.lblPct43.Appearance = appearance88
        Me.lblPct43.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct43.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct43.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct43.Location = New System.Drawing.Point(359, 889)
        Me.lblPct43.Name = "lblPct43"
        Me.lblPct43.Size = New System.Drawing.Size(28, 18)
        Me.lblPct43.TabIndex = 3233
        Me.lblPct43.Text = "/100"
    End Sub

End Class
