Partial Public Class frmHtsB06x24
    Inherits frmHtsTreePageBase

    'メモ: プロシージャの変更には、Windows フォーム デザイナーが必要です。
    'この方法を使って変更してください。コード エディタでの変更は、しないでください。
#Region "Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2
        '
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2.JustifyPaddingLeft = 1
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2.JustifyPaddingRight = 1
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2.Location = New System.Drawing.Point(32, 1282)
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2.Name = "lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2"
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2.Size = New System.Drawing.Size(215, 20)
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2.TabIndex = 2334
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku2.Text = "(別表六(六)｢8の⑰｣)"
        '
        'lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1.Appearance = Appearance1
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1.JustifyFull = True
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1.JustifyPaddingLeft = 1
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1.JustifyPaddingRight = 1
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1.Location = New System.Drawing.Point(32, 1263)
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1.Name = "lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1"
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1.Size = New System.Drawing.Size(215, 20)
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1.TabIndex = 2333
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGaku1.Text = "調整前法人税額超過構成額"
        '
        'lblZenkiKurikoshiZeigakukojoKanoGaku3
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku3.Appearance = Appearance2
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku3.JustifyFull = True
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku3.JustifyPaddingLeft = 1
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku3.JustifyPaddingRight = 1
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku3.Location = New System.Drawing.Point(32, 1227)
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku3.Name = "lblZenkiKurikoshiZeigakukojoKanoGaku3"
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku3.Size = New System.Drawing.Size(215, 20)
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku3.TabIndex = 2332
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku3.Text = "((4)≦(5)又は(5)＝０の場合は０)"
        '
        'lblZenkiKurikoshiZeigakukojoKanoGaku2
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku2.Appearance = Appearance3
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku2.JustifyFull = True
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku2.JustifyPaddingLeft = 1
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku2.JustifyPaddingRight = 1
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku2.Location = New System.Drawing.Point(32, 1209)
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku2.Name = "lblZenkiKurikoshiZeigakukojoKanoGaku2"
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku2.Size = New System.Drawing.Size(215, 20)
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku2.TabIndex = 2331
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku2.Text = "((40)と(41)のうち少ない金額)"
        '
        'lblZenkiKurikoshiZeigakukojoKanoGaku1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku1.Appearance = Appearance4
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku1.JustifyFull = True
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku1.JustifyPaddingLeft = 1
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku1.JustifyPaddingRight = 1
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku1.Location = New System.Drawing.Point(32, 1191)
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku1.Name = "lblZenkiKurikoshiZeigakukojoKanoGaku1"
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku1.Size = New System.Drawing.Size(215, 20)
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku1.TabIndex = 2330
        Me.lblZenkiKurikoshiZeigakukojoKanoGaku1.Text = "同上のうち当期繰越税額控除可能額"
        '
        'lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2.Appearance = Appearance5
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2.JustifyFull = True
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2.JustifyPaddingLeft = 1
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2.JustifyPaddingRight = 1
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2.Location = New System.Drawing.Point(32, 1156)
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2.Name = "lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2"
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2.Size = New System.Drawing.Size(215, 20)
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2.TabIndex = 2329
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku2.Text = "(別表六(二十四)付表一｢25の計｣)"
        '
        'lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1.Appearance = Appearance6
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1.JustifyFull = True
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1.JustifyPaddingLeft = 1
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1.JustifyPaddingRight = 1
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1.Location = New System.Drawing.Point(32, 1137)
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1.Name = "lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1"
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1.Size = New System.Drawing.Size(215, 20)
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1.TabIndex = 2328
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGaku1.Text = "繰越税額控除限度超過額"
        '
        'lblZenkiSashihikiTokiZeigakuKijyunZangaku2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku2.Appearance = Appearance7
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku2.JustifyPaddingLeft = 1
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku2.JustifyPaddingRight = 1
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku2.Location = New System.Drawing.Point(32, 1103)
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku2.Name = "lblZenkiSashihikiTokiZeigakuKijyunZangaku2"
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku2.Size = New System.Drawing.Size(215, 20)
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku2.TabIndex = 2327
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku2.Text = "(36)－(37)"
        '
        'lblZenkiSashihikiTokiZeigakuKijyunZangaku1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1.Appearance = Appearance8
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1.JustifyFull = True
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1.JustifyPaddingLeft = 1
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1.JustifyPaddingRight = 1
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1.Location = New System.Drawing.Point(32, 1084)
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1.Name = "lblZenkiSashihikiTokiZeigakuKijyunZangaku1"
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1.Size = New System.Drawing.Size(215, 20)
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1.TabIndex = 2326
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangaku1.Text = "差引当期税額基準額残額"
        '
        'lblZenkiSashihikiTokiZeigakuKijyunZangakuNo
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangakuNo.Appearance = Appearance9
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangakuNo.Location = New System.Drawing.Point(250, 1078)
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangakuNo.Name = "lblZenkiSashihikiTokiZeigakuKijyunZangakuNo"
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangakuNo.Size = New System.Drawing.Size(20, 50)
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangakuNo.TabIndex = 2324
        Me.lblZenkiSashihikiTokiZeigakuKijyunZangakuNo.Text = "40"
        '
        'lblZenkiTokiKurikoshiZeigakuKojoGakuNo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblZenkiTokiKurikoshiZeigakuKojoGakuNo.Appearance = Appearance10
        Me.lblZenkiTokiKurikoshiZeigakuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiTokiKurikoshiZeigakuKojoGakuNo.Location = New System.Drawing.Point(250, 1310)
        Me.lblZenkiTokiKurikoshiZeigakuKojoGakuNo.Name = "lblZenkiTokiKurikoshiZeigakuKojoGakuNo"
        Me.lblZenkiTokiKurikoshiZeigakuKojoGakuNo.Size = New System.Drawing.Size(20, 50)
        Me.lblZenkiTokiKurikoshiZeigakuKojoGakuNo.TabIndex = 2322
        Me.lblZenkiTokiKurikoshiZeigakuKojoGakuNo.Text = "44"
        '
        'lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo.Appearance = Appearance11
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo.Location = New System.Drawing.Point(250, 1257)
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo.Name = "lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo"
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo.Size = New System.Drawing.Size(20, 50)
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo.TabIndex = 2321
        Me.lblZenkiChoseimaeHojinZeigakuChokaKoseiGakuNo.Text = "43"
        '
        'lblZenkiKurikoshiZeigakukojoKanoGakuNo
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiZeigakukojoKanoGakuNo.Appearance = Appearance12
        Me.lblZenkiKurikoshiZeigakukojoKanoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiZeigakukojoKanoGakuNo.Location = New System.Drawing.Point(250, 1184)
        Me.lblZenkiKurikoshiZeigakukojoKanoGakuNo.Name = "lblZenkiKurikoshiZeigakukojoKanoGakuNo"
        Me.lblZenkiKurikoshiZeigakukojoKanoGakuNo.Size = New System.Drawing.Size(20, 70)
        Me.lblZenkiKurikoshiZeigakukojoKanoGakuNo.TabIndex = 2320
        Me.lblZenkiKurikoshiZeigakukojoKanoGakuNo.Text = "42"
        '
        'lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo.Appearance = Appearance13
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo.Location = New System.Drawing.Point(250, 1131)
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo.Name = "lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo"
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo.Size = New System.Drawing.Size(20, 50)
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo.TabIndex = 2319
        Me.lblZenkiKurikoshiZeigakuKojoGendoChokaGakuNo.Text = "41"
        '
        'lblZenkikurikoshibun
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblZenkikurikoshibun.Appearance = Appearance14
        Me.lblZenkikurikoshibun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkikurikoshibun.Location = New System.Drawing.Point(2, 1078)
        Me.lblZenkikurikoshibun.Name = "lblZenkikurikoshibun"
        Me.lblZenkikurikoshibun.Size = New System.Drawing.Size(28, 282)
        Me.lblZenkikurikoshibun.TabIndex = 2318
        Me.lblZenkikurikoshibun.Text = "前" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "繰" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "越" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "分"
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine87.Location = New System.Drawing.Point(30, 1076)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(1, 285)
        Me.JalnorexLine87.TabIndex = 2317
        Me.JalnorexLine87.TabStop = False
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine86.Location = New System.Drawing.Point(0, 1361)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine86.TabIndex = 2316
        Me.JalnorexLine86.TabStop = False
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine84.Location = New System.Drawing.Point(31, 1255)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine84.TabIndex = 2314
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine83.Location = New System.Drawing.Point(31, 1182)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine83.TabIndex = 2313
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine82.Location = New System.Drawing.Point(31, 1129)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine82.TabIndex = 2312
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine81.Location = New System.Drawing.Point(0, 1076)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine81.TabIndex = 2311
        Me.JalnorexLine81.TabStop = False
        '
        'lblDai3TekiyoZeigakuKojoGendoGaku23
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Top"
        Me.lblDai3TekiyoZeigakuKojoGendoGaku23.Appearance = Appearance15
        Me.lblDai3TekiyoZeigakuKojoGendoGaku23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3TekiyoZeigakuKojoGendoGaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3TekiyoZeigakuKojoGendoGaku23.Location = New System.Drawing.Point(51, 777)
        Me.lblDai3TekiyoZeigakuKojoGendoGaku23.Name = "lblDai3TekiyoZeigakuKojoGendoGaku23"
        Me.lblDai3TekiyoZeigakuKojoGendoGaku23.Size = New System.Drawing.Size(186, 25)
        Me.lblDai3TekiyoZeigakuKojoGendoGaku23.TabIndex = 2308
        Me.lblDai3TekiyoZeigakuKojoGendoGaku23.Text = "((7)＜0.015の場合は０)"
        '
        'lblDai3TekiyoZeigakuKojoGendoGaku21
        '
        Appearance16.TextVAlignAsString = "Bottom"
        Me.lblDai3TekiyoZeigakuKojoGendoGaku21.Appearance = Appearance16
        Me.lblDai3TekiyoZeigakuKojoGendoGaku21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3TekiyoZeigakuKojoGendoGaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3TekiyoZeigakuKojoGendoGaku21.JustifyFull = True
        Me.lblDai3TekiyoZeigakuKojoGendoGaku21.JustifyPaddingLeft = 1
        Me.lblDai3TekiyoZeigakuKojoGendoGaku21.JustifyPaddingRight = 1
        Me.lblDai3TekiyoZeigakuKojoGendoGaku21.Location = New System.Drawing.Point(51, 730)
        Me.lblDai3TekiyoZeigakuKojoGendoGaku21.Name = "lblDai3TekiyoZeigakuKojoGendoGaku21"
        Me.lblDai3TekiyoZeigakuKojoGendoGaku21.Size = New System.Drawing.Size(186, 25)
        Me.lblDai3TekiyoZeigakuKojoGendoGaku21.TabIndex = 2309
        Me.lblDai3TekiyoZeigakuKojoGendoGaku21.Text = "中小企業者等税額控除限度額"
        '
        'lblDai3KuruminEruboshiRate1
        '
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblDai3KuruminEruboshiRate1.Appearance = Appearance17
        Me.lblDai3KuruminEruboshiRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3KuruminEruboshiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3KuruminEruboshiRate1.JustifyFull = True
        Me.lblDai3KuruminEruboshiRate1.JustifyPaddingLeft = 1
        Me.lblDai3KuruminEruboshiRate1.JustifyPaddingRight = 1
        Me.lblDai3KuruminEruboshiRate1.Location = New System.Drawing.Point(51, 659)
        Me.lblDai3KuruminEruboshiRate1.Name = "lblDai3KuruminEruboshiRate1"
        Me.lblDai3KuruminEruboshiRate1.Size = New System.Drawing.Size(186, 25)
        Me.lblDai3KuruminEruboshiRate1.TabIndex = 2306
        Me.lblDai3KuruminEruboshiRate1.Text = "くるみん又はえるぼし２段階"
        '
        'lblDai3TekiyoKyoikuKunrenhiZokaRateOver21
        '
        Appearance18.TextVAlignAsString = "Bottom"
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21.Appearance = Appearance18
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21.JustifyFull = True
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21.JustifyPaddingLeft = 1
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21.JustifyPaddingRight = 1
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21.Location = New System.Drawing.Point(47, 591)
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21.Name = "lblDai3TekiyoKyoikuKunrenhiZokaRateOver21"
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21.Size = New System.Drawing.Size(194, 25)
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21.TabIndex = 2303
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver21.Text = "(18)≧5％又は(15)＝(17)＞０の場"
        '
        'lblDai3KuruminEruboshiRate3
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Top"
        Me.lblDai3KuruminEruboshiRate3.Appearance = Appearance19
        Me.lblDai3KuruminEruboshiRate3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3KuruminEruboshiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3KuruminEruboshiRate3.Location = New System.Drawing.Point(51, 706)
        Me.lblDai3KuruminEruboshiRate3.Name = "lblDai3KuruminEruboshiRate3"
        Me.lblDai3KuruminEruboshiRate3.Size = New System.Drawing.Size(186, 25)
        Me.lblDai3KuruminEruboshiRate3.TabIndex = 2305
        Me.lblDai3KuruminEruboshiRate3.Text = "0.05"
        '
        'lblDai3TekiyoZeigakuKojoGendoGaku22
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblDai3TekiyoZeigakuKojoGendoGaku22.Appearance = Appearance20
        Me.lblDai3TekiyoZeigakuKojoGendoGaku22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3TekiyoZeigakuKojoGendoGaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3TekiyoZeigakuKojoGendoGaku22.JustifyFull = True
        Me.lblDai3TekiyoZeigakuKojoGendoGaku22.JustifyPaddingLeft = 1
        Me.lblDai3TekiyoZeigakuKojoGendoGaku22.JustifyPaddingRight = 1
        Me.lblDai3TekiyoZeigakuKojoGendoGaku22.Location = New System.Drawing.Point(51, 753)
        Me.lblDai3TekiyoZeigakuKojoGendoGaku22.Name = "lblDai3TekiyoZeigakuKojoGendoGaku22"
        Me.lblDai3TekiyoZeigakuKojoGendoGaku22.Size = New System.Drawing.Size(186, 25)
        Me.lblDai3TekiyoZeigakuKojoGendoGaku22.TabIndex = 2310
        Me.lblDai3TekiyoZeigakuKojoGendoGaku22.Text = "(22)×(0.15+(31)+(32)+(33))"
        '
        'lblDai3KuruminEruboshiRate2
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblDai3KuruminEruboshiRate2.Appearance = Appearance21
        Me.lblDai3KuruminEruboshiRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3KuruminEruboshiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3KuruminEruboshiRate2.JustifyFull = True
        Me.lblDai3KuruminEruboshiRate2.JustifyPaddingLeft = 1
        Me.lblDai3KuruminEruboshiRate2.JustifyPaddingRight = 1
        Me.lblDai3KuruminEruboshiRate2.Location = New System.Drawing.Point(51, 682)
        Me.lblDai3KuruminEruboshiRate2.Name = "lblDai3KuruminEruboshiRate2"
        Me.lblDai3KuruminEruboshiRate2.Size = New System.Drawing.Size(186, 25)
        Me.lblDai3KuruminEruboshiRate2.TabIndex = 2307
        Me.lblDai3KuruminEruboshiRate2.Text = "目以上を取得している場合"
        '
        'lblDai3TekiyoKyoikuKunrenhiZokaRateOver22
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22.Appearance = Appearance22
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22.JustifyFull = True
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22.JustifyPaddingLeft = 1
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22.JustifyPaddingRight = 1
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22.Location = New System.Drawing.Point(47, 614)
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22.Name = "lblDai3TekiyoKyoikuKunrenhiZokaRateOver22"
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22.Size = New System.Drawing.Size(194, 25)
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22.TabIndex = 2304
        Me.lblDai3TekiyoKyoikuKunrenhiZokaRateOver22.Text = "合で、かつ、(19)≧0.05％の場合"
        '
        'lblDai3TekiyoKeizokuKyuyoZokaRateOver21
        '
        Appearance23.TextVAlignAsString = "Bottom"
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21.Appearance = Appearance23
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21.JustifyFull = True
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21.JustifyPaddingLeft = 1
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21.JustifyPaddingRight = 1
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21.Location = New System.Drawing.Point(51, 549)
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21.Name = "lblDai3TekiyoKeizokuKyuyoZokaRateOver21"
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21.Size = New System.Drawing.Size(183, 20)
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21.TabIndex = 2300
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver21.Text = "(7)≧2.5％の場合"
        '
        'lblDai3TekiyoKeizokuKyuyoZokaRateOver22
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Top"
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver22.Appearance = Appearance24
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver22.Location = New System.Drawing.Point(51, 571)
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver22.Name = "lblDai3TekiyoKeizokuKyuyoZokaRateOver22"
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver22.Size = New System.Drawing.Size(183, 20)
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver22.TabIndex = 2299
        Me.lblDai3TekiyoKeizokuKyuyoZokaRateOver22.Text = "0.15"
        '
        'lblDai2TekiyoZeigakuKojoGendoGaku23
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Top"
        Me.lblDai2TekiyoZeigakuKojoGendoGaku23.Appearance = Appearance25
        Me.lblDai2TekiyoZeigakuKojoGendoGaku23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai2TekiyoZeigakuKojoGendoGaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2TekiyoZeigakuKojoGendoGaku23.Location = New System.Drawing.Point(51, 507)
        Me.lblDai2TekiyoZeigakuKojoGendoGaku23.Name = "lblDai2TekiyoZeigakuKojoGendoGaku23"
        Me.lblDai2TekiyoZeigakuKojoGendoGaku23.Size = New System.Drawing.Size(186, 25)
        Me.lblDai2TekiyoZeigakuKojoGendoGaku23.TabIndex = 2296
        Me.lblDai2TekiyoZeigakuKojoGendoGaku23.Text = "((14)＜0.03の場合は０)"
        '
        'lblDai2TekiyoZeigakuKojoGendoGaku21
        '
        Appearance26.TextVAlignAsString = "Bottom"
        Me.lblDai2TekiyoZeigakuKojoGendoGaku21.Appearance = Appearance26
        Me.lblDai2TekiyoZeigakuKojoGendoGaku21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai2TekiyoZeigakuKojoGendoGaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2TekiyoZeigakuKojoGendoGaku21.JustifyFull = True
        Me.lblDai2TekiyoZeigakuKojoGendoGaku21.JustifyPaddingLeft = 1
        Me.lblDai2TekiyoZeigakuKojoGendoGaku21.JustifyPaddingRight = 1
        Me.lblDai2TekiyoZeigakuKojoGendoGaku21.Location = New System.Drawing.Point(51, 460)
        Me.lblDai2TekiyoZeigakuKojoGendoGaku21.Name = "lblDai2TekiyoZeigakuKojoGendoGaku21"
        Me.lblDai2TekiyoZeigakuKojoGendoGaku21.Size = New System.Drawing.Size(186, 25)
        Me.lblDai2TekiyoZeigakuKojoGendoGaku21.TabIndex = 2297
        Me.lblDai2TekiyoZeigakuKojoGendoGaku21.Text = "特定税額控除限度額"
        '
        'lblDai2KuruminEruboshiRate1
        '
        Appearance27.TextVAlignAsString = "Bottom"
        Me.lblDai2KuruminEruboshiRate1.Appearance = Appearance27
        Me.lblDai2KuruminEruboshiRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai2KuruminEruboshiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2KuruminEruboshiRate1.JustifyFull = True
        Me.lblDai2KuruminEruboshiRate1.JustifyPaddingLeft = 1
        Me.lblDai2KuruminEruboshiRate1.JustifyPaddingRight = 1
        Me.lblDai2KuruminEruboshiRate1.Location = New System.Drawing.Point(45, 389)
        Me.lblDai2KuruminEruboshiRate1.Name = "lblDai2KuruminEruboshiRate1"
        Me.lblDai2KuruminEruboshiRate1.Size = New System.Drawing.Size(198, 25)
        Me.lblDai2KuruminEruboshiRate1.TabIndex = 2294
        Me.lblDai2KuruminEruboshiRate1.Text = "プラチナくるみん又はえるぼし"
        '
        'lblDai2TekiyoKyoikuKunrenhiZokaRateOver21
        '
        Appearance28.TextVAlignAsString = "Bottom"
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21.Appearance = Appearance28
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21.JustifyFull = True
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21.JustifyPaddingLeft = 1
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21.JustifyPaddingRight = 1
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21.Location = New System.Drawing.Point(47, 320)
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21.Name = "lblDai2TekiyoKyoikuKunrenhiZokaRateOver21"
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21.Size = New System.Drawing.Size(194, 25)
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21.TabIndex = 2291
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver21.Text = "(18)≧10％又は(15)＝(17)＞０の場"
        '
        'lblDai2KuruminEruboshiRate3
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Top"
        Me.lblDai2KuruminEruboshiRate3.Appearance = Appearance29
        Me.lblDai2KuruminEruboshiRate3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai2KuruminEruboshiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2KuruminEruboshiRate3.Location = New System.Drawing.Point(45, 436)
        Me.lblDai2KuruminEruboshiRate3.Name = "lblDai2KuruminEruboshiRate3"
        Me.lblDai2KuruminEruboshiRate3.Size = New System.Drawing.Size(198, 25)
        Me.lblDai2KuruminEruboshiRate3.TabIndex = 2293
        Me.lblDai2KuruminEruboshiRate3.Text = "0.05"
        '
        'lblDai2TekiyoZeigakuKojoGendoGaku22
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblDai2TekiyoZeigakuKojoGendoGaku22.Appearance = Appearance30
        Me.lblDai2TekiyoZeigakuKojoGendoGaku22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai2TekiyoZeigakuKojoGendoGaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2TekiyoZeigakuKojoGendoGaku22.JustifyFull = True
        Me.lblDai2TekiyoZeigakuKojoGendoGaku22.JustifyPaddingLeft = 1
        Me.lblDai2TekiyoZeigakuKojoGendoGaku22.JustifyPaddingRight = 1
        Me.lblDai2TekiyoZeigakuKojoGendoGaku22.Location = New System.Drawing.Point(51, 483)
        Me.lblDai2TekiyoZeigakuKojoGendoGaku22.Name = "lblDai2TekiyoZeigakuKojoGendoGaku22"
        Me.lblDai2TekiyoZeigakuKojoGendoGaku22.Size = New System.Drawing.Size(186, 25)
        Me.lblDai2TekiyoZeigakuKojoGendoGaku22.TabIndex = 2298
        Me.lblDai2TekiyoZeigakuKojoGendoGaku22.Text = "(22)×(0.1+(27)+(28)+(29))"
        '
        'lblDai2KuruminEruboshiRate2
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblDai2KuruminEruboshiRate2.Appearance = Appearance31
        Me.lblDai2KuruminEruboshiRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDai2KuruminEruboshiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDai2KuruminEruboshiRate2.JustifyFull = True
        Me.lblDai2KuruminEruboshiRate2.JustifyPaddingLeft = 1
        Me.lblDai2KuruminEruboshiRate2.JustifyPaddingRight = 1
        Me.lblDai2KuruminEruboshiRate2.Location = New System.Drawing.Point(45, 412)
        Me.lblDai2KuruminEruboshiRate2.Name = "lblDai2KuruminEruboshiRate2"
        Me.lblDai2KuruminEruboshiRate2.Size = New System.Drawing.Size(198, 25)
        Me.lblDai2KuruminEruboshiRate2.TabIndex = 2295
        Me.lblDai2KuruminEruboshiRate2.Text = "３段階目以上を取得している場合"
        '
        'lblDai2TekiyoKyoikuKunrenhiZokaRateOver22
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22.Appearance = Appearance32
        Me.lblDai2TekiyoKyoikuKunrenhiZokaRateOver22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))

    End Sub

#End Region

End Class
