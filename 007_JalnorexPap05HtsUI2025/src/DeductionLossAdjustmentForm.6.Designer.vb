Partial Public Class frmHtsB07x03
	Inherits frmHtsTreePageBase

    '
    'メモ: 以下の手続きは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    '
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(412, 1)
        Me.JalnorexLine24.TabIndex = 1217
        Me.JalnorexLine24.TabStop = False
        '
        'lblSaiseiShisanHyokaEkiGakuNo
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSaiseiShisanHyokaEkiGakuNo.Appearance = Appearance1
        Me.lblSaiseiShisanHyokaEkiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSaiseiShisanHyokaEkiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShisanHyokaEkiGakuNo.Location = New System.Drawing.Point(223, 181)
        Me.lblSaiseiShisanHyokaEkiGakuNo.Name = "lblSaiseiShisanHyokaEkiGakuNo"
        Me.lblSaiseiShisanHyokaEkiGakuNo.Size = New System.Drawing.Size(20, 59)
        Me.lblSaiseiShisanHyokaEkiGakuNo.TabIndex = 20
        Me.lblSaiseiShisanHyokaEkiGakuNo.Text = "16"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(40, 240)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(765, 1)
        Me.JalnorexLine26.TabIndex = 1211
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(392, 0)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 361)
        Me.JalnorexLine27.TabIndex = 1210
        Me.JalnorexLine27.TabStop = False
        '
        'lblSaiseiShizaiTeikyoOtherGakuNo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSaiseiShizaiTeikyoOtherGakuNo.Appearance = Appearance2
        Me.lblSaiseiShizaiTeikyoOtherGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShizaiTeikyoOtherGakuNo.Location = New System.Drawing.Point(223, 121)
        Me.lblSaiseiShizaiTeikyoOtherGakuNo.Name = "lblSaiseiShizaiTeikyoOtherGakuNo"
        Me.lblSaiseiShizaiTeikyoOtherGakuNo.Size = New System.Drawing.Size(20, 59)
        Me.lblSaiseiShizaiTeikyoOtherGakuNo.TabIndex = 17
        Me.lblSaiseiShizaiTeikyoOtherGakuNo.Text = "15"
        '
        'txtSaiseiShizaiTeikyoGaku
        '
        Me.txtSaiseiShizaiTeikyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaiseiShizaiTeikyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSaiseiShizaiTeikyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiShizaiTeikyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiShizaiTeikyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaiseiShizaiTeikyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiShizaiTeikyoGaku.Location = New System.Drawing.Point(249, 80)
        Me.txtSaiseiShizaiTeikyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaiseiShizaiTeikyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaiseiShizaiTeikyoGaku.Name = "txtSaiseiShizaiTeikyoGaku"
        Me.txtSaiseiShizaiTeikyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaiseiShizaiTeikyoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaiseiShizaiTeikyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiShizaiTeikyoGaku.TabIndex = 1
        Me.txtSaiseiShizaiTeikyoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSaiseiShizaiTeikyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSaiseiShizaiTeikyoGaku.Value = Nothing
        '
        'txtSaiseiSaimuMenjoGaku
        '
        Me.txtSaiseiSaimuMenjoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaiseiSaimuMenjoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSaiseiSaimuMenjoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiSaimuMenjoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiSaimuMenjoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaiseiSaimuMenjoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaiseiSaimuMenjoGaku.Location = New System.Drawing.Point(249, 20)
        Me.txtSaiseiSaimuMenjoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaiseiSaimuMenjoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaiseiSaimuMenjoGaku.Name = "txtSaiseiSaimuMenjoGaku"
        Me.txtSaiseiSaimuMenjoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaiseiSaimuMenjoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaiseiSaimuMenjoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSaiseiSaimuMenjoGaku.TabIndex = 0
        Me.txtSaiseiSaimuMenjoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSaiseiSaimuMenjoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSaiseiSaimuMenjoGaku.Value = Nothing
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine28.Location = New System.Drawing.Point(392, 60)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(412, 1)
        Me.JalnorexLine28.TabIndex = 1201
        Me.JalnorexLine28.TabStop = False
        '
        'lblSaiseiShizaiTeikyoGakuNo
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSaiseiShizaiTeikyoGakuNo.Appearance = Appearance3
        Me.lblSaiseiShizaiTeikyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShizaiTeikyoGakuNo.Location = New System.Drawing.Point(223, 61)
        Me.lblSaiseiShizaiTeikyoGakuNo.Name = "lblSaiseiShizaiTeikyoGakuNo"
        Me.lblSaiseiShizaiTeikyoGakuNo.Size = New System.Drawing.Size(20, 59)
        Me.lblSaiseiShizaiTeikyoGakuNo.TabIndex = 15
        Me.lblSaiseiShizaiTeikyoGakuNo.Text = "14"
        '
        'lblSaiseiShizaiTeikyoGaku
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblSaiseiShizaiTeikyoGaku.Appearance = Appearance4
        Me.lblSaiseiShizaiTeikyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiShizaiTeikyoGaku.JustifyFull = True
        Me.lblSaiseiShizaiTeikyoGaku.Location = New System.Drawing.Point(43, 61)
        Me.lblSaiseiShizaiTeikyoGaku.Name = "lblSaiseiShizaiTeikyoGaku"
        Me.lblSaiseiShizaiTeikyoGaku.Size = New System.Drawing.Size(176, 59)
        Me.lblSaiseiShizaiTeikyoGaku.TabIndex = 14
        Me.lblSaiseiShizaiTeikyoGaku.Text = "私財提供を受けた金銭の額"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine30.Location = New System.Drawing.Point(40, 120)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(352, 1)
        Me.JalnorexLine30.TabIndex = 1197
        Me.JalnorexLine30.TabStop = False
        '
        'lblEn2_2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblEn2_2.Appearance = Appearance5
        Me.lblEn2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2_2.Location = New System.Drawing.Point(788, 2)
        Me.lblEn2_2.Name = "lblEn2_2"
        Me.lblEn2_2.Size = New System.Drawing.Size(18, 18)
        Me.lblEn2_2.TabIndex = 1196
        Me.lblEn2_2.Text = "円"
        '
        'lblSaiseiKurikoshiKessonGakuNo
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSaiseiKurikoshiKessonGakuNo.Appearance = Appearance6
        Me.lblSaiseiKurikoshiKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiKurikoshiKessonGakuNo.Location = New System.Drawing.Point(637, 1)
        Me.lblSaiseiKurikoshiKessonGakuNo.Name = "lblSaiseiKurikoshiKessonGakuNo"
        Me.lblSaiseiKurikoshiKessonGakuNo.Size = New System.Drawing.Size(19, 59)
        Me.lblSaiseiKurikoshiKessonGakuNo.TabIndex = 30
        Me.lblSaiseiKurikoshiKessonGakuNo.Text = "19"
        '
        'lblEn2_1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblEn2_1.Appearance = Appearance7
        Me.lblEn2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2_1.Location = New System.Drawing.Point(373, 2)
        Me.lblEn2_1.Name = "lblEn2_1"
        Me.lblEn2_1.Size = New System.Drawing.Size(18, 18)
        Me.lblEn2_1.TabIndex = 1193
        Me.lblEn2_1.Text = "円"
        '
        'lblSaiseiSaimuMenjoGakuNo
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblSaiseiSaimuMenjoGakuNo.Appearance = Appearance8
        Me.lblSaiseiSaimuMenjoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiSaimuMenjoGakuNo.Location = New System.Drawing.Point(223, 1)
        Me.lblSaiseiSaimuMenjoGakuNo.Name = "lblSaiseiSaimuMenjoGakuNo"
        Me.lblSaiseiSaimuMenjoGakuNo.Size = New System.Drawing.Size(20, 59)
        Me.lblSaiseiSaimuMenjoGakuNo.TabIndex = 13
        Me.lblSaiseiSaimuMenjoGakuNo.Text = "13"
        '
        'lblSaiseiSaimuMenjoGaku
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblSaiseiSaimuMenjoGaku.Appearance = Appearance9
        Me.lblSaiseiSaimuMenjoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblSaiseiSaimuMenjoGaku.JustifyFull = True
        Me.lblSaiseiSaimuMenjoGaku.Location = New System.Drawing.Point(40, 1)
        Me.lblSaiseiSaimuMenjoGaku.Name = "lblSaiseiSaimuMenjoGaku"
        Me.lblSaiseiSaimuMenjoGaku.Size = New System.Drawing.Size(176, 59)
        Me.lblSaiseiSaimuMenjoGaku.TabIndex = 12
        Me.lblSaiseiSaimuMenjoGaku.Text = "債務の免除を受けた金額"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(40, 60)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(352, 1)
        Me.JalnorexLine36.TabIndex = 1186
        Me.JalnorexLine36.TabStop = False
        '
        'lblSaiseiKessonJogaiGakuNo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblSaiseiKessonJogaiGakuNo.Appearance = Appearance10
        Me.lblSaiseiKessonJogaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiseiKessonJogaiGakuNo.Location = New System.Drawing.Point(637, 301)
        Me.lblSaiseiKessonJogaiGakuNo.Name = "lblSaiseiKessonJogaiGakuNo"
        Me.lblSaiseiKessonJogaiGakuNo.Size = New System.Drawing.Size(19, 59)
        Me.lblSaiseiKessonJogaiGakuNo.TabIndex = 1258
        Me.lblSaiseiKessonJogaiGakuNo.Text = "24"
        '
        'pnl1Koseisonkin
        '
        Me.pnl1Koseisonkin.AutoScroll = True
        Me.pnl1Koseisonkin.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnl1Koseisonkin.Controls.Add(Me.txtKoseiKessonJogaiGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiKessonJogaiGakuNo)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiKessonJogaiGaku3)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiKessonJogaiGaku2)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiKessonJogaiGaku1)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine25)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine6)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine43)
        Me.pnl1Koseisonkin.Controls.Add(Me.txtKoseiJunHyokaEkiGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine34)
        Me.pnl1Koseisonkin.Controls.Add(Me.txtKoseiRiekiTotal)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine7)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiSashihikiKessonGaku1)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiTokiKojoGaku2)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiTokiKojoGakuNo)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiKessonGakuNo)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiTokiKojoGaku1)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine17)
        Me.pnl1Koseisonkin.Controls.Add(Me.txtKoseiKurikoshiKessonGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiKurikoshiKessonGakuNo)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiRiekiTotalNo)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiShisanHyokaEkiGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiShisanHyokaSonGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.txtKoseiShisanHyokaSonGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiShisanHyokaSonGakuNo)
        Me.pnl1Koseisonkin.Controls.Add(Me.txtKoseiShisanHyokaEkiGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.txtKoseiShizaiTeikyoOtherGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine12)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiKurikoshiKessonGaku2)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiKurikoshiKessonGaku1)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiRiekiTotal2)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblSaimuMenjoRiekiUchiwake)
        Me.pnl1Koseisonkin.Controls.Add(Me.txtKoseiSashihikiKessonGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.txtKoseiTokiKojoGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.txtKoseiKessonGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiJunHyokaEkiGaku3)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiJunHyokaEkiGaku2)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiSashihikiKessonGaku2)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiSashihikiKessonGakuNo)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiKessonGaku2)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiKessonGaku1)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine40)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiShisanHyokaEkiGakuNo)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine22)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine19)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiShizaiTeikyoOtherGakuNo)
        Me.pnl1Koseisonkin.Controls.Add(Me.txtKoseiShizaiTeikyoGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.txtKoseiSaimuMenjoGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiRiekiTotal1)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine11)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiShizaiTeikyoGakuNo)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine9)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiShizaiTeikyoGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine8)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblEn1_2)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiJunHyokaEkiGakuNo)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblEn1_1)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine5)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiJunHyokaEkiGaku1)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiSaimuMenjoGakuNo)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine61)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiSaimuMenjoGaku)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine20)
        Me.pnl1Koseisonkin.Controls.Add(Me.JalnorexLine60)
        Me.pnl1Koseisonkin.Controls.Add(Me.lblKoseiShizaiTeikyoOtherGaku)
        Me.pnl1Koseisonkin.Location = New System.Drawing.Point(0, 32)
        Me.pnl1Koseisonkin.Name = "pnl1Koseisonkin"
        Me.pnl1Koseisonkin.Size = New System.Drawing.Size(798, 367)
        Me.pnl1Koseisonkin.TabIndex = 1
        '
        'txtKoseiKessonJogaiGaku
        '
        Me.txtKoseiKessonJogaiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiKessonJogaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiKessonJogaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKoseiKessonJogaiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoseiKessonJogaiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiKessonJogaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoseiKessonJogaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKessonJogaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiKessonJogaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoseiKessonJogaiGaku.Location = New System.Drawing.Point(656, 316)
        Me.txtKoseiKessonJogaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiKessonJogaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiKessonJogaiGaku.Name = "txtKoseiKessonJogaiGaku"
        Me.txtKoseiKessonJogaiGaku.ReadOnly = True
        Me.txtKoseiKessonJogaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoseiKessonJogaiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiKessonJogaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKessonJogaiGaku.TabIndex = 70
        Me.txtKoseiKessonJogaiGaku.TabStop = False
        Me.txtKoseiKessonJogaiGaku.Value = Nothing
        '
        'lblKoseiKessonJogaiGakuNo
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKoseiKessonJogaiGakuNo.Appearance = Appearance11
        Me.lblKoseiKessonJogaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKessonJogaiGakuNo.Location = New System.Drawing.Point(629, 306)
        Me.lblKoseiKessonJogaiGakuNo.Name = "lblKoseiKessonJogaiGakuNo"
        Me.lblKoseiKessonJogaiGakuNo.Size = New System.Drawing.Size(19, 39)
        Me.lblKoseiKessonJogaiGakuNo.TabIndex = 69
        Me.lblKoseiKessonJogaiGakuNo.Text = "12"
        '
        'lblKoseiKessonJogaiGaku3
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKoseiKessonJogaiGaku3.Appearance = Appearance12
        Me.lblKoseiKessonJogaiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKessonJogaiGaku3.JustifyFull = True
        Me.lblKoseiKessonJogaiGaku3.Location = New System.Drawing.Point(450, 336)
        Me.lblKoseiKessonJogaiGaku3.Name = "lblKoseiKessonJogaiGaku3"
        Me.lblKoseiKessonJogaiGaku3.Size = New System.Drawing.Size(112, 16)
        Me.lblKoseiKessonJogaiGaku3.TabIndex = 68
        Me.lblKoseiKessonJogaiGaku3.Text = "(マイナスの場合は0)"
        '
        'lblKoseiKessonJogaiGaku2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKoseiKessonJogaiGaku2.Appearance = Appearance13
        Me.lblKoseiKessonJogaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKessonJogaiGaku2.JustifyFull = True
        Me.lblKoseiKessonJogaiGaku2.Location = New System.Drawing.Point(480, 320)
        Me.lblKoseiKessonJogaiGaku2.Name = "lblKoseiKessonJogaiGaku2"
        Me.lblKoseiKessonJogaiGaku2.Size = New System.Drawing.Size(56, 16)
        Me.lblKoseiKessonJogaiGaku2.TabIndex = 67
        Me.lblKoseiKessonJogaiGaku2.Text = "(9)-(11)"
        '
        'lblKoseiKessonJogaiGaku1
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKoseiKessonJogaiGaku1.Appearance = Appearance14
        Me.lblKoseiKessonJogaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKessonJogaiGaku1.JustifyFull = True
        Me.lblKoseiKessonJogaiGaku1.Location = New System.Drawing.Point(395, 298)
        Me.lblKoseiKessonJogaiGaku1.Name = "lblKoseiKessonJogaiGaku1"
        Me.lblKoseiKessonJogaiGaku1.Size = New System.Drawing.Size(221, 15)
        Me.lblKoseiKessonJogaiGaku1.TabIndex = 66
        Me.lblKoseiKessonJogaiGaku1.Text = "欠損金額からないものとする金額"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(31, 270)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine25.TabIndex = 65
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(628, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 366)
        Me.JalnorexLine6.TabIndex = 47
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(384, 144)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(412, 1)
        Me.JalnorexLine43.TabIndex = 40
        Me.JalnorexLine43.TabStop = False
        '
        'txtKoseiJunHyokaEkiGaku
        '
        Me.txtKoseiJunHyokaEkiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiJunHyokaEkiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiJunHyokaEkiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKoseiJunHyokaEkiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoseiJunHyokaEkiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiJunHyokaEkiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoseiJunHyokaEkiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiJunHyokaEkiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiJunHyokaEkiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoseiJunHyokaEkiGaku.Location = New System.Drawing.Point(241, 286)
        Me.txtKoseiJunHyokaEkiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiJunHyokaEkiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiJunHyokaEkiGaku.Name = "txtKoseiJunHyokaEkiGaku"
        Me.txtKoseiJunHyokaEkiGaku.ReadOnly = True
        Me.txtKoseiJunHyokaEkiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoseiJunHyokaEkiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiJunHyokaEkiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiJunHyokaEkiGaku.TabIndex = 0
        Me.txtKoseiJunHyokaEkiGaku.TabStop = False
        Me.txtKoseiJunHyokaEkiGaku.Value = Nothing
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(384, 288)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(412, 1)
        Me.JalnorexLine34.TabIndex = 38
        Me.JalnorexLine34.TabStop = False
        '
        'txtKoseiRiekiTotal
        '
        Me.txtKoseiRiekiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiRiekiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiRiekiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKoseiRiekiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoseiRiekiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiRiekiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoseiRiekiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiRiekiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiRiekiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoseiRiekiTotal.Location = New System.Drawing.Point(241, 334)
        Me.txtKoseiRiekiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiRiekiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiRiekiTotal.Name = "txtKoseiRiekiTotal"
        Me.txtKoseiRiekiTotal.ReadOnly = True
        Me.txtKoseiRiekiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoseiRiekiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiRiekiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiRiekiTotal.TabIndex = 0
        Me.txtKoseiRiekiTotal.TabStop = False
        Me.txtKoseiRiekiTotal.Value = Nothing
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(648, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 366)
        Me.JalnorexLine7.TabIndex = 61
        Me.JalnorexLine7.TabStop = False
        '
        'lblKoseiSashihikiKessonGaku1
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKoseiSashihikiKessonGaku1.Appearance = Appearance15
        Me.lblKoseiSashihikiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiSashihikiKessonGaku1.JustifyFull = True
        Me.lblKoseiSashihikiKessonGaku1.Location = New System.Drawing.Point(395, 234)
        Me.lblKoseiSashihikiKessonGaku1.Name = "lblKoseiSashihikiKessonGaku1"
        Me.lblKoseiSashihikiKessonGaku1.Size = New System.Drawing.Size(221, 15)
        Me.lblKoseiSashihikiKessonGaku1.TabIndex = 29
        Me.lblKoseiSashihikiKessonGaku1.Text = "差引欠損金額"
        '
        'lblKoseiTokiKojoGaku2
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKoseiTokiKojoGaku2.Appearance = Appearance16
        Me.lblKoseiTokiKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiTokiKojoGaku2.JustifyFull = True
        Me.lblKoseiTokiKojoGaku2.Location = New System.Drawing.Point(432, 116)
        Me.lblKoseiTokiKojoGaku2.Name = "lblKoseiTokiKojoGaku2"
        Me.lblKoseiTokiKojoGaku2.Size = New System.Drawing.Size(160, 16)
        Me.lblKoseiTokiKojoGaku2.TabIndex = 32
        Me.lblKoseiTokiKojoGaku2.Text = "((7)と(8)のうち少ない金額)"
    End Sub

End Class
