Partial Class frmHtsB07x01
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'lblTokiSaigai1
        '
        appearance102.TextVAlignAsString = "Middle"
        Me.lblTokiSaigai1.Appearance = appearance102
        Me.lblTokiSaigai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiSaigai1.JustifyFull = True
        Me.lblTokiSaigai1.Location = New System.Drawing.Point(72, 657)
        Me.lblTokiSaigai1.Name = "lblTokiSaigai1"
        Me.lblTokiSaigai1.Size = New System.Drawing.Size(240, 16)
        Me.lblTokiSaigai1.TabIndex = 49
        Me.lblTokiSaigai1.Text = "災害損失欠損金額"
        '
        'lblTokiAoiro
        '
        appearance103.TextVAlignAsString = "Middle"
        Me.lblTokiAoiro.Appearance = appearance103
        Me.lblTokiAoiro.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiAoiro.JustifyFull = True
        Me.lblTokiAoiro.Location = New System.Drawing.Point(72, 617)
        Me.lblTokiAoiro.Name = "lblTokiAoiro"
        Me.lblTokiAoiro.Size = New System.Drawing.Size(240, 16)
        Me.lblTokiAoiro.TabIndex = 47
        Me.lblTokiAoiro.Text = "青色欠損金額"
        '
        'lblTokiKessonGaku1
        '
        appearance104.TextVAlignAsString = "Middle"
        Me.lblTokiKessonGaku1.Appearance = appearance104
        Me.lblTokiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKessonGaku1.JustifyFull = True
        Me.lblTokiKessonGaku1.Location = New System.Drawing.Point(40, 573)
        Me.lblTokiKessonGaku1.Name = "lblTokiKessonGaku1"
        Me.lblTokiKessonGaku1.Size = New System.Drawing.Size(272, 16)
        Me.lblTokiKessonGaku1.TabIndex = 43
        Me.lblTokiKessonGaku1.Text = "欠損金額"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine8.Location = New System.Drawing.Point(1, 124)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine8.TabIndex = 80
        Me.JalnorexLine8.TabStop = False
        '
        'lblYokukiKurikoshiGaku1
        '
        appearance105.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiGaku1.Appearance = appearance105
        Me.lblYokukiKurikoshiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiGaku1.JustifyFull = True
        Me.lblYokukiKurikoshiGaku1.Location = New System.Drawing.Point(672, 68)
        Me.lblYokukiKurikoshiGaku1.Name = "lblYokukiKurikoshiGaku1"
        Me.lblYokukiKurikoshiGaku1.Size = New System.Drawing.Size(144, 16)
        Me.lblYokukiKurikoshiGaku1.TabIndex = 35
        Me.lblYokukiKurikoshiGaku1.Text = "翌期繰越額"
        '
        'lblTokiKojoGaku1
        '
        appearance106.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGaku1.Appearance = appearance106
        Me.lblTokiKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGaku1.JustifyFull = True
        Me.lblTokiKojoGaku1.Location = New System.Drawing.Point(490, 57)
        Me.lblTokiKojoGaku1.Name = "lblTokiKojoGaku1"
        Me.lblTokiKojoGaku1.Size = New System.Drawing.Size(160, 16)
        Me.lblTokiKojoGaku1.TabIndex = 32
        Me.lblTokiKojoGaku1.Text = "当期控除額"
        '
        'lblKojoMisaiKessonKingaku
        '
        appearance107.TextVAlignAsString = "Middle"
        Me.lblKojoMisaiKessonKingaku.Appearance = appearance107
        Me.lblKojoMisaiKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMisaiKessonKingaku.JustifyFull = True
        Me.lblKojoMisaiKessonKingaku.Location = New System.Drawing.Point(336, 76)
        Me.lblKojoMisaiKessonKingaku.Name = "lblKojoMisaiKessonKingaku"
        Me.lblKojoMisaiKessonKingaku.Size = New System.Drawing.Size(144, 16)
        Me.lblKojoMisaiKessonKingaku.TabIndex = 31
        Me.lblKojoMisaiKessonKingaku.Text = "控除未済欠損金額"
        '
        'lblKbn
        '
        appearance108.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = appearance108
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.JustifyFull = True
        Me.lblKbn.Location = New System.Drawing.Point(184, 84)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(112, 16)
        Me.lblKbn.TabIndex = 30
        Me.lblKbn.Text = "区分"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine33.Location = New System.Drawing.Point(1, 685)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine33.TabIndex = 107
        Me.JalnorexLine33.TabStop = False
        '
        'lblKei
        '
        appearance109.TextVAlignAsString = "Middle"
        Me.lblKei.Appearance = appearance109
        Me.lblKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei.JustifyFull = True
        Me.lblKei.Location = New System.Drawing.Point(152, 537)
        Me.lblKei.Name = "lblKei"
        Me.lblKei.Size = New System.Drawing.Size(32, 16)
        Me.lblKei.TabIndex = 41
        Me.lblKei.Text = "計"
        '
        'lblYokukiKurikoshiGaku2
        '
        appearance110.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiGaku2.Appearance = appearance110
        Me.lblYokukiKurikoshiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblYokukiKurikoshiGaku2.JustifyFull = True
        Me.lblYokukiKurikoshiGaku2.Location = New System.Drawing.Point(664, 88)
        Me.lblYokukiKurikoshiGaku2.Name = "lblYokukiKurikoshiGaku2"
        Me.lblYokukiKurikoshiGaku2.Size = New System.Drawing.Size(160, 16)
        Me.lblYokukiKurikoshiGaku2.TabIndex = 36
        Me.lblYokukiKurikoshiGaku2.Text = "((3)-(4))又は(別表七（四）「15」)"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(64, 605)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine30.TabIndex = 105
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(32, 565)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 120)
        Me.JalnorexLine29.TabIndex = 103
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine28.Location = New System.Drawing.Point(32, 605)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(792, 1)
        Me.JalnorexLine28.TabIndex = 104
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine24.Location = New System.Drawing.Point(1, 565)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine24.TabIndex = 102
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine31.LineWidth = 2
        Me.JalnorexLine31.Location = New System.Drawing.Point(1, 1293)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine31.TabIndex = 118
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 1294)
        Me.JalnorexLine2.TabIndex = 93
        Me.JalnorexLine2.TabStop = False
        '
        'lblTokibun
        '
        Me.lblTokibun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblTokibun.Location = New System.Drawing.Point(8, 589)
        Me.lblTokibun.Name = "lblTokibun"
        Me.lblTokibun.Size = New System.Drawing.Size(18, 76)
        Me.lblTokibun.TabIndex = 42
        Me.lblTokibun.Text = "当 期 分"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine1.TabIndex = 40
        Me.JalnorexLine1.TabStop = False
        '
        'lblJigyoNendo
        '
        appearance111.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo.Appearance = appearance111
        Me.lblJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendo.JustifyFull = True
        Me.lblJigyoNendo.Location = New System.Drawing.Point(24, 84)
        Me.lblJigyoNendo.Name = "lblJigyoNendo"
        Me.lblJigyoNendo.Size = New System.Drawing.Size(112, 16)
        Me.lblJigyoNendo.TabIndex = 29
        Me.lblJigyoNendo.Text = "事業年度"
        '
        'lblYokukiKurikoshiGakuNo
        '
        appearance112.TextHAlignAsString = "Center"
        appearance112.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiGakuNo.Appearance = appearance112
        Me.lblYokukiKurikoshiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokukiKurikoshiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiGakuNo.Location = New System.Drawing.Point(736, 106)
        Me.lblYokukiKurikoshiGakuNo.Name = "lblYokukiKurikoshiGakuNo"
        Me.lblYokukiKurikoshiGakuNo.Size = New System.Drawing.Size(18, 24)
        Me.lblYokukiKurikoshiGakuNo.TabIndex = 39
        Me.lblYokukiKurikoshiGakuNo.Text = "5"
        '
        'lblTokiKojoGakuNo
        '
        appearance113.TextHAlignAsString = "Center"
        appearance113.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGakuNo.Appearance = appearance113
        Me.lblTokiKojoGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGakuNo.Location = New System.Drawing.Point(560, 106)
        Me.lblTokiKojoGakuNo.Name = "lblTokiKojoGakuNo"
        Me.lblTokiKojoGakuNo.Size = New System.Drawing.Size(18, 24)
        Me.lblTokiKojoGakuNo.TabIndex = 38
        Me.lblTokiKojoGakuNo.Text = "4"
        '
        'lblKojoMisaiKessonKingakuNo
        '
        appearance114.TextHAlignAsString = "Center"
        appearance114.TextVAlignAsString = "Middle"
        Me.lblKojoMisaiKessonKingakuNo.Appearance = appearance114
        Me.lblKojoMisaiKessonKingakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoMisaiKessonKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMisaiKessonKingakuNo.Location = New System.Drawing.Point(400, 106)
        Me.lblKojoMisaiKessonKingakuNo.Name = "lblKojoMisaiKessonKingakuNo"
        Me.lblKojoMisaiKessonKingakuNo.Size = New System.Drawing.Size(18, 24)
        Me.lblKojoMisaiKessonKingakuNo.TabIndex = 37
        Me.lblKojoMisaiKessonKingakuNo.Text = "3"
        '
        'lblNoMaru1
        '
        appearance115.TextHAlignAsString = "Center"
        appearance115.TextVAlignAsString = "Middle"
        Me.lblNoMaru1.Appearance = appearance115
        Me.lblNoMaru1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNoMaru1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoMaru1.Location = New System.Drawing.Point(393, 835)
        Me.lblNoMaru1.Name = "lblNoMaru1"
        Me.lblNoMaru1.Size = New System.Drawing.Size(18, 24)
        Me.lblNoMaru1.TabIndex = 60
        Me.lblNoMaru1.Text = "①"
        '
        'lblNoMaru2
        '
        appearance116.TextHAlignAsString = "Center"
        appearance116.TextVAlignAsString = "Middle"
        Me.lblNoMaru2.Appearance = appearance116
        Me.lblNoMaru2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNoMaru2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoMaru2.Location = New System.Drawing.Point(569, 835)
        Me.lblNoMaru2.Name = "lblNoMaru2"
        Me.lblNoMaru2.Size = New System.Drawing.Size(18, 24)
        Me.lblNoMaru2.TabIndex = 63
        Me.lblNoMaru2.Text = "②"
        '
        'lblNoMaru3
        '
        appearance117.TextHAlignAsString = "Center"
        appearance117.TextVAlignAsString = "Middle"
        Me.lblNoMaru3.Appearance = appearance117
        Me.lblNoMaru3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNoMaru3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoMaru3.Location = New System.Drawing.Point(737, 835)
        Me.lblNoMaru3.Name = "lblNoMaru3"
        Me.lblNoMaru3.Size = New System.Drawing.Size(18, 24)
        Me.lblNoMaru3.TabIndex = 66
        Me.lblNoMaru3.Text = "③"
        '
        'lblTokiKessonNo
        '
        appearance118.TextHAlignAsString = "Center"
        appearance118.TextVAlignAsString = "Middle"
        Me.lblTokiKessonNo.Appearance = appearance118
        Me.lblTokiKessonNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiKessonNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKessonNo.Location = New System.Drawing.Point(305, 862)
        Me.lblTokiKessonNo.Name = "lblTokiKessonNo"
        Me.lblTokiKessonNo.Size = New System.Drawing.Size(18, 24)
        Me.lblTokiKessonNo.TabIndex = 70
        Me.lblTokiKessonNo.Text = "6"
        '
        'lblKurikoshiKojoSonshitsuNo
        '
        appearance119.TextHAlignAsString = "Center"
        appearance119.TextVAlignAsString = "Middle"
        Me.lblKurikoshiKojoSonshitsuNo.Appearance = appearance119
        Me.lblKurikoshiKojoSonshitsuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKurikoshiKojoSonshitsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKojoSonshitsuNo.Location = New System.Drawing.Point(305, 1262)
        Me.lblKurikoshiKojoSonshitsuNo.Name = "lblKurikoshiKojoSonshitsuNo"
        Me.lblKurikoshiKojoSonshitsuNo.Size = New System.Drawing.Size(18, 24)
        Me.lblKurikoshiKojoSonshitsuNo.TabIndex = 89
        Me.lblKurikoshiKojoSonshitsuNo.Text = "16"
        '
        'lblSaigaiShisa2
        '
        appearance120.TextVAlignAsString = "Middle"
        Me.lblSaigaiShisa2.Appearance = appearance120
        Me.lblSaigaiShisa2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiShisa2.JustifyFull = True
        Me.lblSaigaiShisa2.Location = New System.Drawing.Point(495, 809)
        Me.lblSaigaiShisa2.Name = "lblSaigaiShisa2"
        Me.lblSaigaiShisa2.Size = New System.Drawing.Size(160, 16)
        Me.lblSaigaiShisa2.TabIndex = 61
        Me.lblSaigaiShisa2.Text = "固定資産"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine47.Location = New System.Drawing.Point(656, 565)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(168, 40)
        Me.JalnorexLine47.TabIndex = 50
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine51.Location = New System.Drawing.Point(321, 853)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(168, 40)
        Me.JalnorexLine51.TabIndex = 71
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine52.Location = New System.Drawing.Point(489, 853)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(168, 40)
        Me.JalnorexLine52.TabIndex = 72
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine53.Location = New System.Drawing.Point(321, 1253)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(168, 40)
        Me.JalnorexLine53.TabIndex = 90
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine54.Location = New System.Drawing.Point(489, 1253)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(168, 40)
        Me.JalnorexLine54.TabIndex = 91
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine13.Location = New System.Drawing.Point(319, 685)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(170, 40)
        Me.JalnorexLine13.TabIndex = 53
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine15.Location = New System.Drawing.Point(487, 685)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(170, 40)
        Me.JalnorexLine15.TabIndex = 54
        Me.JalnorexLine15.TabStop = False
        '
        'lblSaigaiShisan3_2
        '
        appearance121.TextVAlignAsString = "Middle"
        Me.lblSaigaiShisan3_2.Appearance = appearance121
        Me.lblSaigaiShisan3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiShisan3_2.JustifyFull = True
        Me.lblSaigaiShisan3_2.Location = New System.Drawing.Point(721, 825)
        Me.lblSaigaiShisan3_2.Name = "lblSaigaiShisan3_2"
        Me.lblSaigaiShisan3_2.Size = New System.Drawing.Size(56, 16)
        Me.lblSaigaiShisan3_2.TabIndex = 65
        Me.lblSaigaiShisan3_2.Text = "① + ②"
        '
        'lblKojoMaeShotokuKingaku1
        '
        appearance122.TextVAlignAsString = "Middle"
        Me.lblKojoMaeShotokuKingaku1.Appearance = appearance122
        Me.lblKojoMaeShotokuKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoMaeShotokuKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMaeShotokuKingaku1.JustifyFull = True
        Me.lblKojoMaeShotokuKingaku1.Location = New System.Drawing.Point(8, 15)
        Me.lblKojoMaeShotokuKingaku1.Name = "lblKojoMaeShotokuKingaku1"
        Me.lblKojoMaeShotokuKingaku1.Size = New System.Drawing.Size(200, 16)
        Me.lblKojoMaeShotokuKingaku1.TabIndex = 30
        Me.lblKojoMaeShotokuKingaku1.Text = "控除前所得金額"
        '
        'lblKojoMaeShotokuKingaku2
        '
        appearance123.TextVAlignAsString = "Middle"
        Me.lblKojoMaeShotokuKingaku2.Appearance = appearance123
        Me.lblKojoMaeShotokuKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMaeShotokuKingaku2.JustifyFull = True
        Me.lblKojoMaeShotokuKingaku2.Location = New System.Drawing.Point(44, 33)
        Me.lblKojoMaeShotokuKingaku2.Name = "lblKojoMaeShotokuKingaku2"
        Me.lblKojoMaeShotokuKingaku2.Size = New System.Drawing.Size(128, 16)
        Me.lblKojoMaeShotokuKingaku2.TabIndex = 162
        Me.lblKojoMaeShotokuKingaku2.Text = "（別表四「43の①」）"
        '
        'lblKojoMaeShotokuKingaku3
        '
        appearance124.TextVAlignAsString = "Middle"
        Me.lblKojoMaeShotokuKingaku3.Appearance = appearance124
        Me.lblKojoMaeShotokuKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMaeShotokuKingaku3.JustifyFull = True
        Me.lblKojoMaeShotokuKingaku3.Location = New System.Drawing.Point(8, 40)
        Me.lblKojoMaeShotokuKingaku3.Name = "lblKojoMaeShotokuKingaku3"
        Me.lblKojoMaeShotokuKingaku3.Size = New System.Drawing.Size(55, 16)
        Me.lblKojoMaeShotokuKingaku3.TabIndex = 163
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(216, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine21.TabIndex = 166
        Me.JalnorexLine21.TabStop = False
        '
        'lblKojoMaeShotokuKingakuNo
        '
        appearance125.TextHAlignAsString = "Center"
        appearance125.TextVAlignAsString = "Middle"
        Me.lblKojoMaeShotokuKingakuNo.Appearance = appearance125
        Me.lblKojoMaeShotokuKingakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoMaeShotokuKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMaeShotokuKingakuNo.Location = New System.Drawing.Point(216, 18)
        Me.lblKojoMaeShotokuKingakuNo.Name = "lblKojoMaeShotokuKingakuNo"
        Me.lblKojoMaeShotokuKingakuNo.Size = New System.Drawing.Size(18, 24)
        Me.lblKojoMaeShotokuKingakuNo.TabIndex = 165
        Me.lblKojoMaeShotokuKingakuNo.Text = "1"
        '
        'txtKojoMaeShotokuKingaku
        '
        Me.txtKojoMaeShotokuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoMaeShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoMaeShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoMaeShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoMaeShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMaeShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoMaeShotokuKingaku.Location = New System.Drawing.Point(248, 18)
        Me.txtKojoMaeShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoMaeShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoMaeShotokuKingaku.Name = "txtKojoMaeShotokuKingaku"
        Me.txtKojoMaeShotokuKingaku.ReadOnly = True
        Me.txtKojoMaeShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoMaeShotokuKingaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKojoMaeShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMaeShotokuKingaku.TabIndex = 0
        Me.txtKojoMaeShotokuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoMaeShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoMaeShotokuKingaku.Value = Nothing
        '
        'lblYen1
        '
        appearance126.TextHAlignAsString = "Center"
        appearance126.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = appearance126
        Me.lblYen1.AutoSize = True
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(392, 8)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(15, 12)
        Me.lblYen1.TabIndex = 168
        Me.lblYen1.Text = "円"
        '
        'lblYen2
        '
        appearance127.TextHAlignAsString = "Center"
        appearance127.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = appearance127
        Me.lblYen2.AutoSize = True
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(808, 8)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(15, 12)
        Me.lblYen2.TabIndex = 175
        Me.lblYen2.Text = "円"
        '
        'txtShotokuKojoGendoGaku
        '
        Me.txtShotokuKojoGendoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKojoGendoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKojoGendoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuKojoGendoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKojoGendoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKojoGendoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuKojoGendoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKojoGendoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKojoGendoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKojoGendoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKojoGendoGaku.Location = New System.Drawing.Point(664, 18)
        Me.txtShotokuKojoGendoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKojoGendoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKojoGendoGaku.Name = "txtShotokuKojoGendoGaku"
        Me.txtShotokuKojoGendoGaku.ReadOnly = True
        Me.txtShotokuKojoGendoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuKojoGendoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuKojoGendoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKojoGendoGaku.TabIndex = 2
        Me.txtShotokuKojoGendoGaku.TabStop = False
        Me.txtShotokuKojoGendoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShotokuKojoGendoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShotokuKojoGendoGaku.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(648, 0)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine25.TabIndex = 173
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(632, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine26.TabIndex = 172
        Me.JalnorexLine26.TabStop = False
        '
        'lblShotokuKojoGendoGaku3
        '
        appearance128.TextVAlignAsString = "Middle"
        Me.lblShotokuKojoGendoGaku3.Appearance = appearance128
        Me.lblShotokuKojoGendoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojoGendoGaku3.JustifyFull = True
        Me.lblShotokuKojoGendoGaku3.Location = New System.Drawing.Point(520, 42)
        Me.lblShotokuKojoGendoGaku3.Name = "lblShotokuKojoGendoGaku3"
        Me.lblShotokuKojoGendoGaku3.Size = New System.Drawing.Size(24, 16)
        Me.lblShotokuKojoGendoGaku3.TabIndex = 176
        Me.lblShotokuKojoGendoGaku3.Text = "100"
        '
        'lblShotokuKojoGendoGaku2
        '
        appearance129.TextVAlignAsString = "Middle"
        Me.lblShotokuKojoGendoGaku2.Appearance = appearance129
        Me.lblShotokuKojoGendoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojoGendoGaku2.JustifyFull = True
        Me.lblShotokuKojoGendoGaku2.Location = New System.Drawing.Point(456, 37)
        Me.lblShotokuKojoGendoGaku2.Name = "lblShotokuKojoGendoGaku2"
        Me.lblShotokuKojoGendoGaku2.Size = New System.Drawing.Size(40, 16)
        Me.lblShotokuKojoGendoGaku2.TabIndex = 177
        Me.lblShotokuKojoGendoGaku2.Text = "（1）×"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(408, 0)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine23.TabIndex = 169
    End Sub

End Class
