Partial Class frmHtsIryoHojinShotoku
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        '
        'lblSonotaZigyoKei2
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSonotaZigyoKei2.Appearance = Appearance1
        Me.lblSonotaZigyoKei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaZigyoKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaZigyoKei2.Location = New System.Drawing.Point(233, 748)
        Me.lblSonotaZigyoKei2.Name = "lblSonotaZigyoKei2"
        Me.lblSonotaZigyoKei2.Size = New System.Drawing.Size(36, 16)
        Me.lblSonotaZigyoKei2.TabIndex = 2594
        Me.lblSonotaZigyoKei2.Text = "(ウ)"
        '
        'lblSonotaZigyoKei1
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSonotaZigyoKei1.Appearance = Appearance2
        Me.lblSonotaZigyoKei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaZigyoKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaZigyoKei1.Location = New System.Drawing.Point(209, 748)
        Me.lblSonotaZigyoKei1.Name = "lblSonotaZigyoKei1"
        Me.lblSonotaZigyoKei1.Size = New System.Drawing.Size(18, 16)
        Me.lblSonotaZigyoKei1.TabIndex = 2593
        Me.lblSonotaZigyoKei1.Text = "計"
        '
        'txtSonotaZigyoKomokumei
        '
        Me.txtSonotaZigyoKomokumei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZigyoKomokumei.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSonotaZigyoKomokumei.HighlightText = True
        Me.txtSonotaZigyoKomokumei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaZigyoKomokumei.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtSonotaZigyoKomokumei.IsScaleChanging = False
        Me.txtSonotaZigyoKomokumei.Location = New System.Drawing.Point(181, 705)
        Me.txtSonotaZigyoKomokumei.MaxLength = 12
        Me.txtSonotaZigyoKomokumei.MaxRow = 2
        Me.txtSonotaZigyoKomokumei.Name = "txtSonotaZigyoKomokumei"
        Me.txtSonotaZigyoKomokumei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSonotaZigyoKomokumei.Size = New System.Drawing.Size(78, 30)
        Me.txtSonotaZigyoKomokumei.TabIndex = 57
        Me.txtSonotaZigyoKomokumei.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Info, 5000, False)
        '
        'lblSonotaZigyoBuppinShisanKashitsuke1
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSonotaZigyoBuppinShisanKashitsuke1.Appearance = Appearance3
        Me.lblSonotaZigyoBuppinShisanKashitsuke1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaZigyoBuppinShisanKashitsuke1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaZigyoBuppinShisanKashitsuke1.JustifyFull = True
        Me.lblSonotaZigyoBuppinShisanKashitsuke1.Location = New System.Drawing.Point(171, 670)
        Me.lblSonotaZigyoBuppinShisanKashitsuke1.Name = "lblSonotaZigyoBuppinShisanKashitsuke1"
        Me.lblSonotaZigyoBuppinShisanKashitsuke1.Size = New System.Drawing.Size(39, 16)
        Me.lblSonotaZigyoBuppinShisanKashitsuke1.TabIndex = 2590
        Me.lblSonotaZigyoBuppinShisanKashitsuke1.Text = "物品"
        '
        'lblSonotaZigyoBuppinShisanKashitsuke3
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblSonotaZigyoBuppinShisanKashitsuke3.Appearance = Appearance4
        Me.lblSonotaZigyoBuppinShisanKashitsuke3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaZigyoBuppinShisanKashitsuke3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaZigyoBuppinShisanKashitsuke3.JustifyFull = True
        Me.lblSonotaZigyoBuppinShisanKashitsuke3.Location = New System.Drawing.Point(207, 678)
        Me.lblSonotaZigyoBuppinShisanKashitsuke3.Name = "lblSonotaZigyoBuppinShisanKashitsuke3"
        Me.lblSonotaZigyoBuppinShisanKashitsuke3.Size = New System.Drawing.Size(62, 16)
        Me.lblSonotaZigyoBuppinShisanKashitsuke3.TabIndex = 2589
        Me.lblSonotaZigyoBuppinShisanKashitsuke3.Text = "貸付収入"
        '
        'lblSonotaJigyoShunyuKingaku7
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblSonotaJigyoShunyuKingaku7.Appearance = Appearance5
        Me.lblSonotaJigyoShunyuKingaku7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaJigyoShunyuKingaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaJigyoShunyuKingaku7.JustifyFull = True
        Me.lblSonotaJigyoShunyuKingaku7.Location = New System.Drawing.Point(41, 749)
        Me.lblSonotaJigyoShunyuKingaku7.Name = "lblSonotaJigyoShunyuKingaku7"
        Me.lblSonotaJigyoShunyuKingaku7.Size = New System.Drawing.Size(115, 16)
        Me.lblSonotaJigyoShunyuKingaku7.TabIndex = 2588
        Me.lblSonotaJigyoShunyuKingaku7.Text = "場合のみ記入します。"
        '
        'lblSonotaJigyoShunyuKingaku6
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSonotaJigyoShunyuKingaku6.Appearance = Appearance6
        Me.lblSonotaJigyoShunyuKingaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaJigyoShunyuKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaJigyoShunyuKingaku6.JustifyFull = True
        Me.lblSonotaJigyoShunyuKingaku6.Location = New System.Drawing.Point(41, 733)
        Me.lblSonotaJigyoShunyuKingaku6.Name = "lblSonotaJigyoShunyuKingaku6"
        Me.lblSonotaJigyoShunyuKingaku6.Size = New System.Drawing.Size(115, 16)
        Me.lblSonotaJigyoShunyuKingaku6.TabIndex = 2587
        Me.lblSonotaJigyoShunyuKingaku6.Text = "に含めて計算する"
        '
        'lblSonotaJigyoShunyuKingaku5
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSonotaJigyoShunyuKingaku5.Appearance = Appearance7
        Me.lblSonotaJigyoShunyuKingaku5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaJigyoShunyuKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaJigyoShunyuKingaku5.JustifyFull = True
        Me.lblSonotaJigyoShunyuKingaku5.Location = New System.Drawing.Point(41, 717)
        Me.lblSonotaJigyoShunyuKingaku5.Name = "lblSonotaJigyoShunyuKingaku5"
        Me.lblSonotaJigyoShunyuKingaku5.Size = New System.Drawing.Size(115, 16)
        Me.lblSonotaJigyoShunyuKingaku5.TabIndex = 2586
        Me.lblSonotaJigyoShunyuKingaku5.Text = "医療保健業の所得"
        '
        'lblSonotaJigyoShunyuKingaku4
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblSonotaJigyoShunyuKingaku4.Appearance = Appearance8
        Me.lblSonotaJigyoShunyuKingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaJigyoShunyuKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaJigyoShunyuKingaku4.JustifyFull = True
        Me.lblSonotaJigyoShunyuKingaku4.Location = New System.Drawing.Point(41, 701)
        Me.lblSonotaJigyoShunyuKingaku4.Name = "lblSonotaJigyoShunyuKingaku4"
        Me.lblSonotaJigyoShunyuKingaku4.Size = New System.Drawing.Size(115, 16)
        Me.lblSonotaJigyoShunyuKingaku4.TabIndex = 2585
        Me.lblSonotaJigyoShunyuKingaku4.Text = "事業の収入金額を"
        '
        'lblSonotaJigyoShunyuKingaku3
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblSonotaJigyoShunyuKingaku3.Appearance = Appearance9
        Me.lblSonotaJigyoShunyuKingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaJigyoShunyuKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaJigyoShunyuKingaku3.JustifyFull = True
        Me.lblSonotaJigyoShunyuKingaku3.Location = New System.Drawing.Point(41, 685)
        Me.lblSonotaJigyoShunyuKingaku3.Name = "lblSonotaJigyoShunyuKingaku3"
        Me.lblSonotaJigyoShunyuKingaku3.Size = New System.Drawing.Size(115, 16)
        Me.lblSonotaJigyoShunyuKingaku3.TabIndex = 2584
        Me.lblSonotaJigyoShunyuKingaku3.Text = "この欄は、その他の"
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Lb
        Me.JalnorexLine76.Location = New System.Drawing.Point(158, 763)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(3, 3)
        Me.JalnorexLine76.TabIndex = 2583
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Lt
        Me.JalnorexLine77.Location = New System.Drawing.Point(158, 686)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(3, 3)
        Me.JalnorexLine77.TabIndex = 2582
        Me.JalnorexLine77.TabStop = False
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vl
        Me.JalnorexLine78.Location = New System.Drawing.Point(161, 689)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(1, 75)
        Me.JalnorexLine78.TabIndex = 2581
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Lt
        Me.JalnorexLine79.Location = New System.Drawing.Point(34, 762)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(3, 3)
        Me.JalnorexLine79.TabIndex = 2580
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Lb
        Me.JalnorexLine80.Location = New System.Drawing.Point(34, 685)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(3, 3)
        Me.JalnorexLine80.TabIndex = 2579
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vl
        Me.JalnorexLine81.Location = New System.Drawing.Point(34, 687)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 75)
        Me.JalnorexLine81.TabIndex = 2578
        Me.JalnorexLine81.TabStop = False
        '
        'lblSonotaJigyoShunyuKingaku2
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblSonotaJigyoShunyuKingaku2.Appearance = Appearance10
        Me.lblSonotaJigyoShunyuKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaJigyoShunyuKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaJigyoShunyuKingaku2.JustifyFull = True
        Me.lblSonotaJigyoShunyuKingaku2.Location = New System.Drawing.Point(41, 663)
        Me.lblSonotaJigyoShunyuKingaku2.Name = "lblSonotaJigyoShunyuKingaku2"
        Me.lblSonotaJigyoShunyuKingaku2.Size = New System.Drawing.Size(111, 16)
        Me.lblSonotaJigyoShunyuKingaku2.TabIndex = 2577
        Me.lblSonotaJigyoShunyuKingaku2.Text = "の収入金額"
        '
        'lblSonotaJigyoShunyuKingaku1
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblSonotaJigyoShunyuKingaku1.Appearance = Appearance11
        Me.lblSonotaJigyoShunyuKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaJigyoShunyuKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaJigyoShunyuKingaku1.JustifyFull = True
        Me.lblSonotaJigyoShunyuKingaku1.Location = New System.Drawing.Point(41, 643)
        Me.lblSonotaJigyoShunyuKingaku1.Name = "lblSonotaJigyoShunyuKingaku1"
        Me.lblSonotaJigyoShunyuKingaku1.Size = New System.Drawing.Size(111, 16)
        Me.lblSonotaJigyoShunyuKingaku1.TabIndex = 2576
        Me.lblSonotaJigyoShunyuKingaku1.Text = "その他の事業"
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vl
        Me.JalnorexLine75.Location = New System.Drawing.Point(169, 634)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(1, 138)
        Me.JalnorexLine75.TabIndex = 2575
        Me.JalnorexLine75.TabStop = False
        '
        'lblSonotaZigyoShohinHanbai
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblSonotaZigyoShohinHanbai.Appearance = Appearance12
        Me.lblSonotaZigyoShohinHanbai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaZigyoShohinHanbai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaZigyoShohinHanbai.JustifyFull = True
        Me.lblSonotaZigyoShohinHanbai.Location = New System.Drawing.Point(171, 643)
        Me.lblSonotaZigyoShohinHanbai.Name = "lblSonotaZigyoShohinHanbai"
        Me.lblSonotaZigyoShohinHanbai.Size = New System.Drawing.Size(98, 16)
        Me.lblSonotaZigyoShohinHanbai.TabIndex = 2574
        Me.lblSonotaZigyoShohinHanbai.Text = "商品販売収入"
        '
        'lblSoshunyuKingaku3
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblSoshunyuKingaku3.Appearance = Appearance13
        Me.lblSoshunyuKingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSoshunyuKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoshunyuKingaku3.Location = New System.Drawing.Point(233, 791)
        Me.lblSoshunyuKingaku3.Name = "lblSoshunyuKingaku3"
        Me.lblSoshunyuKingaku3.Size = New System.Drawing.Size(36, 16)
        Me.lblSoshunyuKingaku3.TabIndex = 2573
        Me.lblSoshunyuKingaku3.Text = "(エ)"
        '
        'lblSoshunyuKingaku2
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblSoshunyuKingaku2.Appearance = Appearance14
        Me.lblSoshunyuKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSoshunyuKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoshunyuKingaku2.JustifyFull = True
        Me.lblSoshunyuKingaku2.Location = New System.Drawing.Point(5, 791)
        Me.lblSoshunyuKingaku2.Name = "lblSoshunyuKingaku2"
        Me.lblSoshunyuKingaku2.Size = New System.Drawing.Size(133, 16)
        Me.lblSoshunyuKingaku2.TabIndex = 2572
        Me.lblSoshunyuKingaku2.Text = "（上記の(6)欄へ）"
        '
        'lblSoshunyuKingaku1
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblSoshunyuKingaku1.Appearance = Appearance15
        Me.lblSoshunyuKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSoshunyuKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoshunyuKingaku1.JustifyFull = True
        Me.lblSoshunyuKingaku1.Location = New System.Drawing.Point(5, 775)
        Me.lblSoshunyuKingaku1.Name = "lblSoshunyuKingaku1"
        Me.lblSoshunyuKingaku1.Size = New System.Drawing.Size(262, 16)
        Me.lblSoshunyuKingaku1.TabIndex = 2571
        Me.lblSoshunyuKingaku1.Text = "医療保健業の総収入金額(ア)＋(イ)＋(ウ)"
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Lh
        Me.JalnorexLine65.Location = New System.Drawing.Point(1, 772)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(409, 1)
        Me.JalnorexLine65.TabIndex = 2569
        Me.JalnorexLine65.TabStop = False
        '
        'txtSonotaZigyoKei
        '
        Me.txtSonotaZigyoKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaZigyoKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaZigyoKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaZigyoKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaZigyoKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSonotaZigyoKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZigyoKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZigyoKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSonotaZigyoKei.Location = New System.Drawing.Point(278, 745)
        Me.txtSonotaZigyoKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaZigyoKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaZigyoKei.Name = "txtSonotaZigyoKei"
        Me.txtSonotaZigyoKei.ReadOnly = True
        Me.txtSonotaZigyoKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtSonotaZigyoKei.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaZigyoKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZigyoKei.TabIndex = 59
        Me.txtSonotaZigyoKei.TabStop = False
        Me.txtSonotaZigyoKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaZigyoKei.Value = Nothing
        '
        'lblSonotaKei2
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblSonotaKei2.Appearance = Appearance16
        Me.lblSonotaKei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaKei2.Location = New System.Drawing.Point(233, 607)
        Me.lblSonotaKei2.Name = "lblSonotaKei2"
        Me.lblSonotaKei2.Size = New System.Drawing.Size(36, 16)
        Me.lblSonotaKei2.TabIndex = 2566
        Me.lblSonotaKei2.Text = "(イ)"
        '
        'txtSonotaKomokumei2
        '
        Me.txtSonotaKomokumei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKomokumei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSonotaKomokumei2.HighlightText = True
        Me.txtSonotaKomokumei2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaKomokumei2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtSonotaKomokumei2.IsScaleChanging = False
        Me.txtSonotaKomokumei2.Location = New System.Drawing.Point(68, 530)
        Me.txtSonotaKomokumei2.MaxLength = 26
        Me.txtSonotaKomokumei2.MaxRow = 2
        Me.txtSonotaKomokumei2.Name = "txtSonotaKomokumei2"
        Me.txtSonotaKomokumei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSonotaKomokumei2.Size = New System.Drawing.Size(160, 30)
        Me.txtSonotaKomokumei2.TabIndex = 51
        Me.txtSonotaKomokumei2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Info, 5000, False)
        '
        'txtSonotaKomokumei1
        '
        Me.txtSonotaKomokumei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKomokumei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSonotaKomokumei1.HighlightText = True
        Me.txtSonotaKomokumei1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaKomokumei1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtSonotaKomokumei1.IsScaleChanging = False
        Me.txtSonotaKomokumei1.Location = New System.Drawing.Point(68, 495)
        Me.txtSonotaKomokumei1.MaxLength = 26
        Me.txtSonotaKomokumei1.MaxRow = 2
        Me.txtSonotaKomokumei1.Name = "txtSonotaKomokumei1"
        Me.txtSonotaKomokumei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSonotaKomokumei1.Size = New System.Drawing.Size(160, 30)
        Me.txtSonotaKomokumei1.TabIndex = 49
        Me.txtSonotaKomokumei1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Info, 5000, False)
        '
        'lblSonotaKenkoShindanJutakuIryo2
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblSonotaKenkoShindanJutakuIryo2.Appearance = Appearance17
        Me.lblSonotaKenkoShindanJutakuIryo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaKenkoShindanJutakuIryo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaKenkoShindanJutakuIryo2.JustifyFull = True
        Me.lblSonotaKenkoShindanJutakuIryo2.Location = New System.Drawing.Point(29, 161)
        Me.lblSonotaKenkoShindanJutakuIryo2.Name = "lblSonotaKenkoShindanJutakuIryo2"
        Me.lblSonotaKenkoShindanJutakuIryo2.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaKenkoShindanJutakuIryo2.TabIndex = 2547
        Me.lblSonotaKenkoShindanJutakuIryo2.Text = "医療収入"
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Lh
        Me.JalnorexLine71.Location = New System.Drawing.Point(169, 737)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(241, 1)
        Me.JalnorexLine71.TabIndex = 2546
        Me.JalnorexLine71.TabStop = False
        '
        'txtSonotaZigyoKingaku
        '
        Me.txtSonotaZigyoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaZigyoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaZigyoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZigyoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZigyoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZigyoKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZigyoKingaku.Location = New System.Drawing.Point(277, 710)
        Me.txtSonotaZigyoKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaZigyoKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaZigyoKingaku.Name = "txtSonotaZigyoKingaku"
        Me.txtSonotaZigyoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtSonotaZigyoKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaZigyoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZigyoKingaku.TabIndex = 58
        Me.txtSonotaZigyoKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaZigyoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaZigyoKingaku.Value = Nothing
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Lh
        Me.JalnorexLine72.Location = New System.Drawing.Point(169, 702)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(241, 1)
        Me.JalnorexLine72.TabIndex = 2543
        Me.JalnorexLine72.TabStop = False
        '
        'txtSonotaZigyoBuppinShisanKashitsuke
        '
        Me.txtSonotaZigyoBuppinShisanKashitsuke.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaZigyoBuppinShisanKashitsuke.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaZigyoBuppinShisanKashitsuke.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZigyoBuppinShisanKashitsuke.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZigyoBuppinShisanKashitsuke.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZigyoBuppinShisanKashitsuke.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZigyoBuppinShisanKashitsuke.Location = New System.Drawing.Point(277, 675)
        Me.txtSonotaZigyoBuppinShisanKashitsuke.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaZigyoBuppinShisanKashitsuke.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaZigyoBuppinShisanKashitsuke.Name = "txtSonotaZigyoBuppinShisanKashitsuke"
        Me.txtSonotaZigyoBuppinShisanKashitsuke.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtSonotaZigyoBuppinShisanKashitsuke.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaZigyoBuppinShisanKashitsuke.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZigyoBuppinShisanKashitsuke.TabIndex = 56
        Me.txtSonotaZigyoBuppinShisanKashitsuke.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaZigyoBuppinShisanKashitsuke.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaZigyoBuppinShisanKashitsuke.Value = Nothing
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Lh
        Me.JalnorexLine73.Location = New System.Drawing.Point(169, 667)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(241, 1)
        Me.JalnorexLine73.TabIndex = 2540
        Me.JalnorexLine73.TabStop = False
        '
        'txtSonotaZigyoShohinHanbai
        '
        Me.txtSonotaZigyoShohinHanbai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaZigyoShohinHanbai.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaZigyoShohinHanbai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZigyoShohinHanbai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZigyoShohinHanbai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZigyoShohinHanbai.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaZigyoShohinHanbai.Location = New System.Drawing.Point(277, 640)
        Me.txtSonotaZigyoShohinHanbai.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaZigyoShohinHanbai.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaZigyoShohinHanbai.Name = "txtSonotaZigyoShohinHanbai"
        Me.txtSonotaZigyoShohinHanbai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtSonotaZigyoShohinHanbai.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaZigyoShohinHanbai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZigyoShohinHanbai.TabIndex = 55
        Me.txtSonotaZigyoShohinHanbai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaZigyoShohinHanbai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonotaZigyoShohinHanbai.Value = Nothing
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Lh
        Me.JalnorexLine74.LineWidth = 2
        Me.JalnorexLine74.Location = New System.Drawing.Point(25, 632)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(385, 2)
        Me.JalnorexLine74.TabIndex = 2537
        Me.JalnorexLine74.TabStop = False
        '
        'lblSonotaKei1
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblSonotaKei1.Appearance = Appearance18
        Me.lblSonotaKei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaKei1.Location = New System.Drawing.Point(139, 607)
        Me.lblSonotaKei1.Name = "lblSonotaKei1"
        Me.lblSonotaKei1.Size = New System.Drawing.Size(18, 16)
        Me.lblSonotaKei1.TabIndex = 2536
        Me.lblSonotaKei1.Text = "計"
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Lh
        Me.JalnorexLine66.Location = New System.Drawing.Point(25, 597)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine66.TabIndex = 2533
        Me.JalnorexLine66.TabStop = False
        '
        'lblSonotaFuzuiShunyu
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblSonotaFuzuiShunyu.Appearance = Appearance19
        Me.lblSonotaFuzuiShunyu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaFuzuiShunyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaFuzuiShunyu.JustifyFull = True
        Me.lblSonotaFuzuiShunyu.Location = New System.Drawing.Point(29, 572)
        Me.lblSonotaFuzuiShunyu.Name = "lblSonotaFuzuiShunyu"
        Me.lblSonotaFuzuiShunyu.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaFuzuiShunyu.TabIndex = 2532
        Me.lblSonotaFuzuiShunyu.Text = "その他の附随収入"
        '
        'txtSonotaFuzuiShunyu
        '
        Me.txtSonotaFuzuiShunyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaFuzuiShunyu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaFuzuiShunyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaFuzuiShunyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaFuzuiShunyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
