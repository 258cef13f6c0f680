Partial Class frmHtsB06x06
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtTokubetsuKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokubetsuKojogaku.Location = New System.Drawing.Point(665, 76)
        Me.txtTokubetsuKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokubetsuKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokubetsuKojogaku.Name = "txtTokubetsuKojogaku"
        Me.txtTokubetsuKojogaku.ReadOnly = True
        Me.txtTokubetsuKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokubetsuKojogaku.Size = New System.Drawing.Size(126, 22)
        Me.txtTokubetsuKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuKojogaku.TabIndex = 3
        Me.txtTokubetsuKojogaku.TabStop = False
        Me.txtTokubetsuKojogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokubetsuKojogaku.Value = Nothing
        'lblYen1
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = appearance17
        Me.lblYen1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(399, 29)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(18, 18)
        Me.lblYen1.TabIndex = 0
        Me.lblYen1.Text = "円"
        'txtTokiKojoKanogaku
        Me.txtTokiKojoKanogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoKanogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoKanogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoKanogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoKanogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoKanogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoKanogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoKanogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoKanogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoKanogaku.Location = New System.Drawing.Point(255, 34)
        Me.txtTokiKojoKanogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoKanogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoKanogaku.Name = "txtTokiKojoKanogaku"
        Me.txtTokiKojoKanogaku.ReadOnly = True
        Me.txtTokiKojoKanogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKojoKanogaku.Size = New System.Drawing.Size(126, 22)
        Me.txtTokiKojoKanogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoKanogaku.TabIndex = 0
        Me.txtTokiKojoKanogaku.TabStop = False
        Me.txtTokiKojoKanogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKojoKanogaku.Value = Nothing
        'lblTokiKojoKanogaku2
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblTokiKojoKanogaku2.Appearance = appearance18
        Me.lblTokiKojoKanogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoKanogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoKanogaku2.Location = New System.Drawing.Point(2, 47)
        Me.lblTokiKojoKanogaku2.Name = "lblTokiKojoKanogaku2"
        Me.lblTokiKojoKanogaku2.Size = New System.Drawing.Size(194, 14)
        Me.lblTokiKojoKanogaku2.TabIndex = 0
        Me.lblTokiKojoKanogaku2.Text = "(7の合計)"
        'lblHojinzeigakuChokagaku1
        appearance19.TextVAlignAsString = "Bottom"
        Me.lblHojinzeigakuChokagaku1.Appearance = appearance19
        Me.lblHojinzeigakuChokagaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeigakuChokagaku1.JustifyFull = True
        Me.lblHojinzeigakuChokagaku1.Location = New System.Drawing.Point(422, 114)
        Me.lblHojinzeigakuChokagaku1.Name = "lblHojinzeigakuChokagaku1"
        Me.lblHojinzeigakuChokagaku1.Size = New System.Drawing.Size(189, 15)
        Me.lblHojinzeigakuChokagaku1.TabIndex = 0
        Me.lblHojinzeigakuChokagaku1.Text = "調整前法人税額超過額"
        'lblTokubetsuKojogaku1
        appearance20.TextVAlignAsString = "Bottom"
        Me.lblTokubetsuKojogaku1.Appearance = appearance20
        Me.lblTokubetsuKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuKojogaku1.JustifyFull = True
        Me.lblTokubetsuKojogaku1.Location = New System.Drawing.Point(422, 75)
        Me.lblTokubetsuKojogaku1.Name = "lblTokubetsuKojogaku1"
        Me.lblTokubetsuKojogaku1.Size = New System.Drawing.Size(189, 13)
        Me.lblTokubetsuKojogaku1.TabIndex = 0
        Me.lblTokubetsuKojogaku1.Text = "法人税額の特別控除額"
        'lblHojinzeigakuChokagakuNo
        appearance21.TextHAlignAsString = "Center"
        appearance21.TextVAlignAsString = "Middle"
        Me.lblHojinzeigakuChokagakuNo.Appearance = appearance21
        Me.lblHojinzeigakuChokagakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeigakuChokagakuNo.Location = New System.Drawing.Point(615, 112)
        Me.lblHojinzeigakuChokagakuNo.Name = "lblHojinzeigakuChokagakuNo"
        Me.lblHojinzeigakuChokagakuNo.Size = New System.Drawing.Size(19, 37)
        Me.lblHojinzeigakuChokagakuNo.TabIndex = 0
        Me.lblHojinzeigakuChokagakuNo.Text = "6"
        'lblTokubetsuKojogakuNo
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.lblTokubetsuKojogakuNo.Appearance = appearance22
        Me.lblTokubetsuKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuKojogakuNo.Location = New System.Drawing.Point(615, 69)
        Me.lblTokubetsuKojogakuNo.Name = "lblTokubetsuKojogakuNo"
        Me.lblTokubetsuKojogakuNo.Size = New System.Drawing.Size(19, 37)
        Me.lblTokubetsuKojogakuNo.TabIndex = 0
        Me.lblTokubetsuKojogakuNo.Text = "5"
        'lblTokiHojinzeigakuNo
        appearance23.TextHAlignAsString = "Center"
        appearance23.TextVAlignAsString = "Middle"
        Me.lblTokiHojinzeigakuNo.Appearance = appearance23
        Me.lblTokiHojinzeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeigakuNo.Location = New System.Drawing.Point(198, 68)
        Me.lblTokiHojinzeigakuNo.Name = "lblTokiHojinzeigakuNo"
        Me.lblTokiHojinzeigakuNo.Size = New System.Drawing.Size(19, 38)
        Me.lblTokiHojinzeigakuNo.TabIndex = 0
        Me.lblTokiHojinzeigakuNo.Text = "2"
        'lblTokiKojoKanogakuNo
        appearance24.TextHAlignAsString = "Center"
        appearance24.TextVAlignAsString = "Middle"
        Me.lblTokiKojoKanogakuNo.Appearance = appearance24
        Me.lblTokiKojoKanogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoKanogakuNo.Location = New System.Drawing.Point(198, 31)
        Me.lblTokiKojoKanogakuNo.Name = "lblTokiKojoKanogakuNo"
        Me.lblTokiKojoKanogakuNo.Size = New System.Drawing.Size(19, 29)
        Me.lblTokiKojoKanogakuNo.TabIndex = 0
        Me.lblTokiKojoKanogakuNo.Text = "1"
        'lblTokiKojoKanogaku1
        appearance25.TextVAlignAsString = "Middle"
        Me.lblTokiKojoKanogaku1.Appearance = appearance25
        Me.lblTokiKojoKanogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoKanogaku1.JustifyFull = True
        Me.lblTokiKojoKanogaku1.Location = New System.Drawing.Point(2, 32)
        Me.lblTokiKojoKanogaku1.Name = "lblTokiKojoKanogaku1"
        Me.lblTokiKojoKanogaku1.Size = New System.Drawing.Size(194, 14)
        Me.lblTokiKojoKanogaku1.TabIndex = 0
        Me.lblTokiKojoKanogaku1.Text = "当期税額控除可能額"
        'lblTokiHojinzeigaku1
        appearance26.TextVAlignAsString = "Bottom"
        Me.lblTokiHojinzeigaku1.Appearance = appearance26
        Me.lblTokiHojinzeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeigaku1.JustifyFull = True
        Me.lblTokiHojinzeigaku1.Location = New System.Drawing.Point(2, 69)
        Me.lblTokiHojinzeigaku1.Name = "lblTokiHojinzeigaku1"
        Me.lblTokiHojinzeigaku1.Size = New System.Drawing.Size(194, 14)
        Me.lblTokiHojinzeigaku1.TabIndex = 0
        Me.lblTokiHojinzeigaku1.Text = "調整前法人税額"
        'lblHojinKoseiGakuMeisai
        appearance27.TextHAlignAsString = "Center"
        appearance27.TextVAlignAsString = "Middle"
        Me.lblHojinKoseiGakuMeisai.Appearance = appearance27
        Me.lblHojinKoseiGakuMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinKoseiGakuMeisai.JustifyPaddingLeft = 220
        Me.lblHojinKoseiGakuMeisai.JustifyPaddingRight = 220
        Me.lblHojinKoseiGakuMeisai.Location = New System.Drawing.Point(2, 154)
        Me.lblHojinKoseiGakuMeisai.Name = "lblHojinKoseiGakuMeisai"
        Me.lblHojinKoseiGakuMeisai.Size = New System.Drawing.Size(820, 20)
        Me.lblHojinKoseiGakuMeisai.TabIndex = 0
        Me.lblHojinKoseiGakuMeisai.Text = "当期税額控除可能額、調整前法人税額超過構成額及び法人税額の特別控除額の明細"
        'JalnorexLine12
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 173)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine12.TabIndex = 0
        Me.JalnorexLine12.TabStop = False
        'JalnorexLine9
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 109)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(419, 1)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        'JalnorexLine8
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
        Me.JalnorexLine8.Location = New System.Drawing.Point(0, 66)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(419, 1)
        Me.JalnorexLine8.TabIndex = 0
        Me.JalnorexLine8.TabStop = False
        'JalnorexLine7
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vert
        Me.JalnorexLine7.Location = New System.Drawing.Point(635, 24)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 127)
        Me.JalnorexLine7.TabIndex = 0
        Me.JalnorexLine7.TabStop = False
        'JalnorexLine6
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vert
        Me.JalnorexLine6.Location = New System.Drawing.Point(613, 24)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 127)
        Me.JalnorexLine6.TabIndex = 0
        Me.JalnorexLine6.TabStop = False
        'JalnorexLine5
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vert
        Me.JalnorexLine5.Location = New System.Drawing.Point(419, 24)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 127)
        Me.JalnorexLine5.TabIndex = 0
        Me.JalnorexLine5.TabStop = False
        'JalnorexLine3
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vert
        Me.JalnorexLine3.Location = New System.Drawing.Point(196, 24)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 127)
        Me.JalnorexLine3.TabIndex = 0
        Me.JalnorexLine3.TabStop = False
        'lblHojinChokaGakuCalc
        appearance28.TextHAlignAsString = "Center"
        appearance28.TextVAlignAsString = "Middle"
        Me.lblHojinChokaGakuCalc.Appearance = appearance28
        Me.lblHojinChokaGakuCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinChokaGakuCalc.JustifyFull = True
        Me.lblHojinChokaGakuCalc.JustifyPaddingLeft = 220
        Me.lblHojinChokaGakuCalc.JustifyPaddingRight = 220
        Me.lblHojinChokaGakuCalc.Location = New System.Drawing.Point(2, 4)
        Me.lblHojinChokaGakuCalc.Name = "lblHojinChokaGakuCalc"
        Me.lblHojinChokaGakuCalc.Size = New System.Drawing.Size(820, 20)
        Me.lblHojinChokaGakuCalc.TabIndex = 0
        Me.lblHojinChokaGakuCalc.Text = "法人税額の特別控除額及び調整前法人税額超過額の計算"
        'JalnorexLine2
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 24)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine2.TabIndex = 0
        Me.JalnorexLine2.TabStop = False
        'JalnorexLine1
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        'pnlHeader
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.JalnorexLine15)
        Me.pnlHeader.Controls.Add(Me.lblZenkiKurikoshiSpecialKojogakuNo)
        Me.pnlHeader.Controls.Add(Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogakuNo)
        Me.pnlHeader.Controls.Add(Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku)
        Me.pnlHeader.Controls.Add(Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku2)
        Me.pnlHeader.Controls.Add(Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku3)
        Me.pnlHeader.Controls.Add(Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine44)
        Me.pnlHeader.Controls.Add(Me.lblZenkiKurikoshiSpecialKojogaku)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine42)
        Me.pnlHeader.Controls.Add(Me.lblTokiHojinzeigaku2)
        Me.pnlHeader.Controls.Add(Me.lblTokiHojinzeigaku1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine25)
        Me.pnlHeader.Controls.Add(Me.lblTokiZeigakuKijyunGaku2)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine23)
        Me.pnlHeader.Controls.Add(Me.lblTokiZeigakuKijyunGaku4)
        Me.pnlHeader.Controls.Add(Me.lblTokiZeigakuKijyunGaku3)
        Me.pnlHeader.Controls.Add(Me.lblTokiZeigakuKijyunGaku1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine9)
        Me.pnlHeader.Controls.Add(Me.lblTokiHojinzeigaku3)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine24)
        Me.pnlHeader.Controls.Add(Me.txtTokiZeigakuKijyunGaku)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine6)
        Me.pnlHeader.Controls.Add(Me.txtTokiKojoKanogaku)
        Me.pnlHeader.Controls.Add(Me.txtTokiHojinzeigaku)
        Me.pnlHeader.Controls.Add(Me.lblYen2)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine90)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine89)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine4)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine87)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine86)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine1)
        Me.pnlHeader.Controls.Add(Me.lblHojinChokaGakuCalc)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine2)
        Me.pnlHeader.Controls.Add(Me.lblTokiKojoKanogaku1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine3)
        Me.pnlHeader.Controls.Add(Me.lblTokiKojoKanogakuNo)
        Me.pnlHeader.Controls.Add(Me.lblTokiKojoKanogaku2)
        Me.pnlHeader.Controls.Add(Me.lblYen1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine5)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine8)
        Me.pnlHeader.Controls.Add(Me.lblTokiHojinzeigakuNo)
        Me.pnlHeader.Controls.Add(Me.lblHojinzeigakuChokagaku1)
        Me.pnlHeader.Controls.Add(Me.lblHojinzeigakuChokagakuNo)
        Me.pnlHeader.Controls.Add(Me.lblTokubetsuKojogakuNo)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine7)
        Me.pnlHeader.Controls.Add(Me.txtTokubetsuKojogaku)
        Me.pnlHeader.Controls.Add(Me.txtHojinzeigakuChokagaku)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine12)
        Me.pnlHeader.Controls.Add(Me.lblTekiyoTokubetsuKojoSeido)
        Me.pnlHeader.Controls.Add(Me.lblZenkiKurikoshiTokiKojoKanogaku)
        Me.pnlHeader.Controls.Add(Me.lblZenkiKurikoshiTokiKojoKanogakuNo)
        Me.pnlHeader.Controls.Add(Me.lblZenkiKurikoshiChokaKoseigaku)
        Me.pnlHeader.Controls.Add(Me.lblZenkiKurikoshiChokaKoseigakuNo)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine17)
        Me.pnlHeader.Controls.Add(Me.lblHojinKoseiGakuMeisai)
        Me.pnlHeader.Controls.Add(Me.lblTokiZeigakuKijyunGakuNo)
        Me.pnlHeader.Controls.Add(Me.lblTokubetsuKojogaku2)
        Me.pnlHeader.Controls.Add(Me.lblHojinzeigakuChokagaku2)
        Me.pnlHeader.Controls.Add(Me.lblTokubetsuKojogaku1)
        Me.pnlHeader.Location = New System.Drawing.Point(4, 32)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(824, 210)
        Me.pnlHeader.TabIndex = 0
        'lblZenkiKurikoshiSpecialKojogakuNo
        appearance29.TextHAlignAsString = "Center"
        appearance29.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiSpecialKojogakuNo.Appearance = appearance29
        Me.lblZenkiKurikoshiSpecialKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiSpecialKojogakuNo.Location = New System.Drawing.Point(668, 195)
        Me.lblZenkiKurikoshiSpecialKojogakuNo.Name = "lblZenkiKurikoshiSpecialKojogakuNo"
        Me.lblZenkiKurikoshiSpecialKojogakuNo.Size = New System.Drawing.Size(153, 16)
        Me.lblZenkiKurikoshiSpecialKojogakuNo.TabIndex = 2243
        Me.lblZenkiKurikoshiSpecialKojogakuNo.Text = "9"
        'lblShikenKenkyuKobetsuHojinzeiSpecialKojogakuNo
        appearance30.TextHAlignAsString = "Center"
        appearance30.TextVAlignAsString = "Middle"
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogakuNo.Appearance = appearance30
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogakuNo.Location = New System.Drawing.Point(198, 112)
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogakuNo.Name = "lblShikenKenkyuKobetsuHojinzeiSpecialKojogakuNo"
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogakuNo.Size = New System.Drawing.Size(19, 37)
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogakuNo.TabIndex = 2242
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogakuNo.Text = "3"
        'txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.Location = New System.Drawing.Point(255, 119)
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.Name = "txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku"
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.Size = New System.Drawing.Size(126, 22)
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.TabIndex = 1
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku.Value = Nothing
        'lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku2
        appearance31.TextVAlignAsString = "Bottom"
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku2.Appearance = appearance31
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku2.Location = New System.Drawing.Point(2, 124)
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku2.Name = "lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku2"
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku2.Size = New System.Drawing.Size(190, 13)
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku2.TabIndex = 2240
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku2.Text = "法人税額の特別控除額"
        'lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku3
        appearance32.TextHAlignAsString = "Center"
        appearance32.TextVAlignAsString = "Top"
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku3.Appearance = appearance32
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku3.Location = New System.Drawing.Point(6, 137)
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku3.Name = "lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku3"
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku3.Size = New System.Drawing.Size(186, 13)
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku3.TabIndex = 2239
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku3.Text = "(別表六(十四)「14」+「28」)"
        'lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku1
        appearance33.TextVAlignAsString = "Bottom"
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku1.Appearance = appearance33
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!)
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku1.JustifyFull = True
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku1.Location = New System.Drawing.Point(2, 111)
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku1.Name = "lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku1"
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku1.Size = New System.Drawing.Size(194, 13)
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku1.TabIndex = 2238
        Me.lblShikenKenkyuKobetsuHojinzeiSpecialKojogaku1.Text = "試験研究費の額に係る個別控除対象額の"
        'JalnorexLine44
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
        Me.JalnorexLine44.Location = New System.Drawing.Point(419, 66)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine44.TabIndex = 2237
        Me.JalnorexLine44.TabStop = False
        'lblZenkiKurikoshiSpecialKojogaku
        appearance34.TextHAlignAsString = "Center"
        appearance34.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiSpecialKojogaku.Appearance = appearance34
        Me.lblZenkiKurikoshiSpecialKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiSpecialKojogaku.JustifyFull = True
        Me.lblZenkiKurikoshiSpecialKojogaku.JustifyPaddingLeft = 5
        Me.lblZenkiKurikoshiSpecialKojogaku.JustifyPaddingRight = 5
        Me.lblZenkiKurikoshiSpecialKojogaku.Location = New System.Drawing.Point(668, 175)
        Me.lblZenkiKurikoshiSpecialKojogaku.Name = "lblZenkiKurikoshiSpecialKojogaku"
        Me.lblZenkiKurikoshiSpecialKojogaku.Size = New System.Drawing.Size(153, 18)
        Me.lblZenkiKurikoshiSpecialKojogaku.TabIndex = 2236
        Me.lblZenkiKurikoshiSpecialKojogaku.Text = "法人税額の特別控除額"
        'JalnorexLine42
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vert
        Me.JalnorexLine42.Location = New System.Drawing.Point(665, 173)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 36)
        Me.JalnorexLine42.TabIndex = 2235
        Me.JalnorexLine42.TabStop = False
        'lblTokiHojinzeigaku2
        appearance35.TextVAlignAsString = "Bottom"
        Me.lblTokiHojinzeigaku2.Appearance = appearance35
        Me.lblTokiHojinzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeigaku2.JustifyFull = True
        Me.lblTokiHojinzeigaku2.Location = New System.Drawing.Point(2, 83)
        Me.lblTokiHojinzeigaku2.Name = "lblTokiHojinzeigaku2"
        Me.lblTokiHojinzeigaku2.Size = New System.Drawing.Size(194, 13)
        Me.lblTokiHojinzeigaku2.TabIndex = 0
        Me.lblTokiHojinzeigaku2.Text = "(別表一｢2｣又は別表一の二｢2｣"
        'JalnorexLine25
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
        Me.JalnorexLine25.Location = New System.Drawing.Point(528, 52)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(32, 1)
        Me.JalnorexLine25.TabIndex = 0
        Me.JalnorexLine25.TabStop = False
        'lblTokiZeigakuKijyunGaku2
        appearance36.TextHAlignAsString = "Center"
        appearance36.TextVAlignAsString = "Middle"
        Me.lblTokiZeigakuKijyunGaku2.Appearance = appearance36
        Me.lblTokiZeigakuKijyunGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZeigakuKijyunGaku2.Location = New System.Drawing.Point(446, 42)
        Me.lblTokiZeigakuKijyunGaku2.Name = "lblTokiZeigakuKijyunGaku2"
        Me.lblTokiZeigakuKijyunGaku2.Size = New System.Drawing.Size(80, 23)
        Me.lblTokiZeigakuKijyunGaku2.TabIndex = 0
        Me.lblTokiZeigakuKijyunGaku2.Text = "((2)－(3))×"
        'JalnorexLine23
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
        Me.JalnorexLine23.Location = New System.Drawing.Point(0, 151)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine23.TabIndex = 0
        Me.JalnorexLine23.TabStop = False
        'lblTokiZeigakuKijyunGaku4
        appearance37.TextHAlignAsString = "Center"
        appearance37.TextVAlignAsString = "Middle"
        Me.lblTokiZeigakuKijyunGaku4.Appearance = appearance37
        Me.lblTokiZeigakuKijyunGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZeigakuKijyunGaku4.Location = New System.Drawing.Point(532, 55)
        Me.lblTokiZeigakuKijyunGaku4.Name = "lblTokiZeigakuKijyunGaku4"
        Me.lblTokiZeigakuKijyunGaku4.Size = New System.Drawing.Size(24, 12)
        Me.lblTokiZeigakuKijyunGaku4.TabIndex = 0
        Me.lblTokiZeigakuKijyunGaku4.Text = "100"
    End Sub

End Class
