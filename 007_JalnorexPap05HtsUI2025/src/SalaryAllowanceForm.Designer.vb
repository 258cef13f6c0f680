Partial Public Class frmHtsB06x24
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    ' コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinSpecialKojoGaku1)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinZeiChokaKoseiGaku1)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinTokizeiKojoKanogakuResult2)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinTokizeiKojoKanogakuResult1)
        Me.pnlMiddleRight.Controls.Add(Me.txtHojinSpecialKojoGaku)
        Me.pnlMiddleRight.Controls.Add(Me.txtHojinZeiChokaKoseiGaku)
        Me.pnlMiddleRight.Controls.Add(Me.txtHojinTokizeiKojoKanogakuResult)
        Me.pnlMiddleRight.Controls.Add(Me.txtHojinTokiKijungaku)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinTokiKijungaku1)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine30)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine29)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine28)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine24)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinSpecialKojoGakuNo)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinZeiChokaKoseiGakuNo)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinTokizeiKojoKanogakuResultNo)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinTokiKijungakuNo)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine23)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine22)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine2)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine38)
        Me.pnlMiddleRight.Controls.Add(Me.lblHojinZeugakuChoseimaeHojinzeiGakuNo)
        Me.pnlMiddleRight.Controls.Add(Me.JalnorexLine15)
        Me.pnlMiddleRight.Location = New System.Drawing.Point(411, 121)
        Me.pnlMiddleRight.Name = "pnlMiddleRight"
        Me.pnlMiddleRight.Size = New System.Drawing.Size(410, 1425)
        Me.pnlMiddleRight.TabIndex = 5
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine85.Location = New System.Drawing.Point(31, 1308)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine85.TabIndex = 2315
        Me.JalnorexLine85.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine66.Location = New System.Drawing.Point(0, 800)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine66.TabIndex = 2091
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine80.Location = New System.Drawing.Point(40, 729)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine80.TabIndex = 2263
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine68.Location = New System.Drawing.Point(40, 591)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine68.TabIndex = 2262
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine78.Location = New System.Drawing.Point(40, 658)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine78.TabIndex = 2272
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine58.Location = New System.Drawing.Point(40, 321)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine58.TabIndex = 2220
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine60.Location = New System.Drawing.Point(20, 530)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine60.TabIndex = 2250
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(40, 459)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine57.TabIndex = 2221
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine67.Location = New System.Drawing.Point(40, 388)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine67.TabIndex = 2251
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.Location = New System.Drawing.Point(20, 260)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine56.TabIndex = 2219
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(40, 195)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine54.TabIndex = 2218
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine59.Location = New System.Drawing.Point(40, 130)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine59.TabIndex = 2247
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(40, 65)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine53.TabIndex = 2217
        Me.JalnorexLine53.TabStop = False
        '
        'txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku
        '
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.Location = New System.Drawing.Point(277, 1272)
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.Name = "txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku"
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.ReadOnly = True
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinFormat.Integer, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.TabIndex = 49
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.TabStop = False
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku.Value = Nothing
        '
        'txtZenkiKurikoshiZeigakukojoKanoGaku
        '
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.Location = New System.Drawing.Point(277, 1209)
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.Name = "txtZenkiKurikoshiZeigakukojoKanoGaku"
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.ReadOnly = True
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinFormat.Integer, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.TabIndex = 48
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.TabStop = False
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiKurikoshiZeigakukojoKanoGaku.Value = Nothing
        '
        'txtZenkiKurikoshiZeigakuKojoGendoChokaGaku
        '
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.Location = New System.Drawing.Point(277, 1146)
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.Name = "txtZenkiKurikoshiZeigakuKojoGendoChokaGaku"
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.ReadOnly = True
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinFormat.Integer, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.TabIndex = 47
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.TabStop = False
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku.Value = Nothing
        '
        'txtZenkiSashihikiTokiZeigakuKijyunZangaku
        '
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.Location = New System.Drawing.Point(277, 1093)
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.Name = "txtZenkiSashihikiTokiZeigakuKijyunZangaku"
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.ReadOnly = True
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinFormat.Integer, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.TabIndex = 46
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.TabStop = False
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku.Value = Nothing
        '
        'txtZenkiTokiKurikoshiZeigakuKojoGaku
        '
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.Location = New System.Drawing.Point(277, 1325)
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.Name = "txtZenkiTokiKurikoshiZeigakuKojoGaku"
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.ReadOnly = True
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinFormat.Integer, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.TabIndex = 50
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.TabStop = False
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiTokiKurikoshiZeigakuKojoGaku.Value = Nothing
        '
        'txtDai3TekiyoKyoikuKunrenhiZokaRateOver2
        '
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.0", "", "", "-", "", "", "")
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.Format = New GrapeCity.Win.Input.NumberFormat("0.0", "", "", "-", "", "", "")
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.Location = New System.Drawing.Point(277, 615)
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.MaxValue = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.MinValue = New Decimal(New Integer() {99, 0, 0, -2147418112})
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.Name = "txtDai3TekiyoKyoikuKunrenhiZokaRateOver2"
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.ReadOnly = True
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.Size = New System.Drawing.Size(126, 20)
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinFormat.Integer, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.TabIndex = 37
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.TabStop = False
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2.Value = Nothing
        '
        'txtDai3TekiyoZeigakuKojoGendoGaku2
        '
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.Location = New System.Drawing.Point(277, 755)
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.Name = "txtDai3TekiyoZeigakuKojoGendoGaku2"
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.ReadOnly = True
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.Size = New System.Drawing.Size(126, 20)
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinFormat.Integer, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.TabIndex = 40
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.TabStop = False
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDai3TekiyoZeigakuKojoGendoGaku2.Value = Nothing
        '
        'txtDai3KuruminEruboshiRate
        '
        Me.txtDai3KuruminEruboshiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai3KuruminEruboshiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai3KuruminEruboshiRate.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtDai3KuruminEruboshiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai3KuruminEruboshiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai3KuruminEruboshiRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai3KuruminEruboshiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai3KuruminEruboshiRate.Format = New GrapeCity.Win.Input.NumberFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai3KuruminEruboshiRate.Location = New System.Drawing.Point(277, 684)
        Me.txtDai3KuruminEruboshiRate.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtDai3KuruminEruboshiRate.MinValue = New Decimal(New Integer() {999, 0, 0, -2147352576})
        Me.txtDai3KuruminEruboshiRate.Name = "txtDai3KuruminEruboshiRate"
        Me.txtDai3KuruminEruboshiRate.ReadOnly = True
        Me.txtDai3KuruminEruboshiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai3KuruminEruboshiRate.Size = New System.Drawing.Size(126, 20)
        Me.txtDai3KuruminEruboshiRate.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinFormat.Integer, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai3KuruminEruboshiRate.TabIndex = 39
        Me.txtDai3KuruminEruboshiRate.TabStop = False
        Me.txtDai3KuruminEruboshiRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDai3KuruminEruboshiRate.Value = Nothing
        '
        'txtDai3TekiyoKeizokuKyuyoZokaRateOver2
        '
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.Format = New GrapeCity.Win.Input.NumberFormat("0.00", "", "", "-", "", "", "")
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.Location = New System.Drawing.Point(277, 551)
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.MinValue = New Decimal(New Integer() {999, 0, 0, -2147352576})
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.Name = "txtDai3TekiyoKeizokuKyuyoZokaRateOver2"
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.ReadOnly = True
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.Size = New System.Drawing.Size(126, 20)
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinFormat.Integer, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.TabIndex = 36
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.TabStop = False
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2.Value = Nothing
        '
        'txtDai2TekiyoZeigakuKojoGendoGaku2
        '
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.Location = New System.Drawing.Point(277, 485)
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDai2TekiyoZeigakuKojoGendoGaku2.Name = "txtDai2TekiyoZeigakuKojoGendoGaku2"
    End Sub

End Class
