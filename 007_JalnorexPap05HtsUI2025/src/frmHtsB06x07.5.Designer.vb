Partial Class frmHtsB06x07
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblTokuteizeigakuKojoKiteiTekiyoHantei
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei.Appearance = Appearance3
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei.JustifyFull = True
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei.JustifyPaddingLeft = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei.JustifyPaddingRight = 1
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei.Location = New System.Drawing.Point(487, 109)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei.Name = "lblTokuteizeigakuKojoKiteiTekiyoHantei"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei.Size = New System.Drawing.Size(163, 14)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei.TabIndex = 2372
        Me.lblTokuteizeigakuKojoKiteiTekiyoHantei.Text = "(1)≧10億円かつ(2)≧1,000人"
        '
        'lblKokunaisetsubiTekiyoYokenNo
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKokunaisetsubiTekiyoYokenNo.Appearance = Appearance4
        Me.lblKokunaisetsubiTekiyoYokenNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaisetsubiTekiyoYokenNo.Location = New System.Drawing.Point(652, 227)
        Me.lblKokunaisetsubiTekiyoYokenNo.Name = "lblKokunaisetsubiTekiyoYokenNo"
        Me.lblKokunaisetsubiTekiyoYokenNo.Size = New System.Drawing.Size(20, 24)
        Me.lblKokunaisetsubiTekiyoYokenNo.TabIndex = 2371
        Me.lblKokunaisetsubiTekiyoYokenNo.Text = "12"
        '
        'lblTokuteizeigakuKojoKiteiTekiyoHanteiNo
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHanteiNo.Appearance = Appearance5
        Me.lblTokuteizeigakuKojoKiteiTekiyoHanteiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteizeigakuKojoKiteiTekiyoHanteiNo.Location = New System.Drawing.Point(652, 131)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHanteiNo.Name = "lblTokuteizeigakuKojoKiteiTekiyoHanteiNo"
        Me.lblTokuteizeigakuKojoKiteiTekiyoHanteiNo.Size = New System.Drawing.Size(20, 48)
        Me.lblTokuteizeigakuKojoKiteiTekiyoHanteiNo.TabIndex = 2370
        Me.lblTokuteizeigakuKojoKiteiTekiyoHanteiNo.Text = "11"
        '
        'lblSangyoKyosoSpecialKojoHantei13
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoSpecialKojoHantei13.Appearance = Appearance6
        Me.lblSangyoKyosoSpecialKojoHantei13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoSpecialKojoHantei13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoSpecialKojoHantei13.JustifyFull = True
        Me.lblSangyoKyosoSpecialKojoHantei13.JustifyPaddingLeft = 1
        Me.lblSangyoKyosoSpecialKojoHantei13.JustifyPaddingRight = 1
        Me.lblSangyoKyosoSpecialKojoHantei13.Location = New System.Drawing.Point(25, 524)
        Me.lblSangyoKyosoSpecialKojoHantei13.Name = "lblSangyoKyosoSpecialKojoHantei13"
        Me.lblSangyoKyosoSpecialKojoHantei13.Size = New System.Drawing.Size(230, 20)
        Me.lblSangyoKyosoSpecialKojoHantei13.TabIndex = 2365
        Me.lblSangyoKyosoSpecialKojoHantei13.Text = "の特別控除の適用可否の判定"
        '
        'lblSangyoKyosoSpecialKojoHantei12
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoSpecialKojoHantei12.Appearance = Appearance7
        Me.lblSangyoKyosoSpecialKojoHantei12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoSpecialKojoHantei12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoSpecialKojoHantei12.JustifyFull = True
        Me.lblSangyoKyosoSpecialKojoHantei12.JustifyPaddingLeft = 1
        Me.lblSangyoKyosoSpecialKojoHantei12.JustifyPaddingRight = 1
        Me.lblSangyoKyosoSpecialKojoHantei12.Location = New System.Drawing.Point(25, 504)
        Me.lblSangyoKyosoSpecialKojoHantei12.Name = "lblSangyoKyosoSpecialKojoHantei12"
        Me.lblSangyoKyosoSpecialKojoHantei12.Size = New System.Drawing.Size(230, 20)
        Me.lblSangyoKyosoSpecialKojoHantei12.TabIndex = 2364
        Me.lblSangyoKyosoSpecialKojoHantei12.Text = "資産を取得した場合の法人税額"
        '
        'lblKeizokuKoyoTekiyoYoken24
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoTekiyoYoken24.Appearance = Appearance8
        Me.lblKeizokuKoyoTekiyoYoken24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoTekiyoYoken24.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoTekiyoYoken24.JustifyFull = True
        Me.lblKeizokuKoyoTekiyoYoken24.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoTekiyoYoken24.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoTekiyoYoken24.Location = New System.Drawing.Point(61, 368)
        Me.lblKeizokuKoyoTekiyoYoken24.Name = "lblKeizokuKoyoTekiyoYoken24"
        Me.lblKeizokuKoyoTekiyoYoken24.Size = New System.Drawing.Size(194, 16)
        Me.lblKeizokuKoyoTekiyoYoken24.TabIndex = 2363
        Me.lblKeizokuKoyoTekiyoYoken24.Text = "くは合併等事業年度に該当するとき"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(55, 306)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 161)
        Me.JalnorexLine26.TabIndex = 2360
        Me.JalnorexLine26.TabStop = False
        '
        'lblKeizokuKoyoTekiyoYokenTitle2
        '
        Appearance9.TextHAlignAsString = "Center"
        Me.lblKeizokuKoyoTekiyoYokenTitle2.Appearance = Appearance9
        Me.lblKeizokuKoyoTekiyoYokenTitle2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoTekiyoYokenTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoTekiyoYokenTitle2.Location = New System.Drawing.Point(38, 314)
        Me.lblKeizokuKoyoTekiyoYokenTitle2.Name = "lblKeizokuKoyoTekiyoYokenTitle2"
        Me.lblKeizokuKoyoTekiyoYokenTitle2.Size = New System.Drawing.Size(16, 70)
        Me.lblKeizokuKoyoTekiyoYokenTitle2.TabIndex = 2362
        Me.lblKeizokuKoyoTekiyoYokenTitle2.Text = "可否の判定"
        '
        'lblKeizokuKoyoTekiyoYokenTitle1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoTekiyoYokenTitle1.Appearance = Appearance10
        Me.lblKeizokuKoyoTekiyoYokenTitle1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoTekiyoYokenTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoTekiyoYokenTitle1.Location = New System.Drawing.Point(22, 311)
        Me.lblKeizokuKoyoTekiyoYokenTitle1.Name = "lblKeizokuKoyoTekiyoYokenTitle1"
        Me.lblKeizokuKoyoTekiyoYokenTitle1.Size = New System.Drawing.Size(16, 150)
        Me.lblKeizokuKoyoTekiyoYokenTitle1.TabIndex = 2361
        Me.lblKeizokuKoyoTekiyoYokenTitle1.Text = "特定税額控除規定の適用"
        '
        'txtSangyoKyosoSpecialKojoHantei1
        '
        Me.txtSangyoKyosoSpecialKojoHantei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoSpecialKojoHantei1.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoSpecialKojoHantei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoSpecialKojoHantei1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSangyoKyosoSpecialKojoHantei1.Location = New System.Drawing.Point(305, 512)
        Me.txtSangyoKyosoSpecialKojoHantei1.Name = "txtSangyoKyosoSpecialKojoHantei1"
        Me.txtSangyoKyosoSpecialKojoHantei1.ReadOnly = True
        Me.txtSangyoKyosoSpecialKojoHantei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtSangyoKyosoSpecialKojoHantei1.Size = New System.Drawing.Size(100, 20)
        Me.txtSangyoKyosoSpecialKojoHantei1.TabIndex = 2359
        Me.txtSangyoKyosoSpecialKojoHantei1.TabStop = False
        Me.txtSangyoKyosoSpecialKojoHantei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSangyoKyosoSpecialKojoHantei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(19, 467)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine5.TabIndex = 2358
        Me.JalnorexLine5.TabStop = False
        '
        'lblSangyoKyosoSpecialKojoHantei1No
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoSpecialKojoHantei1No.Appearance = Appearance11
        Me.lblSangyoKyosoSpecialKojoHantei1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoSpecialKojoHantei1No.Location = New System.Drawing.Point(262, 511)
        Me.lblSangyoKyosoSpecialKojoHantei1No.Name = "lblSangyoKyosoSpecialKojoHantei1No"
        Me.lblSangyoKyosoSpecialKojoHantei1No.Size = New System.Drawing.Size(20, 24)
        Me.lblSangyoKyosoSpecialKojoHantei1No.TabIndex = 2357
        Me.lblSangyoKyosoSpecialKojoHantei1No.Text = "8"
        '
        'lblSangyoKyosoSpecialKojoHantei14
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoSpecialKojoHantei14.Appearance = Appearance12
        Me.lblSangyoKyosoSpecialKojoHantei14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoSpecialKojoHantei14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoSpecialKojoHantei14.JustifyPaddingLeft = 1
        Me.lblSangyoKyosoSpecialKojoHantei14.JustifyPaddingRight = 1
        Me.lblSangyoKyosoSpecialKojoHantei14.Location = New System.Drawing.Point(34, 543)
        Me.lblSangyoKyosoSpecialKojoHantei14.Name = "lblSangyoKyosoSpecialKojoHantei14"
        Me.lblSangyoKyosoSpecialKojoHantei14.Size = New System.Drawing.Size(209, 20)
        Me.lblSangyoKyosoSpecialKojoHantei14.TabIndex = 2356
        Me.lblSangyoKyosoSpecialKojoHantei14.Text = "((5)≧0.01)又は((3)＝(4)＝0)"
        '
        'lblSangyoKyosoSpecialKojoHantei11
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoSpecialKojoHantei11.Appearance = Appearance13
        Me.lblSangyoKyosoSpecialKojoHantei11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoSpecialKojoHantei11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoSpecialKojoHantei11.JustifyFull = True
        Me.lblSangyoKyosoSpecialKojoHantei11.JustifyPaddingLeft = 1
        Me.lblSangyoKyosoSpecialKojoHantei11.JustifyPaddingRight = 1
        Me.lblSangyoKyosoSpecialKojoHantei11.Location = New System.Drawing.Point(25, 485)
        Me.lblSangyoKyosoSpecialKojoHantei11.Name = "lblSangyoKyosoSpecialKojoHantei11"
        Me.lblSangyoKyosoSpecialKojoHantei11.Size = New System.Drawing.Size(230, 20)
        Me.lblSangyoKyosoSpecialKojoHantei11.TabIndex = 2355
        Me.lblSangyoKyosoSpecialKojoHantei11.Text = "産業競争力基盤強化商品生産用"
        '
        'txtKokunaiSetsubiToshiGaku
        '
        Me.txtKokunaiSetsubiToshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokunaiSetsubiToshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKokunaiSetsubiToshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokunaiSetsubiToshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokunaiSetsubiToshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokunaiSetsubiToshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokunaiSetsubiToshiGaku.Location = New System.Drawing.Point(683, 17)
        Me.txtKokunaiSetsubiToshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokunaiSetsubiToshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokunaiSetsubiToshiGaku.Name = "txtKokunaiSetsubiToshiGaku"
        Me.txtKokunaiSetsubiToshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtKokunaiSetsubiToshiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKokunaiSetsubiToshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokunaiSetsubiToshiGaku.TabIndex = 9
        Me.txtKokunaiSetsubiToshiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKokunaiSetsubiToshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokunaiSetsubiToshiGaku.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(19, 94)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine25.TabIndex = 2239
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(19, 47)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine24.TabIndex = 2238
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(19, 147)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine48.TabIndex = 2318
        Me.JalnorexLine48.TabStop = False
        '
        'txtKeizokuKoyoTekiyoYoken3
        '
        Me.txtKeizokuKoyoTekiyoYoken3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoTekiyoYoken3.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoTekiyoYoken3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoTekiyoYoken3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeizokuKoyoTekiyoYoken3.Location = New System.Drawing.Point(305, 429)
        Me.txtKeizokuKoyoTekiyoYoken3.Name = "txtKeizokuKoyoTekiyoYoken3"
        Me.txtKeizokuKoyoTekiyoYoken3.ReadOnly = True
        Me.txtKeizokuKoyoTekiyoYoken3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtKeizokuKoyoTekiyoYoken3.Size = New System.Drawing.Size(100, 20)
        Me.txtKeizokuKoyoTekiyoYoken3.TabIndex = 8
        Me.txtKeizokuKoyoTekiyoYoken3.TabStop = False
        Me.txtKeizokuKoyoTekiyoYoken3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKeizokuKoyoTekiyoYoken3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKeizokuKoyoTekiyoYoken2
        '
        Me.txtKeizokuKoyoTekiyoYoken2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoTekiyoYoken2.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoTekiyoYoken2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoTekiyoYoken2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKeizokuKoyoTekiyoYoken2.Location = New System.Drawing.Point(305, 346)
        Me.txtKeizokuKoyoTekiyoYoken2.Name = "txtKeizokuKoyoTekiyoYoken2"
        Me.txtKeizokuKoyoTekiyoYoken2.ReadOnly = True
        Me.txtKeizokuKoyoTekiyoYoken2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtKeizokuKoyoTekiyoYoken2.Size = New System.Drawing.Size(100, 20)
        Me.txtKeizokuKoyoTekiyoYoken2.TabIndex = 7
        Me.txtKeizokuKoyoTekiyoYoken2.TabStop = False
        Me.txtKeizokuKoyoTekiyoYoken2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKeizokuKoyoTekiyoYoken2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKimatsujugyoinSu
        '
        Me.txtKimatsujugyoinSu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsujugyoinSu.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKimatsujugyoinSu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsujugyoinSu.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsujugyoinSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsujugyoinSu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsujugyoinSu.Location = New System.Drawing.Point(292, 64)
        Me.txtKimatsujugyoinSu.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKimatsujugyoinSu.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKimatsujugyoinSu.Name = "txtKimatsujugyoinSu"
        Me.txtKimatsujugyoinSu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtKimatsujugyoinSu.Size = New System.Drawing.Size(126, 20)
        Me.txtKimatsujugyoinSu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsujugyoinSu.TabIndex = 5
        Me.txtKimatsujugyoinSu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKimatsujugyoinSu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsujugyoinSu.Value = Nothing
        '
        'txtKimatsuShihonkinGaku
        '
        Me.txtKimatsuShihonkinGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonkinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShihonkinGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKimatsuShihonkinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonkinGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonkinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonkinGaku.Location = New System.Drawing.Point(292, 17)
        Me.txtKimatsuShihonkinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuShihonkinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuShihonkinGaku.Name = "txtKimatsuShihonkinGaku"
        Me.txtKimatsuShihonkinGaku.ReadOnly = True
        Me.txtKimatsuShihonkinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtKimatsuShihonkinGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKimatsuShihonkinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonkinGaku.TabIndex = 4
        Me.txtKimatsuShihonkinGaku.TabStop = False
        Me.txtKimatsuShihonkinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsuShihonkinGaku.Value = Nothing
        '
        'txtKeizokuKoyoZokaRate
        '
        Me.txtKeizokuKoyoZokaRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKeizokuKoyoZokaRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeizokuKoyoZokaRate.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKeizokuKoyoZokaRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKeizokuKoyoZokaRate.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoZokaRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoZokaRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKeizokuKoyoZokaRate.Location = New System.Drawing.Point(292, 246)
        Me.txtKeizokuKoyoZokaRate.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 327680})
        Me.txtKeizokuKoyoZokaRate.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147155968})
        Me.txtKeizokuKoyoZokaRate.Name = "txtKeizokuKoyoZokaRate"
        Me.txtKeizokuKoyoZokaRate.ReadOnly = True
        Me.txtKeizokuKoyoZokaRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtKeizokuKoyoZokaRate.Size = New System.Drawing.Size(126, 20)
        Me.txtKeizokuKoyoZokaRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoZokaRate.TabIndex = 6
        Me.txtKeizokuKoyoZokaRate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKeizokuKoyoZokaRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKeizokuKoyoZokaRate.Value = Nothing
        '
        'txtKijunShotokuKingaku
        '
        Me.txtKijunShotokuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKijunShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKijunShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKijunShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKijunShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKijunShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKijunShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKijunShotokuKingaku.Location = New System.Drawing.Point(683, 397)
        Me.txtKijunShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKijunShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKijunShotokuKingaku.Name = "txtKijunShotokuKingaku"
        Me.txtKijunShotokuKingaku.ReadOnly = True
        Me.txtKijunShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtKijunShotokuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKijunShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKijunShotokuKingaku.TabIndex = 15
        Me.txtKijunShotokuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKijunShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKijunShotokuKingaku.Value = Nothing
        '
        'lblKimatsujugyoinNin
        '
        Me.lblKimatsujugyoinNin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKimatsujugyoinNin.Appearance = Appearance14
        Me.lblKimatsujugyoinNin.AutoSize = True
        Me.lblKimatsujugyoinNin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsujugyoinNin.Location = New System.Drawing.Point(407, 48)
        Me.lblKimatsujugyoinNin.Name = "lblKimatsujugyoinNin"
        Me.lblKimatsujugyoinNin.Size = New System.Drawing.Size(21, 17)
        Me.lblKimatsujugyoinNin.TabIndex = 2353
        Me.lblKimatsujugyoinNin.Text = "人"
        '
        'lblKimatsuShihonkinGakuYen
        '
        Me.lblKimatsuShihonkinGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonkinGakuYen.Appearance = Appearance15
        Me.lblKimatsuShihonkinGakuYen.AutoSize = True
        Me.lblKimatsuShihonkinGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonkinGakuYen.Location = New System.Drawing.Point(407, 1)
        Me.lblKimatsuShihonkinGakuYen.Name = "lblKimatsuShihonkinGakuYen"
        Me.lblKimatsuShihonkinGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblKimatsuShihonkinGakuYen.TabIndex = 2352
        Me.lblKimatsuShihonkinGakuYen.Text = "円"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine54.Location = New System.Drawing.Point(19, -1)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 583)
        Me.JalnorexLine54.TabIndex = 2351
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(564, 426)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine53.TabIndex = 2349
        Me.JalnorexLine53.TabStop = False
        '
        'linKeizokuKoyoZokaRate
        '
        Me.linKeizokuKoyoZokaRate.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linKeizokuKoyoZokaRate.Location = New System.Drawing.Point(106, 258)
        Me.linKeizokuKoyoZokaRate.Name = "linKeizokuKoyoZokaRate"
        Me.linKeizokuKoyoZokaRate.Size = New System.Drawing.Size(68, 1)
        Me.linKeizokuKoyoZokaRate.TabIndex = 2348
        Me.linKeizokuKoyoZokaRate.TabStop = False
        '
        'lblZenJigyonendoKijunShotokuKingakuKei2
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblZenJigyonendoKijunShotokuKingakuKei2.Appearance = Appearance16
        Me.lblZenJigyonendoKijunShotokuKingakuKei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenJigyonendoKijunShotokuKingakuKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyonendoKijunShotokuKingakuKei2.JustifyFull = True
        Me.lblZenJigyonendoKijunShotokuKingakuKei2.JustifyPaddingLeft = 1
        Me.lblZenJigyonendoKijunShotokuKingakuKei2.JustifyPaddingRight = 1
        Me.lblZenJigyonendoKijunShotokuKingakuKei2.Location = New System.Drawing.Point(452, 492)
        Me.lblZenJigyonendoKijunShotokuKingakuKei2.Name = "lblZenJigyonendoKijunShotokuKingakuKei2"
        Me.lblZenJigyonendoKijunShotokuKingakuKei2.Size = New System.Drawing.Size(195, 16)
        Me.lblZenJigyonendoKijunShotokuKingakuKei2.TabIndex = 2347
        Me.lblZenJigyonendoKijunShotokuKingakuKei2.Text = "所得等金額の合計額"
        '
        'lblZenJigyonendoKijunShotokuKingakuKei4
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblZenJigyonendoKijunShotokuKingakuKei4.Appearance = Appearance17
        Me.lblZenJigyonendoKijunShotokuKingakuKei4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenJigyonendoKijunShotokuKingakuKei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyonendoKijunShotokuKingakuKei4.JustifyFull = True
        Me.lblZenJigyonendoKijunShotokuKingakuKei4.JustifyPaddingLeft = 1
        Me.lblZenJigyonendoKijunShotokuKingakuKei4.JustifyPaddingRight = 1
        Me.lblZenJigyonendoKijunShotokuKingakuKei4.Location = New System.Drawing.Point(452, 525)
        Me.lblZenJigyonendoKijunShotokuKingakuKei4.Name = "lblZenJigyonendoKijunShotokuKingakuKei4"
        Me.lblZenJigyonendoKijunShotokuKingakuKei4.Size = New System.Drawing.Size(195, 16)
        Me.lblZenJigyonendoKijunShotokuKingakuKei4.TabIndex = 2346
        Me.lblZenJigyonendoKijunShotokuKingakuKei4.Text = "の合計)(マイナスの場合は0)"
        '
        'txtKijunShotokuKingakuBunbo
        '
        Me.txtKijunShotokuKingakuBunbo.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKijunShotokuKingakuBunbo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
