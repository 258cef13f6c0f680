Partial Class frmHtsB06x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sheetToolTipDataCollection3 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB06x02))
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.TabIndex = 972
        Me.JalnorexLine66.TabStop = False
        '
        'lblChihoHojinzeiCalc
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblChihoHojinzeiCalc.Appearance = Appearance20
        Me.lblChihoHojinzeiCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblChihoHojinzeiCalc.Location = New System.Drawing.Point(4, 1379)
        Me.lblChihoHojinzeiCalc.Name = "lblChihoHojinzeiCalc"
        Me.lblChihoHojinzeiCalc.Size = New System.Drawing.Size(17, 133)
        Me.lblChihoHojinzeiCalc.TabIndex = 970
        Me.lblChihoHojinzeiCalc.Text = "地方法人税額の計算"
        '
        'lblTokiForeignShotokuKingakuCalc
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblTokiForeignShotokuKingakuCalc.Appearance = Appearance21
        Me.lblTokiForeignShotokuKingakuCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblTokiForeignShotokuKingakuCalc.Location = New System.Drawing.Point(368, 266)
        Me.lblTokiForeignShotokuKingakuCalc.Name = "lblTokiForeignShotokuKingakuCalc"
        Me.lblTokiForeignShotokuKingakuCalc.Size = New System.Drawing.Size(16, 650)
        Me.lblTokiForeignShotokuKingakuCalc.TabIndex = 969
        Me.lblTokiForeignShotokuKingakuCalc.Text = "当　期　の　そ　の　他　の　国　外　源　泉　所　得　に　係　る　所　得　の　金　額　の　計　算"
        Me.lblTokiForeignShotokuKingakuCalc.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'lblGenzan
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblGenzan.Appearance = Appearance22
        Me.lblGenzan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblGenzan.Location = New System.Drawing.Point(386, 642)
        Me.lblGenzan.Name = "lblGenzan"
        Me.lblGenzan.Size = New System.Drawing.Size(15, 451)
        Me.lblGenzan.TabIndex = 968
        Me.lblGenzan.Text = "減　　  　　　  　　　　　　算"
        Me.lblGenzan.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'lblKasan
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblKasan.Appearance = Appearance26
        Me.lblKasan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKasan.Location = New System.Drawing.Point(386, 128)
        Me.lblKasan.Name = "lblKasan"
        Me.lblKasan.Size = New System.Drawing.Size(15, 505)
        Me.lblKasan.TabIndex = 967
        Me.lblKasan.Text = "加　　  　　  　　　　　　　　　　　　　　算"
        Me.lblKasan.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDI
        '
        'lblTokiKojoKingakuCalc
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblTokiKojoKingakuCalc.Appearance = Appearance17
        Me.lblTokiKojoKingakuCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblTokiKojoKingakuCalc.Location = New System.Drawing.Point(6, 864)
        Me.lblTokiKojoKingakuCalc.Name = "lblTokiKojoKingakuCalc"
        Me.lblTokiKojoKingakuCalc.Size = New System.Drawing.Size(14, 275)
        Me.lblTokiKojoKingakuCalc.TabIndex = 966
        Me.lblTokiKojoKingakuCalc.Text = "当期に控除できる金額の計算"
        '
        'lblTokiForeignShotokuKingaku
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblTokiForeignShotokuKingaku.Appearance = Appearance15
        Me.lblTokiForeignShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblTokiForeignShotokuKingaku.Location = New System.Drawing.Point(26, 471)
        Me.lblTokiForeignShotokuKingaku.Name = "lblTokiForeignShotokuKingaku"
        Me.lblTokiForeignShotokuKingaku.Size = New System.Drawing.Size(14, 333)
        Me.lblTokiForeignShotokuKingaku.TabIndex = 965
        Me.lblTokiForeignShotokuKingaku.Text = "当　期　の　調　整　国　外　所　得　金　額"
        '
        'lblTokiShotoku
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTokiShotoku.Appearance = Appearance13
        Me.lblTokiShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblTokiShotoku.Location = New System.Drawing.Point(25, 128)
        Me.lblTokiShotoku.Name = "lblTokiShotoku"
        Me.lblTokiShotoku.Size = New System.Drawing.Size(16, 342)
        Me.lblTokiShotoku.TabIndex = 964
        Me.lblTokiShotoku.Text = "当　期　の　所　得　金　額"
        '
        'lblTokiHojinKojoGendogakuCalc
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblTokiHojinKojoGendogakuCalc.Appearance = Appearance12
        Me.lblTokiHojinKojoGendogakuCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblTokiHojinKojoGendogakuCalc.Location = New System.Drawing.Point(5, 213)
        Me.lblTokiHojinKojoGendogakuCalc.Name = "lblTokiHojinKojoGendogakuCalc"
        Me.lblTokiHojinKojoGendogakuCalc.Size = New System.Drawing.Size(15, 400)
        Me.lblTokiHojinKojoGendogakuCalc.TabIndex = 963
        Me.lblTokiHojinKojoGendogakuCalc.Text = "当　期　の　法　人　税　の　控　除　限　度　額　の　計　算"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(525, 1047)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 92)
        Me.JalnorexLine22.TabIndex = 784
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.Location = New System.Drawing.Point(547, 35)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 230)
        Me.JalnorexLine1.TabIndex = 611
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(525, 81)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 184)
        Me.JalnorexLine9.TabIndex = 724
        Me.JalnorexLine9.TabStop = False
        '
        'lblUnionLossSonkinFusannyugaku2
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblUnionLossSonkinFusannyugaku2.Appearance = Appearance16
        Me.lblUnionLossSonkinFusannyugaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnionLossSonkinFusannyugaku2.JustifyPaddingLeft = 1
        Me.lblUnionLossSonkinFusannyugaku2.JustifyPaddingRight = 1
        Me.lblUnionLossSonkinFusannyugaku2.Location = New System.Drawing.Point(78, 348)
        Me.lblUnionLossSonkinFusannyugaku2.Name = "lblUnionLossSonkinFusannyugaku2"
        Me.lblUnionLossSonkinFusannyugaku2.Size = New System.Drawing.Size(94, 14)
        Me.lblUnionLossSonkinFusannyugaku2.TabIndex = 961
        Me.lblUnionLossSonkinFusannyugaku2.Text = "(別表九(二)｢6｣)"
        '
        'lblKojoGendoCalcChoseiForeignSashihikiShotoku2
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku2.Appearance = Appearance14
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku2.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku2.JustifyPaddingRight = 1
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku2.Location = New System.Drawing.Point(67, 687)
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku2.Name = "lblKojoGendoCalcChoseiForeignSashihikiShotoku2"
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku2.Size = New System.Drawing.Size(120, 15)
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku2.TabIndex = 959
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku2.Text = "(マイナスの場合は０)"
        '
        'YenUnitLabel4
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.YenUnitLabel4.Appearance = Appearance4
        Me.YenUnitLabel4.AutoSize = True
        Me.YenUnitLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel4.Location = New System.Drawing.Point(342, 1178)
        Me.YenUnitLabel4.Name = "lblYen4"
        Me.YenUnitLabel4.Size = New System.Drawing.Size(17, 14)
        Me.YenUnitLabel4.TabIndex = 958
        Me.YenUnitLabel4.Text = "円"
        '
        'txtTokiHojinzeigaku
        '
        Me.txtTokiHojinzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiHojinzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiHojinzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.CurrentValue
        Me.txtTokiHojinzeigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Lowered
        Me.txtTokiHojinzeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiHojinzeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiHojinzeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiHojinzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiHojinzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Center, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiHojinzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiHojinzeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiHojinzeigaku.Location = New System.Drawing.Point(235, 95)
        Me.txtTokiHojinzeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiHojinzeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiHojinzeigaku.Name = "txtTokiHojinzeigaku"
        Me.txtTokiHojinzeigaku.ReadOnly = True
        Me.txtTokiHojinzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutToolTip, GrapeCity.Win.Input.KeyActions.ShortcutToolTip, GrapeCity.Win.Input.KeyActions.ShortcutToolTip, GrapeCity.Win.Input.KeyActions.ShortcutToolTip, GrapeCity.Win.Input.KeyActions.EnterKey, GrapeCity.Win.Input.KeyActions.ShiftEnterKey})
        Me.txtTokiHojinzeigaku.Size = New System.Drawing.Size(124, 21)
        Me.txtTokiHojinzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Center, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiHojinzeigaku.TabIndex = 0
        Me.txtTokiHojinzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiHojinzeigaku.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(822, 1)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(2, 1513)
        Me.JalnorexLine33.TabIndex = 51
        Me.JalnorexLine33.TabStop = False
        '
        'ItemNoLabel33
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.ItemNoLabel33.Appearance = Appearance19
        Me.ItemNoLabel33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNoLabel33.Location = New System.Drawing.Point(527, 634)
        Me.ItemNoLabel33.Name = "lblNo33"
        Me.ItemNoLabel33.Size = New System.Drawing.Size(19, 45)
        Me.ItemNoLabel33.TabIndex = 954
        Me.ItemNoLabel33.Text = "36"
        '
        'ItemNoLabel32
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.ItemNoLabel32.Appearance = Appearance18
        Me.ItemNoLabel32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNoLabel32.Location = New System.Drawing.Point(527, 588)
        Me.ItemNoLabel32.Name = "lblNo32"
        Me.ItemNoLabel32.Size = New System.Drawing.Size(19, 45)
        Me.ItemNoLabel32.TabIndex = 953
        Me.ItemNoLabel32.Text = "35"
        '
        'LineNumberLabel50
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.LineNumberLabel50.Appearance = Appearance9
        Me.LineNumberLabel50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel50.Location = New System.Drawing.Point(618, 1446)
        Me.LineNumberLabel50.Name = "lblNo50"
        Me.LineNumberLabel50.Size = New System.Drawing.Size(19, 64)
        Me.LineNumberLabel50.TabIndex = 950
        Me.LineNumberLabel50.Text = "56"
        '
        'LineNumberLabel49
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.LineNumberLabel49.Appearance = Appearance8
        Me.LineNumberLabel49.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel49.Location = New System.Drawing.Point(618, 1174)
        Me.LineNumberLabel49.Name = "lblNo49"
        Me.LineNumberLabel49.Size = New System.Drawing.Size(19, 66)
        Me.LineNumberLabel49.TabIndex = 949
        Me.LineNumberLabel49.Text = "52"
        '
        'LineNumberLabel48
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.LineNumberLabel48.Appearance = Appearance24
        Me.LineNumberLabel48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel48.Location = New System.Drawing.Point(208, 1446)
        Me.LineNumberLabel48.Name = "lblNo48"
        Me.LineNumberLabel48.Size = New System.Drawing.Size(19, 66)
        Me.LineNumberLabel48.TabIndex = 948
        Me.LineNumberLabel48.Text = "51"
        '
        'LineNumberLabel47
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.LineNumberLabel47.Appearance = Appearance23
        Me.LineNumberLabel47.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel47.Location = New System.Drawing.Point(208, 1378)
        Me.LineNumberLabel47.Name = "lblNo47"
        Me.LineNumberLabel47.Size = New System.Drawing.Size(19, 66)
        Me.LineNumberLabel47.TabIndex = 947
        Me.LineNumberLabel47.Text = "50"
        '
        'LineNumberLabel46
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.LineNumberLabel46.Appearance = Appearance6
        Me.LineNumberLabel46.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel46.Location = New System.Drawing.Point(209, 1310)
        Me.LineNumberLabel46.Name = "lblNo46"
        Me.LineNumberLabel46.Size = New System.Drawing.Size(18, 66)
        Me.LineNumberLabel46.TabIndex = 946
        Me.LineNumberLabel46.Text = "49"
        '
        'LineNumberLabel45
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.LineNumberLabel45.Appearance = Appearance10
        Me.LineNumberLabel45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel45.Location = New System.Drawing.Point(209, 1242)
        Me.LineNumberLabel45.Name = "lblNo45"
        Me.LineNumberLabel45.Size = New System.Drawing.Size(18, 66)
        Me.LineNumberLabel45.TabIndex = 945
        Me.LineNumberLabel45.Text = "48"
        '
        'LineNumberLabel44
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.LineNumberLabel44.Appearance = Appearance25
        Me.LineNumberLabel44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel44.Location = New System.Drawing.Point(208, 1174)
        Me.LineNumberLabel44.Name = "lblNo44"
        Me.LineNumberLabel44.Size = New System.Drawing.Size(19, 66)
        Me.LineNumberLabel44.TabIndex = 944
        Me.LineNumberLabel44.Text = "47"
        '
        'LineNumberLabel43
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.LineNumberLabel43.Appearance = Appearance5
        Me.LineNumberLabel43.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel43.Location = New System.Drawing.Point(527, 1094)
        Me.LineNumberLabel43.Name = "lblNo43"
        Me.LineNumberLabel43.Size = New System.Drawing.Size(19, 45)
        Me.LineNumberLabel43.TabIndex = 943
        Me.LineNumberLabel43.Text = "46"
        '
        'LineNumberLabel42
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.LineNumberLabel42.Appearance = Appearance3
        Me.LineNumberLabel42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel42.Location = New System.Drawing.Point(527, 1048)
        Me.LineNumberLabel42.Name = "lblNo42"
        Me.LineNumberLabel42.Size = New System.Drawing.Size(19, 45)
        Me.LineNumberLabel42.TabIndex = 942
        Me.LineNumberLabel42.Text = "45"
        '
        'LineNumberLabel24
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.LineNumberLabel24.Appearance = Appearance2
        Me.LineNumberLabel24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel24.Location = New System.Drawing.Point(527, 220)
        Me.LineNumberLabel24.Name = "lblNo24"
        Me.LineNumberLabel24.Size = New System.Drawing.Size(19, 45)
        Me.LineNumberLabel24.TabIndex = 939
        Me.LineNumberLabel24.Text = "27"
        '
        'LineNumberLabel23
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.LineNumberLabel23.Appearance = Appearance27
        Me.LineNumberLabel23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel23.Location = New System.Drawing.Point(527, 174)
        Me.LineNumberLabel23.Name = "lblNo23"
        Me.LineNumberLabel23.Size = New System.Drawing.Size(19, 45)
        Me.LineNumberLabel23.TabIndex = 938
        Me.LineNumberLabel23.Text = "26"
        '
        'LineNumberLabel22
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.LineNumberLabel22.Appearance = Appearance28
        Me.LineNumberLabel22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel22.Location = New System.Drawing.Point(527, 128)
        Me.LineNumberLabel22.Name = "lblNo22"
        Me.LineNumberLabel22.Size = New System.Drawing.Size(19, 45)
        Me.LineNumberLabel22.TabIndex = 937
        Me.LineNumberLabel22.Text = "25"
        '
        'LineNumberLabel21
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.LineNumberLabel21.Appearance = Appearance30
        Me.LineNumberLabel21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel21.Location = New System.Drawing.Point(527, 82)
        Me.LineNumberLabel21.Name = "lblNo21"
        Me.LineNumberLabel21.Size = New System.Drawing.Size(19, 45)
        Me.LineNumberLabel21.TabIndex = 936
        Me.LineNumberLabel21.Text = "24"
        '
        'LineNumberLabel16
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.LineNumberLabel16.Appearance = Appearance31
        Me.LineNumberLabel16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel16.Location = New System.Drawing.Point(209, 856)
        Me.LineNumberLabel16.Name = "lblNo16"
        Me.LineNumberLabel16.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel16.TabIndex = 934
        Me.LineNumberLabel16.Text = "18"
        '
        'LineNumberLabel15
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.LineNumberLabel15.Appearance = Appearance32
        Me.LineNumberLabel15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel15.Location = New System.Drawing.Point(209, 808)
        Me.LineNumberLabel15.Name = "lblNo15"
        Me.LineNumberLabel15.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel15.TabIndex = 933
        Me.LineNumberLabel15.Text = "17"
        '
        'LineNumberLabel14
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.LineNumberLabel14.Appearance = Appearance33
        Me.LineNumberLabel14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel14.Location = New System.Drawing.Point(209, 760)
        Me.LineNumberLabel14.Name = "lblNo14"
        Me.LineNumberLabel14.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel14.TabIndex = 932
        Me.LineNumberLabel14.Text = "16"
        '
        'LineNumberLabel13
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.LineNumberLabel13.Appearance = Appearance34
        Me.LineNumberLabel13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel13.Location = New System.Drawing.Point(209, 712)
        Me.LineNumberLabel13.Name = "lblNo13"
        Me.LineNumberLabel13.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel13.TabIndex = 931
        Me.LineNumberLabel13.Text = "15"
        '
        'LineNumberLabel12
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.LineNumberLabel12.Appearance = Appearance35
        Me.LineNumberLabel12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel12.Location = New System.Drawing.Point(209, 663)
        Me.LineNumberLabel12.Name = "lblNo12"
        Me.LineNumberLabel12.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel12.TabIndex = 930
        Me.LineNumberLabel12.Text = "14"
        '
        'LineNumberLabel11
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.LineNumberLabel11.Appearance = Appearance37
        Me.LineNumberLabel11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel11.Location = New System.Drawing.Point(209, 616)
        Me.LineNumberLabel11.Name = "lblNo11"
        Me.LineNumberLabel11.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel11.TabIndex = 929
        Me.LineNumberLabel11.Text = "13"
        '
        'LineNumberLabel10
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.LineNumberLabel10.Appearance = Appearance39
        Me.LineNumberLabel10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel10.Location = New System.Drawing.Point(209, 568)
        Me.LineNumberLabel10.Name = "lblNo10"
        Me.LineNumberLabel10.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel10.TabIndex = 928
        Me.LineNumberLabel10.Text = "12"
        '
        'LineNumberLabel9
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.LineNumberLabel9.Appearance = Appearance40
        Me.LineNumberLabel9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel9.Location = New System.Drawing.Point(209, 518)
        Me.LineNumberLabel9.Name = "lblNo9"
        Me.LineNumberLabel9.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel9.TabIndex = 927
        Me.LineNumberLabel9.Text = "11"
        '
        'LineNumberLabel8
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.LineNumberLabel8.Appearance = Appearance38
        Me.LineNumberLabel8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel8.Location = New System.Drawing.Point(209, 472)
        Me.LineNumberLabel8.Name = "lblNo8"
        Me.LineNumberLabel8.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel8.TabIndex = 926
        Me.LineNumberLabel8.Text = "10"
        '
        'LineNumberLabel7
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.LineNumberLabel7.Appearance = Appearance36
        Me.LineNumberLabel7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel7.Location = New System.Drawing.Point(209, 423)
        Me.LineNumberLabel7.Name = "lblNo7"
        Me.LineNumberLabel7.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel7.TabIndex = 925
        Me.LineNumberLabel7.Text = "9"
        '
        'LineNumberLabel6
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.LineNumberLabel6.Appearance = Appearance11
        Me.LineNumberLabel6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel6.Location = New System.Drawing.Point(209, 374)
        Me.LineNumberLabel6.Name = "lblNo6"
        Me.LineNumberLabel6.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel6.TabIndex = 924
        Me.LineNumberLabel6.Text = "8"
        '
        'LineNumberLabel5
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.LineNumberLabel5.Appearance = Appearance7
        Me.LineNumberLabel5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel5.Location = New System.Drawing.Point(209, 224)
        Me.LineNumberLabel5.Name = "lblNo5"
        Me.LineNumberLabel5.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel5.TabIndex = 923
        Me.LineNumberLabel5.Text = "5"
        '
        'LineNumberLabel4
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.LineNumberLabel4.Appearance = Appearance1
        Me.LineNumberLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel4.Location = New System.Drawing.Point(209, 174)
        Me.LineNumberLabel4.Name = "lblNo4"
        Me.LineNumberLabel4.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel4.TabIndex = 922
        Me.LineNumberLabel4.Text = "4"
        '
        'LineNumberLabel3
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.LineNumberLabel3.Appearance = Appearance29
        Me.LineNumberLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel3.Location = New System.Drawing.Point(209, 128)
        Me.LineNumberLabel3.Name = "lblNo3"
        Me.LineNumberLabel3.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel3.TabIndex = 921
        Me.LineNumberLabel3.Text = "3"
        '
        'LineNumberLabel2
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.LineNumberLabel2.Appearance = Appearance41
        Me.LineNumberLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel2.Location = New System.Drawing.Point(209, 82)
        Me.LineNumberLabel2.Name = "lblNo2"
        Me.LineNumberLabel2.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel2.TabIndex = 920
        Me.LineNumberLabel2.Text = "2"
        '
        'LineNumberLabel1
        '
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.LineNumberLabel1.Appearance = Appearance42
        Me.LineNumberLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LineNumberLabel1.Location = New System.Drawing.Point(209, 36)
        Me.LineNumberLabel1.Name = "lblNo1"
        Me.LineNumberLabel1.Size = New System.Drawing.Size(18, 44)
        Me.LineNumberLabel1.TabIndex = 919
        Me.LineNumberLabel1.Text = "1"
        '
        'dgdGenzan
        '
        Me.dgdGenzan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdGenzan.Controls.Add(Me.shtGensan)
        Me.dgdGenzan.KeepHighlighted = False
        Me.dgdGenzan.Location = New System.Drawing.Point(404, 679)
        Me.dgdGenzan.Name = "dgdGenzan"
        Me.dgdGenzan.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdGenzan.ShowTabs = False
        Me.dgdGenzan.Size = New System.Drawing.Size(420, 368)
        Me.dgdGenzan.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGenzan.TabIndex = 18
        '
        'shtGensan
        '
        Me.shtGensan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtGensan.CustomToolTipInfo = sheetToolTipDataCollection3
        Me.shtGensan.Data = CType(resources.GetObject("shtGensan.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtGensan.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Close
        Me.shtGensan.HoldBackColor = System.Drawing.Color.Empty
        Me.shtGensan.HoldForeColor = System.Drawing.Color.Empty
    End Sub


End Class
