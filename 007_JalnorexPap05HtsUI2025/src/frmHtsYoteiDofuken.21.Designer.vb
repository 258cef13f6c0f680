Partial Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()

        Dim appearance305 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance306 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance308 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance309 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance310 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance311 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance312 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance313 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance315 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblHeadHasshinYMD
        '
        Me.lblHeadHasshinYMD.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadHasshinYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadHasshinYMD.JustifyFull = True
        Me.lblHeadHasshinYMD.Location = New System.Drawing.Point(406, 2)
        Me.lblHeadHasshinYMD.Name = "lblHeadHasshinYMD"
        Me.lblHeadHasshinYMD.Size = New System.Drawing.Size(113, 11)
        Me.lblHeadHasshinYMD.TabIndex = 2495
        Me.lblHeadHasshinYMD.Text = "発信年月日"
        '
        'lblHeadTsushinHidukeIn
        '
        appearance305.TextHAlignAsString = "Center"
        appearance305.TextVAlignAsString = "Middle"
        Me.lblHeadTsushinHidukeIn.Appearance = appearance305
        Me.lblHeadTsushinHidukeIn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadTsushinHidukeIn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadTsushinHidukeIn.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadTsushinHidukeIn.JustifyFull = True
        Me.lblHeadTsushinHidukeIn.Location = New System.Drawing.Point(400, 13)
        Me.lblHeadTsushinHidukeIn.Name = "lblHeadTsushinHidukeIn"
        Me.lblHeadTsushinHidukeIn.Size = New System.Drawing.Size(68, 11)
        Me.lblHeadTsushinHidukeIn.TabIndex = 2497
        Me.lblHeadTsushinHidukeIn.Text = "通信日付印"
        '
        'lblHeadKakuninIn
        '
        appearance306.TextHAlignAsString = "Center"
        appearance306.TextVAlignAsString = "Middle"
        Me.lblHeadKakuninIn.Appearance = appearance306
        Me.lblHeadKakuninIn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKakuninIn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKakuninIn.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKakuninIn.JustifyFull = True
        Me.lblHeadKakuninIn.Location = New System.Drawing.Point(480, 13)
        Me.lblHeadKakuninIn.Name = "lblHeadKakuninIn"
        Me.lblHeadKakuninIn.Size = New System.Drawing.Size(46, 11)
        Me.lblHeadKakuninIn.TabIndex = 2499
        Me.lblHeadKakuninIn.Text = "確認"
        '
        'JalnorexLine173
        '
        Me.JalnorexLine173.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BRDownRightZero
        Me.JalnorexLine173.Location = New System.Drawing.Point(663, 21)
        Me.JalnorexLine173.Name = "JalnorexLine173"
        Me.JalnorexLine173.Size = New System.Drawing.Size(26, 24)
        Me.JalnorexLine173.TabIndex = 2137
        Me.JalnorexLine173.TabStop = False
        '
        'JalnorexLine183
        '
        Me.JalnorexLine183.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BRDownRightZero
        Me.JalnorexLine183.Location = New System.Drawing.Point(708, 580)
        Me.JalnorexLine183.Name = "JalnorexLine183"
        Me.JalnorexLine183.Size = New System.Drawing.Size(64, 56)
        Me.JalnorexLine183.TabIndex = 2148
        Me.JalnorexLine183.TabStop = False
        '
        'JalnorexLine174
        '
        Me.JalnorexLine174.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BRDownRightZero
        Me.JalnorexLine174.Location = New System.Drawing.Point(299, 692)
        Me.JalnorexLine174.Name = "JalnorexLine174"
        Me.JalnorexLine174.Size = New System.Drawing.Size(90, 28)
        Me.JalnorexLine174.TabIndex = 2138
        Me.JalnorexLine174.TabStop = False
        '
        'JalnorexLine179
        '
        Me.JalnorexLine179.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BRDownRightZero
        Me.JalnorexLine179.Location = New System.Drawing.Point(385, 692)
        Me.JalnorexLine179.Name = "JalnorexLine179"
        Me.JalnorexLine179.Size = New System.Drawing.Size(120, 28)
        Me.JalnorexLine179.TabIndex = 2143
        Me.JalnorexLine179.TabStop = False
        '
        'JalnorexLine205
        '
        Me.JalnorexLine205.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BRDownRightZero
        Me.JalnorexLine205.Location = New System.Drawing.Point(299, 748)
        Me.JalnorexLine205.Name = "JalnorexLine205"
        Me.JalnorexLine205.Size = New System.Drawing.Size(90, 30)
        Me.JalnorexLine205.TabIndex = 2314
        Me.JalnorexLine205.TabStop = False
        '
        'JalnorexLine175
        '
        Me.JalnorexLine175.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BRDownRightZero
        Me.JalnorexLine175.Location = New System.Drawing.Point(299, 806)
        Me.JalnorexLine175.Name = "JalnorexLine175"
        Me.JalnorexLine175.Size = New System.Drawing.Size(90, 28)
        Me.JalnorexLine175.TabIndex = 2139
        Me.JalnorexLine175.TabStop = False
        '
        'JalnorexLine176
        '
        Me.JalnorexLine176.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BRDownRightZero
        Me.JalnorexLine176.Location = New System.Drawing.Point(299, 862)
        Me.JalnorexLine176.Name = "JalnorexLine176"
        Me.JalnorexLine176.Size = New System.Drawing.Size(90, 28)
        Me.JalnorexLine176.TabIndex = 2315
        Me.JalnorexLine176.TabStop = False
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BRDownRightZero
        Me.JalnorexLine97.Location = New System.Drawing.Point(385, 750)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(120, 28)
        Me.JalnorexLine97.TabIndex = 2375
        Me.JalnorexLine97.TabStop = False
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BRDownRightZero
        Me.JalnorexLine98.Location = New System.Drawing.Point(385, 806)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(120, 28)
        Me.JalnorexLine98.TabIndex = 2376
        Me.JalnorexLine98.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BRDownRightZero
        Me.JalnorexLine99.Location = New System.Drawing.Point(385, 862)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(120, 28)
        Me.JalnorexLine99.TabIndex = 2377
        Me.JalnorexLine99.TabStop = False
        '
        'pnlKoban34Old
        '
        Me.pnlKoban34Old.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKoban34Old.Controls.Add(Me.lblKingaku34)
        Me.pnlKoban34Old.Location = New System.Drawing.Point(28, 838)
        Me.pnlKoban34Old.Name = "pnlKoban34Old"
        Me.pnlKoban34Old.Size = New System.Drawing.Size(124, 22)
        Me.pnlKoban34Old.TabIndex = 977
        '
        'lblKingaku34
        '
        appearance307.TextVAlignAsString = "Middle"
        Me.lblKingaku34.Appearance = appearance307
        Me.lblKingaku34.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku34.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku34.JustifyFull = True
        Me.lblKingaku34.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku34.Name = "lblKingaku34"
        Me.lblKingaku34.Size = New System.Drawing.Size(124, 22)
        Me.lblKingaku34.TabIndex = 1758
        Me.lblKingaku34.Text = "資本等の金額"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine18.LineWidth = 2
        Me.JalnorexLine18.Location = New System.Drawing.Point(1, 279)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine18.TabIndex = 1610
        Me.JalnorexLine18.TabStop = False
        '
        'lblPlate2
        '
        appearance308.TextHAlignAsString = "Center"
        appearance308.TextVAlignAsString = "Middle"
        Me.lblPlate2.Appearance = appearance308
        Me.lblPlate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPlate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlate2.Location = New System.Drawing.Point(0, 279)
        Me.lblPlate2.Name = "lblPlate2"
        Me.lblPlate2.Size = New System.Drawing.Size(826, 47)
        Me.lblPlate2.TabIndex = 2235
        '
        'txtJigyoDateFr
        '
        Me.txtJigyoDateFr.ButtonWidth = 12
        Me.txtJigyoDateFr.CmbEraWidth = 19
        Me.txtJigyoDateFr.CmbNumWidth = 19
        Me.txtJigyoDateFr.Day = 0
        Me.txtJigyoDateFr.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoDateFr.Era = "令和"
        Me.txtJigyoDateFr.EraNumber = 5
        Me.txtJigyoDateFr.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoDateFr.EraSetting = True
        Me.txtJigyoDateFr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoDateFr.Location = New System.Drawing.Point(693, 1199)
        Me.txtJigyoDateFr.Month = 0
        Me.txtJigyoDateFr.Name = "txtJigyoDateFr"
        Me.txtJigyoDateFr.Size = New System.Drawing.Size(122, 23)
        Me.txtJigyoDateFr.TabIndex = 95
        Me.txtJigyoDateFr.Value = New Date(CType(0, Long))
        Me.txtJigyoDateFr.Year = 0
        '
        'txtJigyoDateTo
        '
        Me.txtJigyoDateTo.ButtonWidth = 12
        Me.txtJigyoDateTo.CmbEraWidth = 19
        Me.txtJigyoDateTo.CmbNumWidth = 19
        Me.txtJigyoDateTo.Day = 0
        Me.txtJigyoDateTo.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoDateTo.Era = "令和"
        Me.txtJigyoDateTo.EraNumber = 5
        Me.txtJigyoDateTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoDateTo.EraSetting = True
        Me.txtJigyoDateTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoDateTo.Location = New System.Drawing.Point(693, 1223)
        Me.txtJigyoDateTo.Month = 0
        Me.txtJigyoDateTo.Name = "txtJigyoDateTo"
        Me.txtJigyoDateTo.Size = New System.Drawing.Size(122, 23)
        Me.txtJigyoDateTo.TabIndex = 96
        Me.txtJigyoDateTo.Value = New Date(CType(0, Long))
        Me.txtJigyoDateTo.Year = 0
        '
        'txtEltaxTeishutsusaki
        '
        Me.txtEltaxTeishutsusaki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEltaxTeishutsusaki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEltaxTeishutsusaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEltaxTeishutsusaki.Location = New System.Drawing.Point(187, 74)
        Me.txtEltaxTeishutsusaki.MaxLength = 30
        Me.txtEltaxTeishutsusaki.Name = "txtEltaxTeishutsusaki"
        Me.txtEltaxTeishutsusaki.ReadOnly = True
        Me.txtEltaxTeishutsusaki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEltaxTeishutsusaki.Size = New System.Drawing.Size(228, 20)
        Me.txtEltaxTeishutsusaki.TabIndex = 3
        Me.txtEltaxTeishutsusaki.TabStop = False
        Me.txtEltaxTeishutsusaki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblEltaxTeishutsusaki
        '
        appearance309.TextVAlignAsString = "Middle"
        Me.lblEltaxTeishutsusaki.Appearance = appearance309
        Me.lblEltaxTeishutsusaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEltaxTeishutsusaki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEltaxTeishutsusaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEltaxTeishutsusaki.Location = New System.Drawing.Point(26, 76)
        Me.lblEltaxTeishutsusaki.Name = "lblEltaxTeishutsusaki"
        Me.lblEltaxTeishutsusaki.Size = New System.Drawing.Size(152, 16)
        Me.lblEltaxTeishutsusaki.TabIndex = 2513
        Me.lblEltaxTeishutsusaki.Text = "電子申告の場合の提出先"
        '
        'lblYoteiShinkokuZeigaku
        '
        appearance310.TextVAlignAsString = "Middle"
        Me.lblYoteiShinkokuZeigaku.Appearance = appearance310
        Me.lblYoteiShinkokuZeigaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoteiShinkokuZeigaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoteiShinkokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku.Location = New System.Drawing.Point(170, 555)
        Me.lblYoteiShinkokuZeigaku.Name = "lblYoteiShinkokuZeigaku"
        Me.lblYoteiShinkokuZeigaku.Size = New System.Drawing.Size(184, 22)
        Me.lblYoteiShinkokuZeigaku.TabIndex = 2616
        Me.lblYoteiShinkokuZeigaku.Text = "(　　　　　　　　　　　　　 )"
        '
        'lblTotalChihoHojin
        '
        appearance311.TextVAlignAsString = "Middle"
        Me.lblTotalChihoHojin.Appearance = appearance311
        Me.lblTotalChihoHojin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihoHojin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihoHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihoHojin.Location = New System.Drawing.Point(228, 1218)
        Me.lblTotalChihoHojin.Name = "lblTotalChihoHojin"
        Me.lblTotalChihoHojin.Size = New System.Drawing.Size(87, 22)
        Me.lblTotalChihoHojin.TabIndex = 2617
        Me.lblTotalChihoHojin.Text = "(　　　　　 )"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Col
        Me.JalnorexLine31.Location = New System.Drawing.Point(52, 97)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 186)
        Me.JalnorexLine31.TabIndex = 1669
        Me.JalnorexLine31.TabStop = False
        '
        'lblKingaku43
        '
        appearance312.TextVAlignAsString = "Middle"
        Me.lblKingaku43.Appearance = appearance312
        Me.lblKingaku43.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku43.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku43.JustifyFull = True
        Me.lblKingaku43.Location = New System.Drawing.Point(28, 1092)
        Me.lblKingaku43.Name = "lblKingaku43"
        Me.lblKingaku43.Size = New System.Drawing.Size(88, 22)
        Me.lblKingaku43.TabIndex = 1873
        Me.lblKingaku43.Text = "資本割"
        '
        'btnShozichiTeisei
        '
        Me.btnShozichiTeisei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnShozichiTeisei.ExecuteEnterClick = False
        Me.btnShozichiTeisei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnShozichiTeisei.Location = New System.Drawing.Point(3, 141)
        Me.btnShozichiTeisei.MoveShiftEnter = True
        Me.btnShozichiTeisei.Name = "btnShozichiTeisei"
        Me.btnShozichiTeisei.Size = New System.Drawing.Size(48, 32)
        Me.btnShozichiTeisei.TabIndex = 3214
        Me.btnShozichiTeisei.TabStop = False
        Me.btnShozichiTeisei.Text = "所在地訂正"
        Me.btnShozichiTeisei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHeadAddress2
        '
        appearance313.TextHAlignAsString = "Center"
        appearance313.TextVAlignAsString = "Middle"
        Me.lblHeadAddress2.Appearance = appearance313
        Me.lblHeadAddress2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadAddress2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadAddress2.Location = New System.Drawing.Point(5, 122)
        Me.lblHeadAddress2.Name = "lblHeadAddress2"
        Me.lblHeadAddress2.Size = New System.Drawing.Size(44, 20)
        Me.lblHeadAddress2.TabIndex = 1596
        Me.lblHeadAddress2.Text = "(本社)"
        '
        'ldlToDoFuKenSerect
        '
        appearance315.TextVAlignAsString = "Middle"
        Me.ldlToDoFuKenSerect.Appearance = appearance315
        Me.ldlToDoFuKenSerect.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ldlToDoFuKenSerect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ldlToDoFuKenSerect.JustifyPaddingRight = 5
        Me.ldlToDoFuKenSerect.Location = New System.Drawing.Point(476, 6)
        Me.ldlToDoFuKenSerect.Name = "ldlToDoFuKenSerect"
        Me.ldlToDoFuKenSerect.Size = New System.Drawing.Size(100, 20)
        Me.ldlToDoFuKenSerect.TabIndex = 2226
        Me.ldlToDoFuKenSerect.Text = "都道府県選択"
        '
        'cboToDoFuKen
        '
        Me.cboToDoFuKen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboToDoFuKen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboToDoFuKen.Location = New System.Drawing.Point(576, 5)
        Me.cboToDoFuKen.MaxDropDownItems = 15
        Me.cboToDoFuKen.Name = "cboToDoFuKen"
        Me.cboToDoFuKen.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboToDoFuKen.Size = New System.Drawing.Size(128, 20)
        Me.cboToDoFuKen.TabIndex = 0
        Me.cboToDoFuKen.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboToDoFuKen.Value = ""
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Col
        Me.JalnorexLine21.Location = New System.Drawing.Point(40, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 18)
        Me.JalnorexLine21.TabIndex = 2485
        Me.JalnorexLine21.TabStop = False
        '
        'lblFormTitle
        '
        Me.lblFormTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(504, 17)
        Me.lblFormTitle.TabIndex = 976
        Me.lblFormTitle.Text = "第六号の三様式　道府県民税・事業税等の予定申告書"
        '
        'ZeimuJimushoGuide
        '
        Me.ZeimuJimushoGuide.GridNameWidth = 189
        Me.ZeimuJimushoGuide.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.TopRightTop
        Me.ZeimuJimushoGuide.GuideSize = New System.Drawing.Size(300, 336)
        Me.ZeimuJimushoGuide.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.ZeimuJimushoGuide.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.ZeimuJimushoGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.ZeimuJimushoGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'pnlScroll
        '
        Me.pnlScroll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlScroll.AutoScroll = True
        Me.pnlScroll.Controls.Add(Me.pnlHtsC06)
        Me.pnlScroll.Location = New System.Drawing.Point(4, 32)
        Me.pnlScroll.Name = "pnlScroll"
        Me.pnlScroll.Size = New System.Drawing.Size(844, 480)
        Me.pnlScroll.TabIndex = 1
        '
        'guiEltaxTeishutsusaki
        '
        Me.guiEltaxTeishutsusaki.GridNameWidth = 189
        Me.guiEltaxTeishutsusaki.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.TopRightTop
        Me.guiEltaxTeishutsusaki.GuideSize = New System.Drawing.Size(300, 336)
        Me.guiEltaxTeishutsusaki.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiEltaxTeishutsusaki.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'frmHtsYoteiDofuken
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.ldlToDoFuKenSerect)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Controls.Add(Me.cboToDoFuKen)
        Me.Controls.Add(Me.pnlScroll)
        Me.Name = "frmHtsYoteiDofuken"
        Me.ReportClassName = New String() {"HtsYoteiDofukenEdit"}
        Me.Controls.SetChildIndex(Me.pnlScroll, 0)
        Me.Controls.SetChildIndex(Me.cboToDoFuKen, 0)
        Me.Controls.SetChildIndex(Me.lblFormTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.ldlToDoFuKenSerect, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlHtsC06.ResumeLayout(False)
        Me.pnlHeadNew.ResumeLayout(False)
        CType(Me.txtHeadZenKimatsuShihonKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadZenKimatsuShihonGassan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadZenKimatsuShihonKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiNoufuHojinzeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiTodofukenKifuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenJigyoTokuteiKifuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeiriSekininshaFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadZenkiShisanTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusakiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHouzinTokubetsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKingakuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuChihoHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeiKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasokeiriKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalChihoHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHouzinTokubetsuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihohouzinZenzigyouneTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadZeiJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKoban34New.ResumeLayout(False)
        Me.pnlKoban33New.ResumeLayout(False)
        Me.pnlKoban33Old.ResumeLayout(False)
        Me.pnlHeadOld.ResumeLayout(False)
        CType(Me.txtHeadShihonKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShihonKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShihonTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuToDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiRitsu36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiRitsu34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiRitsu32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZennenMeisaiForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku08b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku08a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoMotoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiGaku36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiGaku35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiGaku34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiGaku33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiGaku32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiGaku31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKingakuKazeihyoujun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiGaku25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoZeiMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoZeiShunyuMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoZeiShihonMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoZeiFukakachiMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoZeiShotokuMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt02Bunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsukiSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKeiriName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadDaiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadDaiFuri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojinFuri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShumoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadSeiri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShinkokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKoban34Old.ResumeLayout(False)
        CType(Me.txtEltaxTeishutsusaki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlScroll.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
