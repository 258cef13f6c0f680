Partial Public Class frmHtsC06x05x02x02
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'lblKazeiStandardKobutsuGaku
        '
        Me.lblKazeiStandardKobutsuGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiStandardKobutsuGaku.Location = New System.Drawing.Point(445, 445)
        Me.lblKazeiStandardKobutsuGaku.Name = "lblKazeiStandardKobutsuGaku"
        Me.lblKazeiStandardKobutsuGaku.Size = New System.Drawing.Size(184, 24)
        Me.lblKazeiStandardKobutsuGaku.TabIndex = 1068
        Me.lblKazeiStandardKobutsuGaku.Text = "鉱産税の課税標準であるべき鉱物の価額"
        '
        'lblSeisanShunyuGaku
        '
        Me.lblSeisanShunyuGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSeisanShunyuGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeisanShunyuGaku.Location = New System.Drawing.Point(445, 415)
        Me.lblSeisanShunyuGaku.Name = "lblSeisanShunyuGaku"
        Me.lblSeisanShunyuGaku.Size = New System.Drawing.Size(196, 24)
        Me.lblSeisanShunyuGaku.TabIndex = 1067
        Me.lblSeisanShunyuGaku.Text = "生産品の収入金額又は生産品の収入金額から買鉱価格を差し引いた金額"
        '
        'lblSanteiJunShiharaiChinshakuGaku
        '
        Me.lblSanteiJunShiharaiChinshakuGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiJunShiharaiChinshakuGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiJunShiharaiChinshakuGaku.Location = New System.Drawing.Point(445, 385)
        Me.lblSanteiJunShiharaiChinshakuGaku.Name = "lblSanteiJunShiharaiChinshakuGaku"
        Me.lblSanteiJunShiharaiChinshakuGaku.Size = New System.Drawing.Size(184, 24)
        Me.lblSanteiJunShiharaiChinshakuGaku.TabIndex = 1066
        Me.lblSanteiJunShiharaiChinshakuGaku.Text = "鉱物の掘採事業と精練事業とを通じて算定した純支払貸借料"
        '
        'lblSanteiJunShiharaiRishiGaku
        '
        Me.lblSanteiJunShiharaiRishiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiJunShiharaiRishiGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiJunShiharaiRishiGaku.Location = New System.Drawing.Point(445, 355)
        Me.lblSanteiJunShiharaiRishiGaku.Name = "lblSanteiJunShiharaiRishiGaku"
        Me.lblSanteiJunShiharaiRishiGaku.Size = New System.Drawing.Size(184, 24)
        Me.lblSanteiJunShiharaiRishiGaku.TabIndex = 1065
        Me.lblSanteiJunShiharaiRishiGaku.Text = "鉱物の掘採事業と精練事業とを通じて算定した純支払利子"
        '
        'lblSanteiHoshuKyuyoGaku
        '
        Me.lblSanteiHoshuKyuyoGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSanteiHoshuKyuyoGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiHoshuKyuyoGaku.Location = New System.Drawing.Point(445, 325)
        Me.lblSanteiHoshuKyuyoGaku.Name = "lblSanteiHoshuKyuyoGaku"
        Me.lblSanteiHoshuKyuyoGaku.Size = New System.Drawing.Size(184, 24)
        Me.lblSanteiHoshuKyuyoGaku.TabIndex = 1064
        Me.lblSanteiHoshuKyuyoGaku.Text = "鉱物の掘採事業と精練事業とを通じて算定した報酬給与額"
        '
        'lbl25Maru
        '
        Me.lbl25Maru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl25Maru.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lbl25Maru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl25Maru.Location = New System.Drawing.Point(651, 328)
        Me.lbl25Maru.Name = "lbl25Maru"
        Me.lbl25Maru.Size = New System.Drawing.Size(24, 18)
        Me.lbl25Maru.TabIndex = 1052
        Me.lbl25Maru.TabStop = False
        Me.lbl25Maru.Text = "○"
        Me.lbl25Maru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lbl26Maru
        '
        Me.lbl26Maru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl26Maru.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lbl26Maru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl26Maru.Location = New System.Drawing.Point(651, 358)
        Me.lbl26Maru.Name = "lbl26Maru"
        Me.lbl26Maru.Size = New System.Drawing.Size(24, 18)
        Me.lbl26Maru.TabIndex = 1053
        Me.lbl26Maru.TabStop = False
        Me.lbl26Maru.Text = "○"
        Me.lbl26Maru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Lbl30Maru
        '
        Me.Lbl30Maru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.Lbl30Maru.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.Lbl30Maru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Lbl30Maru.Location = New System.Drawing.Point(651, 478)
        Me.Lbl30Maru.Name = "Lbl30Maru"
        Me.Lbl30Maru.Size = New System.Drawing.Size(24, 18)
        Me.Lbl30Maru.TabIndex = 1054
        Me.Lbl30Maru.TabStop = False
        Me.Lbl30Maru.Text = "○"
        Me.Lbl30Maru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ItemNumberLabel28
        '
        Me.ItemNumberLabel28.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel28.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel28.Location = New System.Drawing.Point(656, 421)
        Me.ItemNumberLabel28.Name = "lblNo28"
        Me.ItemNumberLabel28.Size = New System.Drawing.Size(20, 12)
        Me.ItemNumberLabel28.TabIndex = 1063
        Me.ItemNumberLabel28.Text = "28"
        '
        'ItemNumberLabel29
        '
        Me.ItemNumberLabel29.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel29.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel29.Location = New System.Drawing.Point(656, 451)
        Me.ItemNumberLabel29.Name = "lblNo29"
        Me.ItemNumberLabel29.Size = New System.Drawing.Size(20, 12)
        Me.ItemNumberLabel29.TabIndex = 1062
        Me.ItemNumberLabel29.Text = "29"
        '
        'ItemNumberLabel30
        '
        Me.ItemNumberLabel30.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel30.Location = New System.Drawing.Point(656, 481)
        Me.ItemNumberLabel30.Name = "lblNo30"
        Me.ItemNumberLabel30.Size = New System.Drawing.Size(20, 12)
        Me.ItemNumberLabel30.TabIndex = 1061
        Me.ItemNumberLabel30.Text = "30"
        '
        'ItemNumberLabel31
        '
        Me.ItemNumberLabel31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel31.Location = New System.Drawing.Point(656, 511)
        Me.ItemNumberLabel31.Name = "lblNo31"
        Me.ItemNumberLabel31.Size = New System.Drawing.Size(20, 12)
        Me.ItemNumberLabel31.TabIndex = 1060
        Me.ItemNumberLabel31.Text = "31"
        '
        'ItemNumberLabel32
        '
        Me.ItemNumberLabel32.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel32.Location = New System.Drawing.Point(656, 541)
        Me.ItemNumberLabel32.Name = "lblNo32"
        Me.ItemNumberLabel32.Size = New System.Drawing.Size(20, 12)
        Me.ItemNumberLabel32.TabIndex = 1059
        Me.ItemNumberLabel32.Text = "32"
        '
        'lbl21Maru
        '
        Me.lbl21Maru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl21Maru.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lbl21Maru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl21Maru.Location = New System.Drawing.Point(251, 658)
        Me.lbl21Maru.Name = "lbl21Maru"
        Me.lbl21Maru.Size = New System.Drawing.Size(24, 18)
        Me.lbl21Maru.TabIndex = 1049
        Me.lbl21Maru.TabStop = False
        Me.lbl21Maru.Text = "○"
        Me.lbl21Maru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lbl24Maru
        '
        Me.lbl24Maru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl24Maru.Font = New System.Drawing.Font("ＭＳ 明朝", 14.35!)
        Me.lbl24Maru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl24Maru.Location = New System.Drawing.Point(251, 568)
        Me.lbl24Maru.Name = "lbl24Maru"
        Me.lbl24Maru.Size = New System.Drawing.Size(24, 18)
        Me.lbl24Maru.TabIndex = 1048
        Me.lbl24Maru.TabStop = False
        Me.lbl24Maru.Text = "○"
        Me.lbl24Maru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lbl23Maru
        '
        Me.lbl23Maru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl23Maru.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lbl23Maru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl23Maru.Location = New System.Drawing.Point(251, 628)
        Me.lbl23Maru.Name = "lbl23Maru"
        Me.lbl23Maru.Size = New System.Drawing.Size(24, 18)
        Me.lbl23Maru.TabIndex = 1047
        Me.lbl23Maru.TabStop = False
        Me.lbl23Maru.Text = "○"
        Me.lbl23Maru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lbl22Maru
        '
        Me.lbl22Maru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl22Maru.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lbl22Maru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl22Maru.Location = New System.Drawing.Point(251, 598)
        Me.lbl22Maru.Name = "lbl22Maru"
        Me.lbl22Maru.Size = New System.Drawing.Size(24, 18)
        Me.lbl22Maru.TabIndex = 1046
        Me.lbl22Maru.TabStop = False
        Me.lbl22Maru.Text = "○"
        Me.lbl22Maru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ItemNumberLabel21
        '
        Me.ItemNumberLabel21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel21.Font = New System.Drawing.Font("MS UI Gothic", 8.75!)
        Me.ItemNumberLabel21.Location = New System.Drawing.Point(257, 571)
        Me.ItemNumberLabel21.Name = "lblNo21"
        Me.ItemNumberLabel21.Size = New System.Drawing.Size(17, 12)
        Me.ItemNumberLabel21.TabIndex = 1041
        Me.ItemNumberLabel21.Text = "21"
        '
        'ItemNumberLabel22
        '
        Me.ItemNumberLabel22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel22.Font = New System.Drawing.Font("MS UI Gothic", 8.75!)
        Me.ItemNumberLabel22.Location = New System.Drawing.Point(256, 601)
        Me.ItemNumberLabel22.Name = "lblNo22"
        Me.ItemNumberLabel22.Size = New System.Drawing.Size(20, 16)
        Me.ItemNumberLabel22.TabIndex = 1040
        Me.ItemNumberLabel22.Text = "22"
        '
        'ItemNumberLabel23
        '
        Me.ItemNumberLabel23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel23.Font = New System.Drawing.Font("MS UI Gothic", 8.75!)
        Me.ItemNumberLabel23.Location = New System.Drawing.Point(256, 631)
        Me.ItemNumberLabel23.Name = "lblNo23"
        Me.ItemNumberLabel23.Size = New System.Drawing.Size(20, 16)
        Me.ItemNumberLabel23.TabIndex = 1039
        Me.ItemNumberLabel23.Text = "23"
        '
        'ItemNumberLabel24
        '
        Me.ItemNumberLabel24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel24.Font = New System.Drawing.Font("MS UI Gothic", 8.75!)
        Me.ItemNumberLabel24.Location = New System.Drawing.Point(256, 661)
        Me.ItemNumberLabel24.Name = "lblNo24"
        Me.ItemNumberLabel24.Size = New System.Drawing.Size(20, 10)
        Me.ItemNumberLabel24.TabIndex = 1038
        Me.ItemNumberLabel24.Text = "24"
        '
        'ItemNumberLabel26
        '
        Me.ItemNumberLabel26.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel26.Location = New System.Drawing.Point(656, 361)
        Me.ItemNumberLabel26.Name = "lblNo26"
        Me.ItemNumberLabel26.Size = New System.Drawing.Size(20, 12)
        Me.ItemNumberLabel26.TabIndex = 1037
        Me.ItemNumberLabel26.Text = "26"
        '
        'ItemNumberLabel20
        '
        Me.ItemNumberLabel20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel20.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel20.Location = New System.Drawing.Point(254, 539)
        Me.ItemNumberLabel20.Name = "lblNo20"
        Me.ItemNumberLabel20.Size = New System.Drawing.Size(20, 16)
        Me.ItemNumberLabel20.TabIndex = 1036
        Me.ItemNumberLabel20.Text = "⑳"
        '
        'ItemNumberLabel19
        '
        Me.ItemNumberLabel19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel19.Location = New System.Drawing.Point(254, 511)
        Me.ItemNumberLabel19.Name = "lblNo19"
        Me.ItemNumberLabel19.Size = New System.Drawing.Size(20, 16)
        Me.ItemNumberLabel19.TabIndex = 1035
        Me.ItemNumberLabel19.Text = "⑲"
        '
        'ItemNumberLabel18
        '
        Me.ItemNumberLabel18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.ItemNumberLabel18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel18.Location = New System.Drawing.Point(254, 479)
        Me.ItemNumberLabel18.Name = "lblNo18"
        Me.ItemNumberLabel18.Size = New System.Drawing.Size(20, 16)
        Me.ItemNumberLabel18.TabIndex = 1034
        Me.ItemNumberLabel18.Text = "⑱"
        '
        'lblNo17
        '
        Me.lblNo17.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo17.Location = New System.Drawing.Point(254, 449)
        Me.lblNo17.Name = "lblNo17"
        Me.lblNo17.Size = New System.Drawing.Size(20, 16)
        Me.lblNo17.TabIndex = 1033
        Me.lblNo17.Text = "⑰"
        '
        'lblNo13
        '
        Me.lblNo13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.Location = New System.Drawing.Point(254, 331)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.Size = New System.Drawing.Size(20, 16)
        Me.lblNo13.TabIndex = 1032
        Me.lblNo13.Text = "⑬"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(248, 321)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 359)
        Me.JalnorexLine25.TabIndex = 94
        Me.JalnorexLine25.TabStop = False
        '
        'lblHikazeiJunShiharaiChinshakuTotalMaru
        '
        Me.lblHikazeiJunShiharaiChinshakuTotalMaru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiJunShiharaiChinshakuTotalMaru.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblHikazeiJunShiharaiChinshakuTotalMaru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikazeiJunShiharaiChinshakuTotalMaru.Location = New System.Drawing.Point(228, 662)
        Me.lblHikazeiJunShiharaiChinshakuTotalMaru.Name = "lblHikazeiJunShiharaiChinshakuTotalMaru"
        Me.lblHikazeiJunShiharaiChinshakuTotalMaru.Size = New System.Drawing.Size(24, 16)
        Me.lblHikazeiJunShiharaiChinshakuTotalMaru.TabIndex = 1030
        Me.lblHikazeiJunShiharaiChinshakuTotalMaru.TabStop = False
        Me.lblHikazeiJunShiharaiChinshakuTotalMaru.Text = "○"
        Me.lblHikazeiJunShiharaiChinshakuTotalMaru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblHikazeiJunChi21
        '
        Me.lblHikazeiJunChi21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiJunChi21.Font = New System.Drawing.Font("MS UI Gothic", 8.0!)
        Me.lblHikazeiJunChi21.Location = New System.Drawing.Point(232, 665)
        Me.lblHikazeiJunChi21.Name = "lblHikazeiJunChi21"
        Me.lblHikazeiJunChi21.Size = New System.Drawing.Size(15, 12)
        Me.lblHikazeiJunChi21.TabIndex = 1031
        Me.lblHikazeiJunChi21.Text = "21"
        '
        'lblHikazeiJunTaishakuGoukei2
        '
        Me.lblHikazeiJunTaishakuGoukei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiJunTaishakuGoukei2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiJunTaishakuGoukei2.Location = New System.Drawing.Point(170, 662)
        Me.lblHikazeiJunTaishakuGoukei2.Name = "lblHikazeiJunTaishakuGoukei2"
        Me.lblHikazeiJunTaishakuGoukei2.Size = New System.Drawing.Size(74, 15)
        Me.lblHikazeiJunTaishakuGoukei2.TabIndex = 1029
        Me.lblHikazeiJunTaishakuGoukei2.Text = "⑮＋⑱＋"
        '
        'lblHikazeiJunRisiGoukei2
        '
        Me.lblHikazeiJunRisiGoukei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiJunRisiGoukei2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiJunRisiGoukei2.Location = New System.Drawing.Point(170, 635)
        Me.lblHikazeiJunRisiGoukei2.Name = "lblHikazeiJunRisiGoukei2"
        Me.lblHikazeiJunRisiGoukei2.Size = New System.Drawing.Size(83, 16)
        Me.lblHikazeiJunRisiGoukei2.TabIndex = 1028
        Me.lblHikazeiJunRisiGoukei2.Text = "⑭＋⑰＋⑳"
        '
        'lblHikazeiHoushuGoukei2
        '
        Me.lblHikazeiHoushuGoukei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiHoushuGoukei2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiHoushuGoukei2.Location = New System.Drawing.Point(170, 605)
        Me.lblHikazeiHoushuGoukei2.Name = "lblHikazeiHoushuGoukei2"
        Me.lblHikazeiHoushuGoukei2.Size = New System.Drawing.Size(83, 16)
        Me.lblHikazeiHoushuGoukei2.TabIndex = 1027
        Me.lblHikazeiHoushuGoukei2.Text = "⑬＋⑯＋⑲"
        '
        'lblHikazeiJunShiharaiChinshakuTotal
        '
        Me.lblHikazeiJunShiharaiChinshakuTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiJunShiharaiChinshakuTotal.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiJunShiharaiChinshakuTotal.Location = New System.Drawing.Point(44, 653)
        Me.lblHikazeiJunShiharaiChinshakuTotal.Name = "lblHikazeiJunShiharaiChinshakuTotal"
        Me.lblHikazeiJunShiharaiChinshakuTotal.Size = New System.Drawing.Size(100, 16)
        Me.lblHikazeiJunShiharaiChinshakuTotal.TabIndex = 1026
        Me.lblHikazeiJunShiharaiChinshakuTotal.Text = "純支払貸借料"
        '
        'lblHikazeiNoujiJunTaishaku
        '
        Me.lblHikazeiNoujiJunTaishaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiNoujiJunTaishaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiNoujiJunTaishaku.Location = New System.Drawing.Point(44, 569)
        Me.lblHikazeiNoujiJunTaishaku.Name = "lblHikazeiNoujiJunTaishaku"
        Me.lblHikazeiNoujiJunTaishaku.Size = New System.Drawing.Size(100, 16)
        Me.lblHikazeiNoujiJunTaishaku.TabIndex = 1025
        Me.lblHikazeiNoujiJunTaishaku.Text = "純支払賃借料"
        '
        'lblHikazeiJunShiharaiRishiTotal
        '
        Me.lblHikazeiJunShiharaiRishiTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiJunShiharaiRishiTotal.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiJunShiharaiRishiTotal.Location = New System.Drawing.Point(44, 624)
        Me.lblHikazeiJunShiharaiRishiTotal.Name = "lblHikazeiJunShiharaiRishiTotal"
        Me.lblHikazeiJunShiharaiRishiTotal.Size = New System.Drawing.Size(84, 16)
        Me.lblHikazeiJunShiharaiRishiTotal.TabIndex = 1024
        Me.lblHikazeiJunShiharaiRishiTotal.Text = "純支払利子"
        '
        'lblHikazeiNoujiJunRisi
        '
        Me.lblHikazeiNoujiJunRisi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiNoujiJunRisi.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiNoujiJunRisi.Location = New System.Drawing.Point(44, 539)
        Me.lblHikazeiNoujiJunRisi.Name = "lblHikazeiNoujiJunRisi"
        Me.lblHikazeiNoujiJunRisi.Size = New System.Drawing.Size(84, 16)
        Me.lblHikazeiNoujiJunRisi.TabIndex = 1023
        Me.lblHikazeiNoujiJunRisi.Text = "純支払利子"
        '
        'lblHikazeiKoubutsuJunTaishaku
        '
        Me.lblHikazeiKoubutsuJunTaishaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKoubutsuJunTaishaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiKoubutsuJunTaishaku.Location = New System.Drawing.Point(44, 479)
        Me.lblHikazeiKoubutsuJunTaishaku.Name = "lblHikazeiKoubutsuJunTaishaku"
        Me.lblHikazeiKoubutsuJunTaishaku.Size = New System.Drawing.Size(100, 16)
        Me.lblHikazeiKoubutsuJunTaishaku.TabIndex = 1022
        Me.lblHikazeiKoubutsuJunTaishaku.Text = "純支払貸借料"
        '
        'lblHikazeiKoubutsuJunRisi
        '
        Me.lblHikazeiKoubutsuJunRisi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKoubutsuJunRisi.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiKoubutsuJunRisi.Location = New System.Drawing.Point(44, 449)
        Me.lblHikazeiKoubutsuJunRisi.Name = "lblHikazeiKoubutsuJunRisi"
        Me.lblHikazeiKoubutsuJunRisi.Size = New System.Drawing.Size(84, 16)
        Me.lblHikazeiKoubutsuJunRisi.TabIndex = 1021
        Me.lblHikazeiKoubutsuJunRisi.Text = "純支払利子"
        '
        'lblHikazeiRinJunTaishaku
        '
        Me.lblHikazeiRinJunTaishaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiRinJunTaishaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiRinJunTaishaku.Location = New System.Drawing.Point(44, 389)
        Me.lblHikazeiRinJunTaishaku.Name = "lblHikazeiRinJunTaishaku"
        Me.lblHikazeiRinJunTaishaku.Size = New System.Drawing.Size(100, 16)
        Me.lblHikazeiRinJunTaishaku.TabIndex = 1020
        Me.lblHikazeiRinJunTaishaku.Text = "純支払賃借料"
        '
        'lblHikazeiRinJunRisi
        '
        Me.lblHikazeiRinJunRisi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiRinJunRisi.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiRinJunRisi.Location = New System.Drawing.Point(44, 359)
        Me.lblHikazeiRinJunRisi.Name = "lblHikazeiRinJunRisi"
        Me.lblHikazeiRinJunRisi.Size = New System.Drawing.Size(84, 16)
        Me.lblHikazeiRinJunRisi.TabIndex = 1019
        Me.lblHikazeiRinJunRisi.Text = "純支払利子"
        '
        'lblHikazeiHoshuKyuyoTotal
        '
        Me.lblHikazeiHoshuKyuyoTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiHoshuKyuyoTotal.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiHoshuKyuyoTotal.Location = New System.Drawing.Point(44, 594)
        Me.lblHikazeiHoshuKyuyoTotal.Name = "lblHikazeiHoshuKyuyoTotal"
        Me.lblHikazeiHoshuKyuyoTotal.Size = New System.Drawing.Size(84, 16)
        Me.lblHikazeiHoshuKyuyoTotal.TabIndex = 1018
        Me.lblHikazeiHoshuKyuyoTotal.Text = "報酬給与額"
        '
        'lblHikazeiNoujiHoushu
        '
        Me.lblHikazeiNoujiHoushu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiNoujiHoushu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiNoujiHoushu.Location = New System.Drawing.Point(44, 511)
        Me.lblHikazeiNoujiHoushu.Name = "lblHikazeiNoujiHoushu"
        Me.lblHikazeiNoujiHoushu.Size = New System.Drawing.Size(84, 16)
        Me.lblHikazeiNoujiHoushu.TabIndex = 1017
        Me.lblHikazeiNoujiHoushu.Text = "報酬給与額"
        '
        'lblHikazeiKoubutsuHoushu
        '
        Me.lblHikazeiKoubutsuHoushu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKoubutsuHoushu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiKoubutsuHoushu.Location = New System.Drawing.Point(44, 419)
        Me.lblHikazeiKoubutsuHoushu.Name = "lblHikazeiKoubutsuHoushu"
        Me.lblHikazeiKoubutsuHoushu.Size = New System.Drawing.Size(84, 16)
        Me.lblHikazeiKoubutsuHoushu.TabIndex = 1016
        Me.lblHikazeiKoubutsuHoushu.Text = "報酬給与額"
        '
        'lblHikazeiRinHoushu
        '
        Me.lblHikazeiRinHoushu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiRinHoushu.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiRinHoushu.Location = New System.Drawing.Point(44, 329)
        Me.lblHikazeiRinHoushu.Name = "lblHikazeiRinHoushu"
        Me.lblHikazeiRinHoushu.Size = New System.Drawing.Size(84, 16)
        Me.lblHikazeiRinHoushu.TabIndex = 1015
        Me.lblHikazeiRinHoushu.Text = "報酬給与額"
        '
        'lblKoubutsuHosyu6
        '
        Me.lblKoubutsuHosyu6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoubutsuHosyu6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKoubutsuHosyu6.Location = New System.Drawing.Point(420, 469)
        Me.lblKoubutsuHosyu6.Name = "lblKoubutsuHosyu6"
        Me.lblKoubutsuHosyu6.Size = New System.Drawing.Size(16, 74)
        Me.lblKoubutsuHosyu6.TabIndex = 1014
        Me.lblKoubutsuHosyu6.Text = "報酬給与額等"
        '
        'lblKoubutsuHosyu5
        '
        Me.lblKoubutsuHosyu5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoubutsuHosyu5.Font = New System.Drawing.Font("MS UI Gothic", 8.8!)
        Me.lblKoubutsuHosyu5.Location = New System.Drawing.Point(422, 455)
        Me.lblKoubutsuHosyu5.Name = "lblKoubutsuHosyu5"
        Me.lblKoubutsuHosyu5.Size = New System.Drawing.Size(12, 16)
        Me.lblKoubutsuHosyu5.TabIndex = 1013
        Me.lblKoubutsuHosyu5.Text = "る"
        '
        'lblKoubutsuHosyu4
        '
        Me.lblKoubutsuHosyu4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoubutsuHosyu4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKoubutsuHosyu4.Location = New System.Drawing.Point(420, 441)
        Me.lblKoubutsuHosyu4.Name = "lblKoubutsuHosyu4"
        Me.lblKoubutsuHosyu4.Size = New System.Drawing.Size(16, 12)
        Me.lblKoubutsuHosyu4.TabIndex = 1012
        Me.lblKoubutsuHosyu4.Text = "係"
        '
        'lblKoubutsuHosyu7
        '
        Me.lblKoubutsuHosyu7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoubutsuHosyu7.Font = New System.Drawing.Font("MS UI Gothic", 8.8!)
        Me.lblKoubutsuHosyu7.Location = New System.Drawing.Point(422, 427)
        Me.lblKoubutsuHosyu7.Name = "lblKoubutsuHosyu7"
        Me.lblKoubutsuHosyu7.Size = New System.Drawing.Size(16, 14)
        Me.lblKoubutsuHosyu7.TabIndex = 1011
        Me.lblKoubutsuHosyu7.Text = "に"
        '
        'lblKoubutsuHosyu3
        '
        Me.lblKoubutsuHosyu3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoubutsuHosyu3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKoubutsuHosyu3.Location = New System.Drawing.Point(420, 378)
        Me.lblKoubutsuHosyu3.Name = "lblKoubutsuHosyu3"
        Me.lblKoubutsuHosyu3.Size = New System.Drawing.Size(16, 48)
        Me.lblKoubutsuHosyu3.TabIndex = 1009
        Me.lblKoubutsuHosyu3.Text = "掘採事業"
        '
        'lblKoubutsuHosyu2
        '
        Me.lblKoubutsuHosyu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoubutsuHosyu2.Font = New System.Drawing.Font("MS UI Gothic", 8.8!)
        Me.lblKoubutsuHosyu2.Location = New System.Drawing.Point(421, 364)
        Me.lblKoubutsuHosyu2.Name = "lblKoubutsuHosyu2"
        Me.lblKoubutsuHosyu2.Size = New System.Drawing.Size(16, 14)
        Me.lblKoubutsuHosyu2.TabIndex = 1008
        Me.lblKoubutsuHosyu2.Text = "の"
        '
        'lblKoubutsuHosyu1
        '
        Me.lblKoubutsuHosyu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoubutsuHosyu1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKoubutsuHosyu1.Location = New System.Drawing.Point(420, 339)
        Me.lblKoubutsuHosyu1.Name = "lblKoubutsuHosyu1"
        Me.lblKoubutsuHosyu1.Size = New System.Drawing.Size(16, 26)
        Me.lblKoubutsuHosyu1.TabIndex = 1007
        Me.lblKoubutsuHosyu1.Text = "鉱物"
        '
        'lblHikazeiJigyo
        '
        Me.lblHikazeiJigyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiJigyo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblHikazeiJigyo.Location = New System.Drawing.Point(16, 599)
        Me.lblHikazeiJigyo.Name = "lblHikazeiJigyo"
        Me.lblHikazeiJigyo.Size = New System.Drawing.Size(16, 74)
        Me.lblHikazeiJigyo.TabIndex = 1006
        Me.lblHikazeiJigyo.Text = "非課税事業計"
        '
        'lblNoujiKumiai5
        '
        Me.lblNoujiKumiai5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNoujiKumiai5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblNoujiKumiai5.Location = New System.Drawing.Point(24, 549)
        Me.lblNoujiKumiai5.Name = "lblNoujiKumiai5"
        Me.lblNoujiKumiai5.Size = New System.Drawing.Size(16, 26)
        Me.lblNoujiKumiai5.TabIndex = 1005
        Me.lblNoujiKumiai5.Text = "農業"
        '
        'lblNoujiKumiai4
        '
        Me.lblNoujiKumiai4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNoujiKumiai4.Font = New System.Drawing.Font("MS UI Gothic", 8.8!)
        Me.lblNoujiKumiai4.Location = New System.Drawing.Point(26, 536)
        Me.lblNoujiKumiai4.Name = "lblNoujiKumiai4"
        Me.lblNoujiKumiai4.Size = New System.Drawing.Size(16, 11)
        Me.lblNoujiKumiai4.TabIndex = 1004
        Me.lblNoujiKumiai4.Text = "う"
        '
        'lblNoujiKumiai2
        '
        Me.lblNoujiKumiai2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNoujiKumiai2.Font = New System.Drawing.Font("MS UI Gothic", 8.8!)
        Me.lblNoujiKumiai2.Location = New System.Drawing.Point(25, 511)
        Me.lblNoujiKumiai2.Name = "lblNoujiKumiai2"
        Me.lblNoujiKumiai2.Size = New System.Drawing.Size(16, 11)
        Me.lblNoujiKumiai2.TabIndex = 1003
        Me.lblNoujiKumiai2.Text = "の"
        '
        'lblNoujiKumiai1
        '
        Me.lblNoujiKumiai1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNoujiKumiai1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoujiKumiai1.Location = New System.Drawing.Point(8, 511)
        Me.lblNoujiKumiai1.Name = "lblNoujiKumiai1"
        Me.lblNoujiKumiai1.Size = New System.Drawing.Size(16, 72)
        Me.lblNoujiKumiai1.TabIndex = 1002
        Me.lblNoujiKumiai1.Text = "農事組合法人"
        '
        'lblKouHo1
        '
        Me.lblKouHo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouHo1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouHo1.Location = New System.Drawing.Point(16, 415)
        Me.lblKouHo1.Name = "lblKouHo1"
        Me.lblKouHo1.Size = New System.Drawing.Size(16, 24)
        Me.lblKouHo1.TabIndex = 1001
        Me.lblKouHo1.Text = "鉱物"
        '
        'lblRinGyo2
        '
        Me.lblRinGyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRinGyo2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRinGyo2.Location = New System.Drawing.Point(16, 378)
        Me.lblRinGyo2.Name = "lblRinGyo2"
        Me.lblRinGyo2.Size = New System.Drawing.Size(16, 23)
        Me.lblRinGyo2.TabIndex = 1000
        Me.lblRinGyo2.Text = "業"
        '
        'lblRinGyo1
        '
        Me.lblRinGyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRinGyo1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRinGyo1.Location = New System.Drawing.Point(16, 339)
        Me.lblRinGyo1.Name = "lblRinGyo1"
        Me.lblRinGyo1.Size = New System.Drawing.Size(16, 16)
        Me.lblRinGyo1.TabIndex = 999
        Me.lblRinGyo1.Text = "林"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(443, 531)
        Me.JalnorexLine46.Name = "JalnorexLine46"
    End Sub
End Class
