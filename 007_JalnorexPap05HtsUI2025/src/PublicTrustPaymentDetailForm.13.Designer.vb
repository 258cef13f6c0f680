Option Strict Off

Partial Public Class frmHtsB14x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()

        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblSonkinSannyuGendogakuKeisan1
        '
        Me.lblSonkinSannyuGendogakuKeisan1.Text = vbCrLf & "一" & vbCrLf & vbCrLf & "般" & vbCrLf & vbCrLf & "寄" & vbCrLf & vbCrLf & "附" & vbCrLf & vbCrLf & "金" & vbCrLf & vbCrLf & "の" & vbCrLf & vbCrLf & "損" & vbCrLf & vbCrLf & "金" & vbCrLf & vbCrLf & "算" & vbCrLf & vbCrLf & "入" & vbCrLf & vbCrLf & "限" & vbCrLf & vbCrLf & "度" & vbCrLf & vbCrLf & "額" & vbCrLf & vbCrLf & "の" & vbCrLf & vbCrLf & "計" & vbCrLf & vbCrLf & "算"
        '
        'lblOtherShiteiKifuGaku11
        '
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblOtherShiteiKifuGaku11.Appearance = Appearance87
        Me.lblOtherShiteiKifuGaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShiteiKifuGaku11.JustifyFull = True
        Me.lblOtherShiteiKifuGaku11.JustifyPaddingLeft = 5
        Me.lblOtherShiteiKifuGaku11.JustifyPaddingRight = 5
        Me.lblOtherShiteiKifuGaku11.Location = New System.Drawing.Point(39, 36)
        Me.lblOtherShiteiKifuGaku11.Name = "lblOtherShiteiKifuGaku11"
        Me.lblOtherShiteiKifuGaku11.Size = New System.Drawing.Size(212, 20)
        Me.lblOtherShiteiKifuGaku11.TabIndex = 44
        Me.lblOtherShiteiKifuGaku11.Text = "指定寄附金等の金額"
        '
        'CurrencyLabel1
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.CurrencyLabel1.Appearance = Appearance18
        Me.CurrencyLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CurrencyLabel1.Location = New System.Drawing.Point(392, 37)
        Me.CurrencyLabel1.Name = "lblEn1"
        Me.CurrencyLabel1.Size = New System.Drawing.Size(18, 15)
        Me.CurrencyLabel1.TabIndex = 46
        Me.CurrencyLabel1.Text = "円"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine7.Location = New System.Drawing.Point(39, 74)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(371, 1)
        Me.JalnorexLine7.TabIndex = 810
        Me.JalnorexLine7.TabStop = False
        '
        'lblOtherShiteiKifuGaku1No1
        '
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblOtherShiteiKifuGaku1No1.Appearance = Appearance92
        Me.lblOtherShiteiKifuGaku1No1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShiteiKifuGaku1No1.Location = New System.Drawing.Point(252, 34)
        Me.lblOtherShiteiKifuGaku1No1.Name = "lblOtherShiteiKifuGaku1No1"
        Me.lblOtherShiteiKifuGaku1No1.Size = New System.Drawing.Size(18, 40)
        Me.lblOtherShiteiKifuGaku1No1.TabIndex = 50
        Me.lblOtherShiteiKifuGaku1No1.Text = "1"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine6.Location = New System.Drawing.Point(270, 33)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 1111)
        Me.JalnorexLine6.TabIndex = 809
        Me.JalnorexLine6.TabStop = False
        '
        'txtOtherShiteiKifuGaku1
        '
        Me.txtOtherShiteiKifuGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShiteiKifuGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShiteiKifuGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtOtherShiteiKifuGaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShiteiKifuGaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShiteiKifuGaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShiteiKifuGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShiteiKifuGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShiteiKifuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShiteiKifuGaku1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShiteiKifuGaku1.Location = New System.Drawing.Point(272, 52)
        Me.txtOtherShiteiKifuGaku1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherShiteiKifuGaku1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherShiteiKifuGaku1.Name = "txtOtherShiteiKifuGaku1"
        Me.txtOtherShiteiKifuGaku1.ReadOnly = True
        Me.txtOtherShiteiKifuGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherShiteiKifuGaku1.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherShiteiKifuGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShiteiKifuGaku1.TabIndex = 8
        Me.txtOtherShiteiKifuGaku1.TabStop = False
        Me.txtOtherShiteiKifuGaku1.Value = Nothing
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine4.Location = New System.Drawing.Point(410, 2)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 1142)
        Me.JalnorexLine4.TabIndex = 21
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(818, 2)
        Me.JalnorexLine1.TabIndex = 9
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine5.Location = New System.Drawing.Point(2, 33)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(817, 1)
        Me.JalnorexLine5.TabIndex = 66
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine8.Location = New System.Drawing.Point(251, 33)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 1111)
        Me.JalnorexLine8.TabIndex = 813
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine9.Location = New System.Drawing.Point(20, 33)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 616)
        Me.JalnorexLine9.TabIndex = 14
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine10.Location = New System.Drawing.Point(38, 33)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 247)
        Me.JalnorexLine10.TabIndex = 818
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine18.Location = New System.Drawing.Point(429, 238)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine18.TabIndex = 851
        Me.JalnorexLine18.TabStop = False
        '
        'lblKoekiRishiKuriireGaku
        '
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblKoekiRishiKuriireGaku.Appearance = Appearance93
        Me.lblKoekiRishiKuriireGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiRishiKuriireGaku.JustifyFull = True
        Me.lblKoekiRishiKuriireGaku.JustifyPaddingLeft = 5
        Me.lblKoekiRishiKuriireGaku.JustifyPaddingRight = 5
        Me.lblKoekiRishiKuriireGaku.Location = New System.Drawing.Point(448, 37)
        Me.lblKoekiRishiKuriireGaku.Name = "lblKoekiRishiKuriireGaku"
        Me.lblKoekiRishiKuriireGaku.Size = New System.Drawing.Size(212, 50)
        Me.lblKoekiRishiKuriireGaku.TabIndex = 862
        Me.lblKoekiRishiKuriireGaku.Text = "長期給付事業への繰入利子額"
        '
        'lblOtherSonkinSannyuLimitGaku1
        '
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Top"
        Me.lblOtherSonkinSannyuLimitGaku1.Appearance = Appearance94
        Me.lblOtherSonkinSannyuLimitGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinSannyuLimitGaku1.JustifyFull = True
        Me.lblOtherSonkinSannyuLimitGaku1.JustifyPaddingLeft = 5
        Me.lblOtherSonkinSannyuLimitGaku1.JustifyPaddingRight = 5
        Me.lblOtherSonkinSannyuLimitGaku1.Location = New System.Drawing.Point(21, 601)
        Me.lblOtherSonkinSannyuLimitGaku1.Name = "lblOtherSonkinSannyuLimitGaku1"
        Me.lblOtherSonkinSannyuLimitGaku1.Size = New System.Drawing.Size(230, 20)
        Me.lblOtherSonkinSannyuLimitGaku1.TabIndex = 90
        Me.lblOtherSonkinSannyuLimitGaku1.Text = "一般寄附金の損金算入限度額"
        '
        'gpbKoekiShishutsumaeShotokuPercentKbn
        '
        Me.gpbKoekiShishutsumaeShotokuPercentKbn.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.None
        Me.gpbKoekiShishutsumaeShotokuPercentKbn.Controls.Add(Me.Option50Button)
        Me.gpbKoekiShishutsumaeShotokuPercentKbn.Controls.Add(Me.Option20Button)
        Appearance95.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoekiShishutsumaeShotokuPercentKbn.HeaderAppearance = Appearance95
        Me.gpbKoekiShishutsumaeShotokuPercentKbn.Location = New System.Drawing.Point(509, 356)
        Me.gpbKoekiShishutsumaeShotokuPercentKbn.Name = "gpbKoekiShishutsumaeShotokuPercentKbn"
        Me.gpbKoekiShishutsumaeShotokuPercentKbn.Size = New System.Drawing.Size(72, 20)
        Me.gpbKoekiShishutsumaeShotokuPercentKbn.TabIndex = 11
        '
        'Option50Button
        '
        Me.Option50Button.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Option50Button.Location = New System.Drawing.Point(34, 4)
        Me.Option50Button.Name = "opt50"
        Me.Option50Button.Size = New System.Drawing.Size(36, 16)
        Me.Option50Button.TabIndex = 1
        Me.Option50Button.Text = "50"
        '
        'Option20Button
        '
        Me.Option20Button.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Option20Button.Location = New System.Drawing.Point(1, 4)
        Me.Option20Button.Name = "opt20"
        Me.Option20Button.Size = New System.Drawing.Size(36, 16)
        Me.Option20Button.TabIndex = 0
        Me.Option20Button.Text = "20"
        '
        'lblKoekiShishutsumaeShotokuPercentGaku1
        '
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Bottom"
        Me.lblKoekiShishutsumaeShotokuPercentGaku1.Appearance = Appearance96
        Me.lblKoekiShishutsumaeShotokuPercentGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShishutsumaeShotokuPercentGaku1.JustifyFull = True
        Me.lblKoekiShishutsumaeShotokuPercentGaku1.JustifyPaddingLeft = 5
        Me.lblKoekiShishutsumaeShotokuPercentGaku1.JustifyPaddingRight = 5
        Me.lblKoekiShishutsumaeShotokuPercentGaku1.Location = New System.Drawing.Point(430, 362)
        Me.lblKoekiShishutsumaeShotokuPercentGaku1.Name = "lblKoekiShishutsumaeShotokuPercentGaku1"
        Me.lblKoekiShishutsumaeShotokuPercentGaku1.Size = New System.Drawing.Size(230, 28)
        Me.lblKoekiShishutsumaeShotokuPercentGaku1.TabIndex = 1001
        Me.lblKoekiShishutsumaeShotokuPercentGaku1.Text = "同上の　　　　相当額"
        '
        'lblKoekiMinashiKifuGaku
        '
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblKoekiMinashiKifuGaku.Appearance = Appearance97
        Me.lblKoekiMinashiKifuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiMinashiKifuGaku.JustifyFull = True
        Me.lblKoekiMinashiKifuGaku.JustifyPaddingLeft = 5
        Me.lblKoekiMinashiKifuGaku.JustifyPaddingRight = 5
        Me.lblKoekiMinashiKifuGaku.Location = New System.Drawing.Point(448, 110)
        Me.lblKoekiMinashiKifuGaku.Name = "lblKoekiMinashiKifuGaku"
        Me.lblKoekiMinashiKifuGaku.Size = New System.Drawing.Size(212, 25)
        Me.lblKoekiMinashiKifuGaku.TabIndex = 26
        Me.lblKoekiMinashiKifuGaku.Text = "同上以外のみなし寄附金額"
        '
        'lblKoekiMinashiKifuGakuNo26
        '
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblKoekiMinashiKifuGakuNo26.Appearance = Appearance98
        Me.lblKoekiMinashiKifuGakuNo26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiMinashiKifuGakuNo26.Location = New System.Drawing.Point(661, 88)
        Me.lblKoekiMinashiKifuGakuNo26.Name = "lblKoekiMinashiKifuGakuNo26"
        Me.lblKoekiMinashiKifuGakuNo26.Size = New System.Drawing.Size(18, 50)
        Me.lblKoekiMinashiKifuGakuNo26.TabIndex = 28
        Me.lblKoekiMinashiKifuGakuNo26.Text = "26"
        '
        'pnlKoeki
        '
        Me.pnlKoeki.Controls.Add(Me.lblKoekiHojinIgai)
        Me.pnlKoeki.Controls.Add(Me.PublicInterestCorporationLabel)
        Me.pnlKoeki.Location = New System.Drawing.Point(0, 0)
        Me.pnlKoeki.Name = "pnlKoeki"
        Me.pnlKoeki.Size = New System.Drawing.Size(813, 35)
        Me.pnlKoeki.TabIndex = 0
        '
        'lblKoekiHojinIgai
        '
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblKoekiHojinIgai.Appearance = Appearance99
        Me.lblKoekiHojinIgai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiHojinIgai.JustifyFull = True
        Me.lblKoekiHojinIgai.JustifyPaddingLeft = 50
        Me.lblKoekiHojinIgai.JustifyPaddingRight = 50
        Me.lblKoekiHojinIgai.Location = New System.Drawing.Point(3, 3)
        Me.lblKoekiHojinIgai.Name = "lblKoekiHojinIgai"
        Me.lblKoekiHojinIgai.Size = New System.Drawing.Size(407, 30)
        Me.lblKoekiHojinIgai.TabIndex = 40
        Me.lblKoekiHojinIgai.Text = "公益法人等以外の法人の場合"
        '
        'PublicInterestCorporationLabel
        '
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.PublicInterestCorporationLabel.Appearance = Appearance100
        Me.PublicInterestCorporationLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PublicInterestCorporationLabel.JustifyFull = True
        Me.PublicInterestCorporationLabel.JustifyPaddingLeft = 50
        Me.PublicInterestCorporationLabel.JustifyPaddingRight = 50
        Me.PublicInterestCorporationLabel.Location = New System.Drawing.Point(412, 3)
        Me.PublicInterestCorporationLabel.Name = "lblKoekiHojin"
        Me.PublicInterestCorporationLabel.Size = New System.Drawing.Size(407, 30)
        Me.PublicInterestCorporationLabel.TabIndex = 41
        Me.PublicInterestCorporationLabel.Text = "公益法人等の場合"
        '
        'lblOtherShihonGaku2
        '
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblOtherShihonGaku2.Appearance = Appearance101
        Me.lblOtherShihonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShihonGaku2.JustifyFull = True
        Me.lblOtherShihonGaku2.JustifyPaddingLeft = 5
        Me.lblOtherShihonGaku2.JustifyPaddingRight = 5
        Me.lblOtherShihonGaku2.Location = New System.Drawing.Point(20, 453)
        Me.lblOtherShihonGaku2.Name = "lblOtherShihonGaku2"
        Me.lblOtherShihonGaku2.Size = New System.Drawing.Size(230, 15)
        Me.lblOtherShihonGaku2.TabIndex = 1066
        Me.lblOtherShihonGaku2.Text = "の合計額又は出資金の額"
        '
        'lblOtherShihonGaku
        '
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblOtherShihonGaku.Appearance = Appearance102
        Me.lblOtherShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShihonGaku.JustifyFull = True
        Me.lblOtherShihonGaku.JustifyPaddingLeft = 5
        Me.lblOtherShihonGaku.JustifyPaddingRight = 5
        Me.lblOtherShihonGaku.Location = New System.Drawing.Point(20, 437)
        Me.lblOtherShihonGaku.Name = "lblOtherShihonGaku"
        Me.lblOtherShihonGaku.Size = New System.Drawing.Size(230, 15)
        Me.lblOtherShihonGaku.TabIndex = 1068
        Me.lblOtherShihonGaku.Text = "期末の資本金の額及び資本準備金の額"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance104.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance104
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 114
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 84
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'PublicTrustPaymentDetailForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB14x02"
        Me.ReportClassName = New String() {"HtsB14x02EditControl"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.MainPanel.ResumeLayout(False)
        CType(Me.txtOtherSonkinFusannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherSonkinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShishutsumaeShotokuPercentGakuBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShihonTukiAmbunGakuSub1Bunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShishutsumaeShotokuGakuSubBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherSonkinSannyuLimitGakuBumbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShotokuKariTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiShotokuKariTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKoekiNinteiTokuteiKbn.ResumeLayout(False)
        CType(Me.txtKoekiMinashiKifuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiShishutsumaeShotokuPercentGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiSonkinSannyuLimitGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherSpecialSonkinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShihonTukiAmbunGakuSub1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShishutsumaeShotokuGakuSub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShihonTukiAmbunGakuTuki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKoekiShishutsumaeShotokuPercentGaku.ResumeLayout(False)
        CType(Me.txtOtherKokugaiKifuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShiteiKifukinMeisai.ResumeLayout(False)
        CType(Me.txtOtherKifuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKifuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiteiKifuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdKifukinKoekiShintakuShisyutsukinMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiSonkinFusannyuSashihikiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiSonkinFusannyuKokugaiKifuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiSonkinFusannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiKokugaiIgaiKifuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiKokugaiKifuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiSpecialGendoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiShiteiKifuGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiYushiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiShishutsumaeShotokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherSonkinFusannyuSashihikiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherSonkinFusannyuRenketsuHojinKifuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherSonkinFusannyuKokugaiKifuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherKokugaiIgaiKifuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShiteiKifuGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherSonkinSannyuLimitGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShihonTukiAmbunGakuSub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShihonTukiAmbunGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShihonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShishutsumaeShotokuPercentGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShishutsumaeShotokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiKifuGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiOtherKifuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoekiRishiKuriireGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherRenketsuHojinKifuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherKifuGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherKifuGakuSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherOtherKifuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherTokuteiHojinKifuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShiteiKifuGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoekiShishutsumaeShotokuPercentKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoekiShishutsumaeShotokuPercentKbn.ResumeLayout(False)
        Me.pnlKoeki.ResumeLayout(False)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
