Partial Public Class frmHtsB06x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim lblChihoKazeiHojinZei3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblHojinzeiKojoGendogaku3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKojoGendoCalcChoseiForeignJigyoshoShotoku3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKojoGendoCalcChoseiForeignSashihikiShotoku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblHojinzeiKojoGendogaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKojoKingaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSenpakuSonkinSannyugakuNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSenpakuSonkinSannyugaku3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSenpakuSonkinSannyugaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSenpakuSonkinSannyugaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSenpakuEkikinSannyugakuNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSenpakuEkikinSannyugaku3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSenpakuEkikinSannyugaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSenpakuEkikinSannyugaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKojoKingakuNo_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblHojinToshoShinkokuKojoGaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblHojinToshoShinkokuKojoGaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKojoKingaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MainPanel.Controls.Add(Me.JalnorexLine7)
        Me.MainPanel.Controls.Add(Me.JalnorexLine6)
        Me.MainPanel.Controls.Add(Me.JalnorexLine4)
        Me.MainPanel.Controls.Add(Me.YenUnitLabel1)
        Me.MainPanel.Controls.Add(Me.JalnorexLine3)
        Me.MainPanel.Controls.Add(Me.JalnorexLine2)
        Me.MainPanel.Controls.Add(Me.lblTokiKojoForeignHojinZei2)
        Me.MainPanel.Controls.Add(Me.lblTokiKojoForeignHojinZei1)
        Me.MainPanel.Controls.Add(Me.lblKubun)
        Me.MainPanel.Controls.Add(Me.lblForeignShotoku)
        Me.MainPanel.Controls.Add(Me.lblHikazeiShotoku)
        Me.MainPanel.Controls.Add(Me.txtForeignTokiRiekiForeign)
        Me.MainPanel.Controls.Add(Me.txtForeignTokiRiekiHikazei)
        Me.MainPanel.Controls.Add(Me.txtTokiKojoForeignHojinZei)
        Me.MainPanel.Controls.Add(Me.JalnorexLine5)
        Me.MainPanel.Controls.Add(Me.JalnorexLine59)
        Me.MainPanel.Controls.Add(Me.lblSubTitle1)
        Me.MainPanel.Controls.Add(Me.JalnorexLine34)
        Me.MainPanel.Controls.Add(Me.JalnorexLine12)
        Me.MainPanel.Controls.Add(Me.JalnorexLine40)
        Me.MainPanel.Controls.Add(Me.lblHo69jyo2KoKojoKingaku2)
        Me.MainPanel.Controls.Add(Me.lblHo69jyo1KoKojoKingaku3)
        Me.MainPanel.Controls.Add(Me.lblKojoGendoCalcHikakuForeignShotoku2)
        Me.MainPanel.Controls.Add(Me.lblKojoGendoCalcChoseiForeignShotokuTotal1)
        Me.MainPanel.Controls.Add(Me.lblKojoGendoCalcChoseiForeignGensenShotoku2)
        Me.MainPanel.Controls.Add(Me.lblTokiShotoku2)
        Me.MainPanel.Controls.Add(Me.lblTokiShotoku3)
        Me.MainPanel.Controls.Add(Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku1)
        Me.MainPanel.Controls.Add(Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku2)
        Me.MainPanel.Controls.Add(Me.lblUnionLossExcessSonkinSannyugaku3)
        Me.MainPanel.Controls.Add(Me.lblUnionLossExcessSonkinSannyugaku1)
        Me.MainPanel.Controls.Add(Me.txtUnionLossExcessSonkinSannyugaku)
        Me.MainPanel.Controls.Add(Me.lblUnionLossExcessSonkinSannyugaku2)
        Me.MainPanel.Controls.Add(Me.lblNo20)
        Me.MainPanel.Controls.Add(Me.lblHojinzeiKojoGendogaku4)
        Me.MainPanel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MainPanel.Location = New System.Drawing.Point(5, 36)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(841, 469)
        Me.MainPanel.TabIndex = 91
        '
        'lblChihoKazeiHojinZei5
        '
        Me.lblChihoKazeiHojinZei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoKazeiHojinZei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblChihoKazeiHojinZei5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoKazeiHojinZei5.IsEllipse = True
        Me.lblChihoKazeiHojinZei5.Location = New System.Drawing.Point(114, 1424)
        Me.lblChihoKazeiHojinZei5.Name = "lblChihoKazeiHojinZei5"
        Me.lblChihoKazeiHojinZei5.Size = New System.Drawing.Size(14, 14)
        Me.lblChihoKazeiHojinZei5.TabIndex = 2429
        Me.lblChihoKazeiHojinZei5.TabStop = False
        Me.lblChihoKazeiHojinZei5.Text = "26"
        Me.lblChihoKazeiHojinZei5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChihoKazeiHojinZei4
        '
        Me.lblChihoKazeiHojinZei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblChihoKazeiHojinZei4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoKazeiHojinZei4.IsEllipse = True
        Me.lblChihoKazeiHojinZei4.Location = New System.Drawing.Point(59, 1424)
        Me.lblChihoKazeiHojinZei4.Name = "lblChihoKazeiHojinZei4"
        Me.lblChihoKazeiHojinZei4.Size = New System.Drawing.Size(14, 14)
        Me.lblChihoKazeiHojinZei4.TabIndex = 2333
        Me.lblChihoKazeiHojinZei4.TabStop = False
        Me.lblChihoKazeiHojinZei4.Text = "24"
        Me.lblChihoKazeiHojinZei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChihoKazeiHojinZei3
        '
        lblChihoKazeiHojinZei3_Appearance.TextVAlignAsString = "Middle"
        Me.lblChihoKazeiHojinZei3.Appearance = lblChihoKazeiHojinZei3_Appearance
        Me.lblChihoKazeiHojinZei3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKazeiHojinZei3.JustifyPaddingLeft = 1
        Me.lblChihoKazeiHojinZei3.JustifyPaddingRight = 1
        Me.lblChihoKazeiHojinZei3.Location = New System.Drawing.Point(31, 1422)
        Me.lblChihoKazeiHojinZei3.Name = "lblChihoKazeiHojinZei3"
        Me.lblChihoKazeiHojinZei3.Size = New System.Drawing.Size(173, 20)
        Me.lblChihoKazeiHojinZei3.TabIndex = 1031
        Me.lblChihoKazeiHojinZei3.Text = "「9の    」+「9の    」)"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine38.Location = New System.Drawing.Point(23, 469)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(342, 1)
        Me.JalnorexLine38.TabIndex = 813
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine43.Location = New System.Drawing.Point(121, 837)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(34, 1)
        Me.JalnorexLine43.TabIndex = 857
        Me.JalnorexLine43.TabStop = False
        '
        'lblHojinzeiKojoGendogaku3
        '
        lblHojinzeiKojoGendogaku3_Appearance.TextHAlignAsString = "Center"
        lblHojinzeiKojoGendogaku3_Appearance.TextVAlignAsString = "Middle"
        Me.lblHojinzeiKojoGendogaku3.Appearance = lblHojinzeiKojoGendogaku3_Appearance
        Me.lblHojinzeiKojoGendogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiKojoGendogaku3.JustifyPaddingLeft = 1
        Me.lblHojinzeiKojoGendogaku3.JustifyPaddingRight = 1
        Me.lblHojinzeiKojoGendogaku3.Location = New System.Drawing.Point(124, 822)
        Me.lblHojinzeiKojoGendogaku3.Name = "lblHojinzeiKojoGendogaku3"
        Me.lblHojinzeiKojoGendogaku3.Size = New System.Drawing.Size(30, 18)
        Me.lblHojinzeiKojoGendogaku3.TabIndex = 856
        Me.lblHojinzeiKojoGendogaku3.Text = "(16)"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine36.Location = New System.Drawing.Point(42, 221)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(323, 1)
        Me.JalnorexLine36.TabIndex = 809
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine30.Location = New System.Drawing.Point(42, 270)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(323, 1)
        Me.JalnorexLine30.TabIndex = 1002
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine27.Location = New System.Drawing.Point(42, 319)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(323, 1)
        Me.JalnorexLine27.TabIndex = 1001
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine41.Location = New System.Drawing.Point(42, 369)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(323, 1)
        Me.JalnorexLine41.TabIndex = 811
        Me.JalnorexLine41.TabStop = False
        '
        'lblKojoGendoCalcChoseiForeignJigyoshoShotoku3
        '
        lblKojoGendoCalcChoseiForeignJigyoshoShotoku3_Appearance.TextVAlignAsString = "Middle"
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku3.Appearance = lblKojoGendoCalcChoseiForeignJigyoshoShotoku3_Appearance
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku3.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku3.JustifyPaddingRight = 1
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku3.Location = New System.Drawing.Point(54, 501)
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku3.Name = "lblKojoGendoCalcChoseiForeignJigyoshoShotoku3"
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku3.Size = New System.Drawing.Size(143, 16)
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku3.TabIndex = 975
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku3.Text = "(別表六(二)付表一｢25｣)"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine39.Location = New System.Drawing.Point(42, 419)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(323, 1)
        Me.JalnorexLine39.TabIndex = 812
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine65.Location = New System.Drawing.Point(42, 563)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(323, 1)
        Me.JalnorexLine65.TabIndex = 971
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine37.Location = New System.Drawing.Point(42, 661)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(323, 1)
        Me.JalnorexLine37.TabIndex = 814
        Me.JalnorexLine37.TabStop = False
        '
        'lblKojoGendoCalcChoseiForeignSashihikiShotoku1
        '
        lblKojoGendoCalcChoseiForeignSashihikiShotoku1_Appearance.TextVAlignAsString = "Middle"
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku1.Appearance = lblKojoGendoCalcChoseiForeignSashihikiShotoku1_Appearance
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku1.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku1.JustifyPaddingRight = 1
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku1.Location = New System.Drawing.Point(88, 669)
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku1.Name = "lblKojoGendoCalcChoseiForeignSashihikiShotoku1"
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku1.Size = New System.Drawing.Size(73, 17)
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku1.TabIndex = 846
        Me.lblKojoGendoCalcChoseiForeignSashihikiShotoku1.Text = "(12) － (13)"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine45.Location = New System.Drawing.Point(23, 949)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(342, 1)
        Me.JalnorexLine45.TabIndex = 819
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine49.Location = New System.Drawing.Point(42, 709)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(323, 1)
        Me.JalnorexLine49.TabIndex = 815
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine48.Location = New System.Drawing.Point(23, 805)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(342, 1)
        Me.JalnorexLine48.TabIndex = 816
        Me.JalnorexLine48.TabStop = False
        '
        'lblHojinzeiKojoGendogaku1
        '
        lblHojinzeiKojoGendogaku1_Appearance.TextHAlignAsString = "Center"
        lblHojinzeiKojoGendogaku1_Appearance.TextVAlignAsString = "Bottom"
        Me.lblHojinzeiKojoGendogaku1.Appearance = lblHojinzeiKojoGendogaku1_Appearance
        Me.lblHojinzeiKojoGendogaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiKojoGendogaku1.JustifyFull = True
        Me.lblHojinzeiKojoGendogaku1.JustifyPaddingLeft = 1
        Me.lblHojinzeiKojoGendogaku1.Location = New System.Drawing.Point(25, 806)
        Me.lblHojinzeiKojoGendogaku1.Name = "lblHojinzeiKojoGendogaku1"
        Me.lblHojinzeiKojoGendogaku1.Size = New System.Drawing.Size(183, 17)
        Me.lblHojinzeiKojoGendogaku1.TabIndex = 853
        Me.lblHojinzeiKojoGendogaku1.Text = "法人税の控除限度額"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine47.Location = New System.Drawing.Point(2, 853)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(363, 1)
        Me.JalnorexLine47.TabIndex = 817
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine46.Location = New System.Drawing.Point(23, 901)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(342, 1)
        Me.JalnorexLine46.TabIndex = 818
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine20.Location = New System.Drawing.Point(23, 1043)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(342, 1)
        Me.JalnorexLine20.TabIndex = 999
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_NORMAL
        Me.JalnorexLine44.Location = New System.Drawing.Point(23, 1091)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(342, 1)
        Me.JalnorexLine44.TabIndex = 820
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_NORMAL
        Me.JalnorexLine28.Location = New System.Drawing.Point(208, 35)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 1105)
        Me.JalnorexLine28.TabIndex = 604
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_NORMAL
        Me.JalnorexLine42.Location = New System.Drawing.Point(42, 127)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 678)
        Me.JalnorexLine42.TabIndex = 824
        Me.JalnorexLine42.TabStop = False
        '
        'lblKojoKingaku2
        '
        lblKojoKingaku2_Appearance.TextHAlignAsString = "Center"
        lblKojoKingaku2_Appearance.TextVAlignAsString = "Bottom"
        Me.lblKojoKingaku2.Appearance = lblKojoKingaku2_Appearance
        Me.lblKojoKingaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoKingaku2.JustifyFull = True
        Me.lblKojoKingaku2.JustifyPaddingLeft = 1
        Me.lblKojoKingaku2.Location = New System.Drawing.Point(25, 1069)
        Me.lblKojoKingaku2.Name = "lblKojoKingaku2"
        Me.lblKojoKingaku2.Size = New System.Drawing.Size(183, 17)
        Me.lblKojoKingaku2.TabIndex = 1030
        Me.lblKojoKingaku2.Text = "控除できる金額"
        '
        'txtSenpakuSonkinSannyugaku
        '
        Me.txtSenpakuSonkinSannyugaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSenpakuSonkinSannyugaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSenpakuSonkinSannyugaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtSenpakuSonkinSannyugaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSenpakuSonkinSannyugaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSenpakuSonkinSannyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSenpakuSonkinSannyugaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSenpakuSonkinSannyugaku.Location = New System.Drawing.Point(235, 235)
        Me.txtSenpakuSonkinSannyugaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSenpakuSonkinSannyugaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSenpakuSonkinSannyugaku.Name = "txtSenpakuSonkinSannyugaku"
        Me.txtSenpakuSonkinSannyugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSenpakuSonkinSannyugaku.Size = New System.Drawing.Size(124, 21)
        Me.txtSenpakuSonkinSannyugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSenpakuSonkinSannyugaku.TabIndex = 1
        Me.txtSenpakuSonkinSannyugaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSenpakuSonkinSannyugaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSenpakuSonkinSannyugaku.Value = Nothing
        '
        'lblSenpakuSonkinSannyugakuNo
        '
        lblSenpakuSonkinSannyugakuNo_Appearance.TextHAlignAsString = "Center"
        lblSenpakuSonkinSannyugakuNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblSenpakuSonkinSannyugakuNo.Appearance = lblSenpakuSonkinSannyugakuNo_Appearance
        Me.lblSenpakuSonkinSannyugakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenpakuSonkinSannyugakuNo.Location = New System.Drawing.Point(209, 273)
        Me.lblSenpakuSonkinSannyugakuNo.Name = "lblSenpakuSonkinSannyugakuNo"
        Me.lblSenpakuSonkinSannyugakuNo.Size = New System.Drawing.Size(18, 44)
        Me.lblSenpakuSonkinSannyugakuNo.TabIndex = 1028
        Me.lblSenpakuSonkinSannyugakuNo.Text = "6"
        '
        'lblSenpakuSonkinSannyugaku3
        '
        lblSenpakuSonkinSannyugaku3_Appearance.TextVAlignAsString = "Middle"
        Me.lblSenpakuSonkinSannyugaku3.Appearance = lblSenpakuSonkinSannyugaku3_Appearance
        Me.lblSenpakuSonkinSannyugaku3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenpakuSonkinSannyugaku3.JustifyFull = True
        Me.lblSenpakuSonkinSannyugaku3.JustifyPaddingLeft = 1
        Me.lblSenpakuSonkinSannyugaku3.JustifyPaddingRight = 1
        Me.lblSenpakuSonkinSannyugaku3.Location = New System.Drawing.Point(75, 254)
        Me.lblSenpakuSonkinSannyugaku3.Name = "lblSenpakuSonkinSannyugaku3"
        Me.lblSenpakuSonkinSannyugaku3.Size = New System.Drawing.Size(100, 16)
        Me.lblSenpakuSonkinSannyugaku3.TabIndex = 1027
        Me.lblSenpakuSonkinSannyugaku3.Text = "(別表十(四)｢20｣)"
        '
        'lblSenpakuSonkinSannyugaku2
        '
        lblSenpakuSonkinSannyugaku2_Appearance.TextHAlignAsString = "Center"
        lblSenpakuSonkinSannyugaku2_Appearance.TextVAlignAsString = "Bottom"
        Me.lblSenpakuSonkinSannyugaku2.Appearance = lblSenpakuSonkinSannyugaku2_Appearance
        Me.lblSenpakuSonkinSannyugaku2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenpakuSonkinSannyugaku2.JustifyFull = True
        Me.lblSenpakuSonkinSannyugaku2.Location = New System.Drawing.Point(42, 238)
        Me.lblSenpakuSonkinSannyugaku2.Name = "lblSenpakuSonkinSannyugaku2"
        Me.lblSenpakuSonkinSannyugaku2.Size = New System.Drawing.Size(167, 16)
        Me.lblSenpakuSonkinSannyugaku2.TabIndex = 1026
        Me.lblSenpakuSonkinSannyugaku2.Text = "収入金額に係る所得の金額の損金算入額"
        '
        'lblSenpakuSonkinSannyugaku1
        '
        lblSenpakuSonkinSannyugaku1_Appearance.TextHAlignAsString = "Center"
        lblSenpakuSonkinSannyugaku1_Appearance.TextVAlignAsString = "Bottom"
        Me.lblSenpakuSonkinSannyugaku1.Appearance = lblSenpakuSonkinSannyugaku1_Appearance
        Me.lblSenpakuSonkinSannyugaku1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenpakuSonkinSannyugaku1.JustifyFull = True
        Me.lblSenpakuSonkinSannyugaku1.Location = New System.Drawing.Point(42, 223)
        Me.lblSenpakuSonkinSannyugaku1.Name = "lblSenpakuSonkinSannyugaku1"
        Me.lblSenpakuSonkinSannyugaku1.Size = New System.Drawing.Size(167, 16)
        Me.lblSenpakuSonkinSannyugaku1.TabIndex = 1025
        Me.lblSenpakuSonkinSannyugaku1.Text = "対外船舶運航事業者の日本船舶による"
        '
        'txtSenpakuEkikinSannyugaku
        '
        Me.txtSenpakuEkikinSannyugaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSenpakuEkikinSannyugaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSenpakuEkikinSannyugaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtSenpakuEkikinSannyugaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSenpakuEkikinSannyugaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSenpakuEkikinSannyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSenpakuEkikinSannyugaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSenpakuEkikinSannyugaku.Location = New System.Drawing.Point(235, 284)
        Me.txtSenpakuEkikinSannyugaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSenpakuEkikinSannyugaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSenpakuEkikinSannyugaku.Name = "txtSenpakuEkikinSannyugaku"
        Me.txtSenpakuEkikinSannyugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSenpakuEkikinSannyugaku.Size = New System.Drawing.Size(124, 21)
        Me.txtSenpakuEkikinSannyugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSenpakuEkikinSannyugaku.TabIndex = 2
        Me.txtSenpakuEkikinSannyugaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSenpakuEkikinSannyugaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSenpakuEkikinSannyugaku.Value = Nothing
        '
        'lblSenpakuEkikinSannyugakuNo
        '
        lblSenpakuEkikinSannyugakuNo_Appearance.TextHAlignAsString = "Center"
        lblSenpakuEkikinSannyugakuNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblSenpakuEkikinSannyugakuNo.Appearance = lblSenpakuEkikinSannyugakuNo_Appearance
        Me.lblSenpakuEkikinSannyugakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenpakuEkikinSannyugakuNo.Location = New System.Drawing.Point(209, 324)
        Me.lblSenpakuEkikinSannyugakuNo.Name = "lblSenpakuEkikinSannyugakuNo"
        Me.lblSenpakuEkikinSannyugakuNo.Size = New System.Drawing.Size(18, 44)
        Me.lblSenpakuEkikinSannyugakuNo.TabIndex = 1023
        Me.lblSenpakuEkikinSannyugakuNo.Text = "7"
        '
        'lblSenpakuEkikinSannyugaku3
        '
        lblSenpakuEkikinSannyugaku3_Appearance.TextVAlignAsString = "Middle"
        Me.lblSenpakuEkikinSannyugaku3.Appearance = lblSenpakuEkikinSannyugaku3_Appearance
        Me.lblSenpakuEkikinSannyugaku3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenpakuEkikinSannyugaku3.JustifyFull = True
        Me.lblSenpakuEkikinSannyugaku3.JustifyPaddingLeft = 1
        Me.lblSenpakuEkikinSannyugaku3.JustifyPaddingRight = 1
        Me.lblSenpakuEkikinSannyugaku3.Location = New System.Drawing.Point(55, 303)
        Me.lblSenpakuEkikinSannyugaku3.Name = "lblSenpakuEkikinSannyugaku3"
        Me.lblSenpakuEkikinSannyugaku3.Size = New System.Drawing.Size(140, 16)
        Me.lblSenpakuEkikinSannyugaku3.TabIndex = 1022
        Me.lblSenpakuEkikinSannyugaku3.Text = "(別表十(四)｢21｣又は「23」)"
        '
        'lblSenpakuEkikinSannyugaku2
        '
        lblSenpakuEkikinSannyugaku2_Appearance.TextHAlignAsString = "Center"
        lblSenpakuEkikinSannyugaku2_Appearance.TextVAlignAsString = "Bottom"
        Me.lblSenpakuEkikinSannyugaku2.Appearance = lblSenpakuEkikinSannyugaku2_Appearance
        Me.lblSenpakuEkikinSannyugaku2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenpakuEkikinSannyugaku2.JustifyFull = True
        Me.lblSenpakuEkikinSannyugaku2.Location = New System.Drawing.Point(42, 287)
        Me.lblSenpakuEkikinSannyugaku2.Name = "lblSenpakuEkikinSannyugaku2"
        Me.lblSenpakuEkikinSannyugaku2.Size = New System.Drawing.Size(167, 16)
        Me.lblSenpakuEkikinSannyugaku2.TabIndex = 1021
        Me.lblSenpakuEkikinSannyugaku2.Text = "収入金額に係る所得の金額の益金算入額"
        '
        'lblSenpakuEkikinSannyugaku1
        '
        lblSenpakuEkikinSannyugaku1_Appearance.TextHAlignAsString = "Center"
        lblSenpakuEkikinSannyugaku1_Appearance.TextVAlignAsString = "Bottom"
        Me.lblSenpakuEkikinSannyugaku1.Appearance = lblSenpakuEkikinSannyugaku1_Appearance
        Me.lblSenpakuEkikinSannyugaku1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenpakuEkikinSannyugaku1.JustifyFull = True
        Me.lblSenpakuEkikinSannyugaku1.Location = New System.Drawing.Point(42, 272)
        Me.lblSenpakuEkikinSannyugaku1.Name = "lblSenpakuEkikinSannyugaku1"
        Me.lblSenpakuEkikinSannyugaku1.Size = New System.Drawing.Size(167, 16)
        Me.lblSenpakuEkikinSannyugaku1.TabIndex = 1020
        Me.lblSenpakuEkikinSannyugaku1.Text = "対外船舶運航事業者の日本船舶による"
        '
        'txtHojinToshoShinkokuKojoGaku
        '
        Me.txtHojinToshoShinkokuKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinToshoShinkokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinToshoShinkokuKojoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinToshoShinkokuKojoGaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtHojinToshoShinkokuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinToshoShinkokuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinToshoShinkokuKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinToshoShinkokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinToshoShinkokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinToshoShinkokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinToshoShinkokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinToshoShinkokuKojoGaku.Location = New System.Drawing.Point(235, 1009)
        Me.txtHojinToshoShinkokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinToshoShinkokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinToshoShinkokuKojoGaku.Name = "txtHojinToshoShinkokuKojoGaku"
        Me.txtHojinToshoShinkokuKojoGaku.ReadOnly = True
        Me.txtHojinToshoShinkokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinToshoShinkokuKojoGaku.Size = New System.Drawing.Size(124, 21)
        Me.txtHojinToshoShinkokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinToshoShinkokuKojoGaku.TabIndex = 1019
        Me.txtHojinToshoShinkokuKojoGaku.TabStop = False
        Me.txtHojinToshoShinkokuKojoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHojinToshoShinkokuKojoGaku.Value = Nothing
        '
        'lblKojoKingakuNo
        '
        lblKojoKingakuNo_Appearance.TextHAlignAsString = "Center"
        lblKojoKingakuNo_Appearance.TextVAlignAsString = "Middle"
        Me.lblKojoKingakuNo.Appearance = lblKojoKingakuNo_Appearance
        Me.lblKojoKingakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoKingakuNo.Location = New System.Drawing.Point(209, 1046)
        Me.lblKojoKingakuNo.Name = "lblKojoKingakuNo"
        Me.lblKojoKingakuNo.Size = New System.Drawing.Size(18, 44)
        Me.lblKojoKingakuNo.TabIndex = 1018
        Me.lblKojoKingakuNo.Text = "22"
        '
        'lblHojinToshoShinkokuKojoGaku2
        '
        lblHojinToshoShinkokuKojoGaku2_Appearance.TextHAlignAsString = "Center"
        lblHojinToshoShinkokuKojoGaku2_Appearance.TextVAlignAsString = "Bottom"
        Me.lblHojinToshoShinkokuKojoGaku2.Appearance = lblHojinToshoShinkokuKojoGaku2_Appearance
        Me.lblHojinToshoShinkokuKojoGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinToshoShinkokuKojoGaku2.JustifyFull = True
        Me.lblHojinToshoShinkokuKojoGaku2.JustifyPaddingLeft = 1
        Me.lblHojinToshoShinkokuKojoGaku2.Location = New System.Drawing.Point(24, 1021)
        Me.lblHojinToshoShinkokuKojoGaku2.Name = "lblHojinToshoShinkokuKojoGaku2"
        Me.lblHojinToshoShinkokuKojoGaku2.Size = New System.Drawing.Size(183, 17)
        Me.lblHojinToshoShinkokuKojoGaku2.TabIndex = 1017
        Me.lblHojinToshoShinkokuKojoGaku2.Text = "当初申告税額控除額"
        '
        'lblHojinToshoShinkokuKojoGaku1
        '
        lblHojinToshoShinkokuKojoGaku1_Appearance.TextHAlignAsString = "Center"
        lblHojinToshoShinkokuKojoGaku1_Appearance.TextVAlignAsString = "Bottom"
        Me.lblHojinToshoShinkokuKojoGaku1.Appearance = lblHojinToshoShinkokuKojoGaku1_Appearance
        Me.lblHojinToshoShinkokuKojoGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinToshoShinkokuKojoGaku1.JustifyFull = True
        Me.lblHojinToshoShinkokuKojoGaku1.JustifyPaddingLeft = 1
        Me.lblHojinToshoShinkokuKojoGaku1.Location = New System.Drawing.Point(24, 1002)
        Me.lblHojinToshoShinkokuKojoGaku1.Name = "lblHojinToshoShinkokuKojoGaku1"
        Me.lblHojinToshoShinkokuKojoGaku1.Size = New System.Drawing.Size(183, 17)
        Me.lblHojinToshoShinkokuKojoGaku1.TabIndex = 1016
        Me.lblHojinToshoShinkokuKojoGaku1.Text = "((18)+(19)+(20))又は"
        '
        'lblKojoKingaku1
        '
        lblKojoKingaku1_Appearance.TextHAlignAsString = "Center"
        lblKojoKingaku1_Appearance.TextVAlignAsString = "Bottom"
        Me.lblKojoKingaku1.Appearance = lblKojoKingaku1_Appearance
        Me.lblKojoKingaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoKingaku1.JustifyFull = True
        Me.lblKojoKingaku1.JustifyPaddingLeft = 1
        Me.lblKojoKingaku1.Location = New System.Drawing.Point(25, 1050)
        Me.lblKojoKingaku1.Name = "lblKojoKingaku1"
        Me.lblKojoKingaku1.Size = New System.Drawing.Size(183, 17)
        Me.lblKojoKingaku1.TabIndex = 1013
        Me.lblKojoKingaku1.Text = "法第69条第18項により"
        '
        'txtChihoKojoGaku
        '
        Me.txtChihoKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
