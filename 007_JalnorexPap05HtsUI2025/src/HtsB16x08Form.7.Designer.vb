Partial Public Class frmHtsB16x08
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtRenketsuJigyoNendo1
        '
        Me.txtRenketsuJigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtRenketsuJigyoNendo1.Location = New System.Drawing.Point(164, 43)
        Me.txtRenketsuJigyoNendo1.Month = 0
        Me.txtRenketsuJigyoNendo1.Name = "txtRenketsuJigyoNendo1"
        Me.txtRenketsuJigyoNendo1.Size = New System.Drawing.Size(104, 20)
        Me.txtRenketsuJigyoNendo1.TabIndex = 2
        Me.txtRenketsuJigyoNendo1.Value = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo1.Year = 0
        '
        'txtJigyoNendo1
        '
        Me.txtJigyoNendo1.ButtonWidth = 10
        Me.txtJigyoNendo1.Day = 0
        Me.txtJigyoNendo1.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo1.Era = "令和"
        Me.txtJigyoNendo1.EraNumber = 5
        Me.txtJigyoNendo1.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo1.EraSetting = True
        Me.txtJigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendo1.Location = New System.Drawing.Point(164, 19)
        Me.txtJigyoNendo1.Month = 0
        Me.txtJigyoNendo1.Name = "txtJigyoNendo1"
        Me.txtJigyoNendo1.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendo1.TabIndex = 1
        Me.txtJigyoNendo1.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo1.Year = 0
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 728)
        Me.JalnorexLine2.TabIndex = 1179
        Me.JalnorexLine2.TabStop = False
        '
        'lblTogetsuTukisu4
        '
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblTogetsuTukisu4.Appearance = Appearance44
        Me.lblTogetsuTukisu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTogetsuTukisu4.JustifyFull = True
        Me.lblTogetsuTukisu4.JustifyPaddingLeft = 1
        Me.lblTogetsuTukisu4.JustifyPaddingRight = 1
        Me.lblTogetsuTukisu4.Location = New System.Drawing.Point(0, 202)
        Me.lblTogetsuTukisu4.Name = "lblTogetsuTukisu4"
        Me.lblTogetsuTukisu4.Size = New System.Drawing.Size(147, 16)
        Me.lblTogetsuTukisu4.TabIndex = 1587
        Me.lblTogetsuTukisu4.Text = "当該事業年度の月数)"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine18.Location = New System.Drawing.Point(24, 368)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 360)
        Me.JalnorexLine18.TabIndex = 1565
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(80, 270)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(16, 1)
        Me.JalnorexLine21.TabIndex = 1593
        Me.JalnorexLine21.TabStop = False
        '
        'lblTokibunSonkinSannyuGendoKake
        '
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblTokibunSonkinSannyuGendoKake.Appearance = Appearance51
        Me.lblTokibunSonkinSannyuGendoKake.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokibunSonkinSannyuGendoKake.JustifyFull = True
        Me.lblTokibunSonkinSannyuGendoKake.Location = New System.Drawing.Point(57, 264)
        Me.lblTokibunSonkinSannyuGendoKake.Name = "lblTokibunSonkinSannyuGendoKake"
        Me.lblTokibunSonkinSannyuGendoKake.Size = New System.Drawing.Size(15, 16)
        Me.lblTokibunSonkinSannyuGendoKake.TabIndex = 1592
        Me.lblTokibunSonkinSannyuGendoKake.Text = "×"
        '
        'lblTokibunSonkinSannyuGendo4
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblTokibunSonkinSannyuGendo4.Appearance = Appearance41
        Me.lblTokibunSonkinSannyuGendo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokibunSonkinSannyuGendo4.JustifyFull = True
        Me.lblTokibunSonkinSannyuGendo4.Location = New System.Drawing.Point(80, 272)
        Me.lblTokibunSonkinSannyuGendo4.Name = "lblTokibunSonkinSannyuGendo4"
        Me.lblTokibunSonkinSannyuGendo4.Size = New System.Drawing.Size(16, 16)
        Me.lblTokibunSonkinSannyuGendo4.TabIndex = 1591
        Me.lblTokibunSonkinSannyuGendo4.Text = "36"
        '
        'lblTokibunSonkinSannyuGendo3
        '
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblTokibunSonkinSannyuGendo3.Appearance = Appearance57
        Me.lblTokibunSonkinSannyuGendo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokibunSonkinSannyuGendo3.JustifyFull = True
        Me.lblTokibunSonkinSannyuGendo3.Location = New System.Drawing.Point(77, 251)
        Me.lblTokibunSonkinSannyuGendo3.Name = "lblTokibunSonkinSannyuGendo3"
        Me.lblTokibunSonkinSannyuGendo3.Size = New System.Drawing.Size(24, 24)
        Me.lblTokibunSonkinSannyuGendo3.TabIndex = 1590
        Me.lblTokibunSonkinSannyuGendo3.Text = "(3)"
        '
        'lblTokibunSonkinSannyuGendo2
        '
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblTokibunSonkinSannyuGendo2.Appearance = Appearance58
        Me.lblTokibunSonkinSannyuGendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokibunSonkinSannyuGendo2.JustifyFull = True
        Me.lblTokibunSonkinSannyuGendo2.Location = New System.Drawing.Point(32, 264)
        Me.lblTokibunSonkinSannyuGendo2.Name = "lblTokibunSonkinSannyuGendo2"
        Me.lblTokibunSonkinSannyuGendo2.Size = New System.Drawing.Size(24, 16)
        Me.lblTokibunSonkinSannyuGendo2.TabIndex = 1589
        Me.lblTokibunSonkinSannyuGendo2.Text = "(2)"
        '
        'lblTogetsuTukisu3
        '
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblTogetsuTukisu3.Appearance = Appearance48
        Me.lblTogetsuTukisu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTogetsuTukisu3.JustifyFull = True
        Me.lblTogetsuTukisu3.JustifyPaddingLeft = 1
        Me.lblTogetsuTukisu3.JustifyPaddingRight = 1
        Me.lblTogetsuTukisu3.Location = New System.Drawing.Point(0, 188)
        Me.lblTogetsuTukisu3.Name = "lblTogetsuTukisu3"
        Me.lblTogetsuTukisu3.Size = New System.Drawing.Size(147, 16)
        Me.lblTogetsuTukisu3.TabIndex = 1588
        Me.lblTogetsuTukisu3.Text = "中間申告の場合は、"
        '
        'lblZenkiShokyakuTuki1
        '
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblZenkiShokyakuTuki1.Appearance = Appearance61
        Me.lblZenkiShokyakuTuki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblZenkiShokyakuTuki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiShokyakuTuki1.JustifyFull = True
        Me.lblZenkiShokyakuTuki1.Location = New System.Drawing.Point(8, 797)
        Me.lblZenkiShokyakuTuki1.Name = "lblZenkiShokyakuTuki1"
        Me.lblZenkiShokyakuTuki1.Size = New System.Drawing.Size(148, 16)
        Me.lblZenkiShokyakuTuki1.TabIndex = 1586
        Me.lblZenkiShokyakuTuki1.Text = "前期までに償却した月数"
        '
        'lblZenkiShokyakuGaku1
        '
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblZenkiShokyakuGaku1.Appearance = Appearance60
        Me.lblZenkiShokyakuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblZenkiShokyakuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiShokyakuGaku1.JustifyFull = True
        Me.lblZenkiShokyakuGaku1.Location = New System.Drawing.Point(8, 759)
        Me.lblZenkiShokyakuGaku1.Name = "lblZenkiShokyakuGaku1"
        Me.lblZenkiShokyakuGaku1.Size = New System.Drawing.Size(148, 24)
        Me.lblZenkiShokyakuGaku1.TabIndex = 1585
        Me.lblZenkiShokyakuGaku1.Text = "前期までに償却した額"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 512)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine14.TabIndex = 1438
        Me.JalnorexLine14.TabStop = False
        '
        'lblSonkinSannyuGendoChokaGaku
        '
        Me.lblSonkinSannyuGendoChokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblSonkinSannyuGendoChokaGaku.Location = New System.Drawing.Point(4, 544)
        Me.lblSonkinSannyuGendoChokaGaku.Name = "lblSonkinSannyuGendoChokaGaku"
        Me.lblSonkinSannyuGendoChokaGaku.Size = New System.Drawing.Size(16, 144)
        Me.lblSonkinSannyuGendoChokaGaku.TabIndex = 1584
        Me.lblSonkinSannyuGendoChokaGaku.Text = "損金算入限度超過額"
        '
        'lblSashihiki
        '
        Me.lblSashihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblSashihiki.Location = New System.Drawing.Point(4, 424)
        Me.lblSashihiki.Name = "lblSashihiki"
        Me.lblSashihiki.Size = New System.Drawing.Size(16, 40)
        Me.lblSashihiki.TabIndex = 1583
        Me.lblSashihiki.Text = "差引"
        '
        'lblYokuKiKurikoshiGaku2
        '
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblYokuKiKurikoshiGaku2.Appearance = Appearance66
        Me.lblYokuKiKurikoshiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuKiKurikoshiGaku2.JustifyFull = True
        Me.lblYokuKiKurikoshiGaku2.Location = New System.Drawing.Point(41, 697)
        Me.lblYokuKiKurikoshiGaku2.Name = "lblYokuKiKurikoshiGaku2"
        Me.lblYokuKiKurikoshiGaku2.Size = New System.Drawing.Size(88, 16)
        Me.lblYokuKiKurikoshiGaku2.TabIndex = 1582
        Me.lblYokuKiKurikoshiGaku2.Text = "(7)+(8)-(9)"
        '
        'lblYokuKiKurikoshiGaku1
        '
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblYokuKiKurikoshiGaku1.Appearance = Appearance70
        Me.lblYokuKiKurikoshiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuKiKurikoshiGaku1.JustifyFull = True
        Me.lblYokuKiKurikoshiGaku1.Location = New System.Drawing.Point(33, 674)
        Me.lblYokuKiKurikoshiGaku1.Name = "lblYokuKiKurikoshiGaku1"
        Me.lblYokuKiKurikoshiGaku1.Size = New System.Drawing.Size(104, 16)
        Me.lblYokuKiKurikoshiGaku1.TabIndex = 1581
        Me.lblYokuKiKurikoshiGaku1.Text = "翌期への繰越額"
        '
        'lblTokiSonkinNinyoGaku2
        '
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblTokiSonkinNinyoGaku2.Appearance = Appearance67
        Me.lblTokiSonkinNinyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiSonkinNinyoGaku2.JustifyFull = True
        Me.lblTokiSonkinNinyoGaku2.Location = New System.Drawing.Point(29, 624)
        Me.lblTokiSonkinNinyoGaku2.Name = "lblTokiSonkinNinyoGaku2"
        Me.lblTokiSonkinNinyoGaku2.Size = New System.Drawing.Size(112, 16)
        Me.lblTokiSonkinNinyoGaku2.TabIndex = 1580
        Me.lblTokiSonkinNinyoGaku2.Text = "((6)と(8)のうち少ない金額)"
        '
        'lblTokiSonkinNinyoGaku1
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblTokiSonkinNinyoGaku1.Appearance = Appearance24
        Me.lblTokiSonkinNinyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiSonkinNinyoGaku1.JustifyFull = True
        Me.lblTokiSonkinNinyoGaku1.Location = New System.Drawing.Point(27, 600)
        Me.lblTokiSonkinNinyoGaku1.Name = "lblTokiSonkinNinyoGaku1"
        Me.lblTokiSonkinNinyoGaku1.Size = New System.Drawing.Size(118, 16)
        Me.lblTokiSonkinNinyoGaku1.TabIndex = 1579
        Me.lblTokiSonkinNinyoGaku1.Text = "同上のうち当期損金認容額"
        '
        'lblZenkiKurikoshi1
        '
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshi1.Appearance = Appearance90
        Me.lblZenkiKurikoshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshi1.JustifyFull = True
        Me.lblZenkiKurikoshi1.Location = New System.Drawing.Point(36, 541)
        Me.lblZenkiKurikoshi1.Name = "lblZenkiKurikoshi1"
        Me.lblZenkiKurikoshi1.Size = New System.Drawing.Size(98, 16)
        Me.lblZenkiKurikoshi1.TabIndex = 1577
        Me.lblZenkiKurikoshi1.Text = "前期からの繰越額"
        '
        'lblSonkinSannyuGendoChokaGaku2
        '
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblSonkinSannyuGendoChokaGaku2.Appearance = Appearance91
        Me.lblSonkinSannyuGendoChokaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinSannyuGendoChokaGaku2.JustifyFull = True
        Me.lblSonkinSannyuGendoChokaGaku2.Location = New System.Drawing.Point(51, 480)
        Me.lblSonkinSannyuGendoChokaGaku2.Name = "lblSonkinSannyuGendoChokaGaku2"
        Me.lblSonkinSannyuGendoChokaGaku2.Size = New System.Drawing.Size(64, 16)
        Me.lblSonkinSannyuGendoChokaGaku2.TabIndex = 1576
        Me.lblSonkinSannyuGendoChokaGaku2.Text = "(5)-(4)"
        '
        'lblSonkinSannyuGendoChokaGaku1
        '
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblSonkinSannyuGendoChokaGaku1.Appearance = Appearance54
        Me.lblSonkinSannyuGendoChokaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinSannyuGendoChokaGaku1.JustifyFull = True
        Me.lblSonkinSannyuGendoChokaGaku1.Location = New System.Drawing.Point(36, 456)
        Me.lblSonkinSannyuGendoChokaGaku1.Name = "lblSonkinSannyuGendoChokaGaku1"
        Me.lblSonkinSannyuGendoChokaGaku1.Size = New System.Drawing.Size(96, 16)
        Me.lblSonkinSannyuGendoChokaGaku1.TabIndex = 1575
        Me.lblSonkinSannyuGendoChokaGaku1.Text = "損金算入限度超過額"
        '
        'lblSonkinSannyuFusokuGak2
        '
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblSonkinSannyuFusokuGak2.Appearance = Appearance55
        Me.lblSonkinSannyuFusokuGak2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinSannyuFusokuGak2.JustifyFull = True
        Me.lblSonkinSannyuFusokuGak2.Location = New System.Drawing.Point(51, 408)
        Me.lblSonkinSannyuFusokuGak2.Name = "lblSonkinSannyuFusokuGak2"
        Me.lblSonkinSannyuFusokuGak2.Size = New System.Drawing.Size(64, 16)
        Me.lblSonkinSannyuFusokuGak2.TabIndex = 1574
        Me.lblSonkinSannyuFusokuGak2.Text = "(4)-(5)"
        '
        'lblSonkinSannyuFusokuGaku1
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblSonkinSannyuFusokuGaku1.Appearance = Appearance39
        Me.lblSonkinSannyuFusokuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinSannyuFusokuGaku1.JustifyFull = True
        Me.lblSonkinSannyuFusokuGaku1.Location = New System.Drawing.Point(36, 384)
        Me.lblSonkinSannyuFusokuGaku1.Name = "lblSonkinSannyuFusokuGaku1"
        Me.lblSonkinSannyuFusokuGaku1.Size = New System.Drawing.Size(96, 16)
        Me.lblSonkinSannyuFusokuGaku1.TabIndex = 1573
        Me.lblSonkinSannyuFusokuGaku1.Text = "損金算入不足額"
        '
        'lblTokibunSonkinKeiriGaku1
        '
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblTokibunSonkinKeiriGaku1.Appearance = Appearance59
        Me.lblTokibunSonkinKeiriGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokibunSonkinKeiriGaku1.JustifyFull = True
        Me.lblTokibunSonkinKeiriGaku1.Location = New System.Drawing.Point(9, 324)
        Me.lblTokibunSonkinKeiriGaku1.Name = "lblTokibunSonkinKeiriGaku1"
        Me.lblTokibunSonkinKeiriGaku1.Size = New System.Drawing.Size(128, 16)
        Me.lblTokibunSonkinKeiriGaku1.TabIndex = 1572
        Me.lblTokibunSonkinKeiriGaku1.Text = "当期損金経理額"
        '
        'lblTokibunSonkinSannyuGendo1
        '
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblTokibunSonkinSannyuGendo1.Appearance = Appearance71
        Me.lblTokibunSonkinSannyuGendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokibunSonkinSannyuGendo1.JustifyFull = True
        Me.lblTokibunSonkinSannyuGendo1.Location = New System.Drawing.Point(10, 232)
        Me.lblTokibunSonkinSannyuGendo1.Name = "lblTokibunSonkinSannyuGendo1"
        Me.lblTokibunSonkinSannyuGendo1.Size = New System.Drawing.Size(128, 16)
        Me.lblTokibunSonkinSannyuGendo1.TabIndex = 1571
        Me.lblTokibunSonkinSannyuGendo1.Text = "当期分の損金算入限度額"
        '
        'lblTogetsuTukisu2
        '
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblTogetsuTukisu2.Appearance = Appearance92
        Me.lblTogetsuTukisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTogetsuTukisu2.JustifyFull = True
        Me.lblTogetsuTukisu2.JustifyPaddingLeft = 1
        Me.lblTogetsuTukisu2.JustifyPaddingRight = 1
        Me.lblTogetsuTukisu2.Location = New System.Drawing.Point(0, 176)
        Me.lblTogetsuTukisu2.Name = "lblTogetsuTukisu2"
        Me.lblTogetsuTukisu2.Size = New System.Drawing.Size(147, 16)
        Me.lblTogetsuTukisu2.TabIndex = 1570
        Me.lblTogetsuTukisu2.Text = "(事業の用に供した事業年度の"
        '
        'lblTogetsuTukisu1
        '
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblTogetsuTukisu1.Appearance = Appearance93
        Me.lblTogetsuTukisu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTogetsuTukisu1.JustifyFull = True
        Me.lblTogetsuTukisu1.JustifyPaddingLeft = 1
        Me.lblTogetsuTukisu1.JustifyPaddingRight = 1
        Me.lblTogetsuTukisu1.Location = New System.Drawing.Point(6, 162)
        Me.lblTogetsuTukisu1.Name = "lblTogetsuTukisu1"
        Me.lblTogetsuTukisu1.Size = New System.Drawing.Size(136, 16)
        Me.lblTogetsuTukisu1.TabIndex = 1569
        Me.lblTogetsuTukisu1.Text = "当期の月数"
        '
        'lblShutokuKagakuGokei2
        '
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblShutokuKagakuGokei2.Appearance = Appearance94
        Me.lblShutokuKagakuGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.15!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuKagakuGokei2.JustifyFull = True
        Me.lblShutokuKagakuGokei2.JustifyPaddingLeft = 1
        Me.lblShutokuKagakuGokei2.JustifyPaddingRight = 1
        Me.lblShutokuKagakuGokei2.Location = New System.Drawing.Point(0, 109)
        Me.lblShutokuKagakuGokei2.Name = "lblShutokuKagakuGokei2"
        Me.lblShutokuKagakuGokei2.Size = New System.Drawing.Size(147, 16)
        Me.lblShutokuKagakuGokei2.TabIndex = 1568
        Me.lblShutokuKagakuGokei2.Text = "事業の用に供した一括償却"
        '
        'lblShutokuKagakuGokei3
        '
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblShutokuKagakuGokei3.Appearance = Appearance95
        Me.lblShutokuKagakuGokei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuKagakuGokei3.JustifyFull = True
        Me.lblShutokuKagakuGokei3.JustifyPaddingLeft = 1
        Me.lblShutokuKagakuGokei3.JustifyPaddingRight = 1
        Me.lblShutokuKagakuGokei3.Location = New System.Drawing.Point(0, 125)
        Me.lblShutokuKagakuGokei3.Name = "lblShutokuKagakuGokei3"
        Me.lblShutokuKagakuGokei3.Size = New System.Drawing.Size(147, 16)
        Me.lblShutokuKagakuGokei3.TabIndex = 1567
        Me.lblShutokuKagakuGokei3.Text = "資産の取得価額の合計額"
        '
        'lblShutokuKagakuGokei1
        '
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblShutokuKagakuGokei1.Appearance = Appearance96
        Me.lblShutokuKagakuGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuKagakuGokei1.JustifyFull = True
        Me.lblShutokuKagakuGokei1.JustifyPaddingLeft = 1
        Me.lblShutokuKagakuGokei1.JustifyPaddingRight = 1
        Me.lblShutokuKagakuGokei1.Location = New System.Drawing.Point(0, 93)
        Me.lblShutokuKagakuGokei1.Name = "lblShutokuKagakuGokei1"
        Me.lblShutokuKagakuGokei1.Size = New System.Drawing.Size(147, 16)
        Me.lblShutokuKagakuGokei1.TabIndex = 1566
        Me.lblShutokuKagakuGokei1.Text = "同上の事業年度において"
        '
        'txtZenkiShokyakuGaku6
        '
        Me.txtZenkiShokyakuGaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuGaku6.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtZenkiShokyakuGaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuGaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShokyakuGaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuGaku6.Location = New System.Drawing.Point(719, 760)
        Me.txtZenkiShokyakuGaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiShokyakuGaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiShokyakuGaku6.Name = "txtZenkiShokyakuGaku6"
        Me.txtZenkiShokyakuGaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtZenkiShokyakuGaku6.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiShokyakuGaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuGaku6.TabIndex = 75
        Me.txtZenkiShokyakuGaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiShokyakuGaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiShokyakuGaku6.Value = Nothing
        '
        'txtZenkiShokyakuGaku5
        '
        Me.txtZenkiShokyakuGaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuGaku5.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtZenkiShokyakuGaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuGaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShokyakuGaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuGaku5.Location = New System.Drawing.Point(608, 760)
        Me.txtZenkiShokyakuGaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiShokyakuGaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiShokyakuGaku5.Name = "txtZenkiShokyakuGaku5"
        Me.txtZenkiShokyakuGaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtZenkiShokyakuGaku5.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiShokyakuGaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuGaku5.TabIndex = 64
        Me.txtZenkiShokyakuGaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiShokyakuGaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiShokyakuGaku5.Value = Nothing
        '
        'txtZenkiShokyakuGaku4
        '
        Me.txtZenkiShokyakuGaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuGaku4.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtZenkiShokyakuGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuGaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShokyakuGaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuGaku4.Location = New System.Drawing.Point(497, 760)
        Me.txtZenkiShokyakuGaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiShokyakuGaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiShokyakuGaku4.Name = "txtZenkiShokyakuGaku4"
        Me.txtZenkiShokyakuGaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtZenkiShokyakuGaku4.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiShokyakuGaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuGaku4.TabIndex = 51
        Me.txtZenkiShokyakuGaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiShokyakuGaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiShokyakuGaku4.Value = Nothing
        '
        'txtZenkiShokyakuGaku3
        '
        Me.txtZenkiShokyakuGaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuGaku3.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtZenkiShokyakuGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuGaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShokyakuGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuGaku3.Location = New System.Drawing.Point(386, 760)
        Me.txtZenkiShokyakuGaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiShokyakuGaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiShokyakuGaku3.Name = "txtZenkiShokyakuGaku3"
        Me.txtZenkiShokyakuGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtZenkiShokyakuGaku3.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiShokyakuGaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuGaku3.TabIndex = 38
        Me.txtZenkiShokyakuGaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiShokyakuGaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiShokyakuGaku3.Value = Nothing
        '
        'txtZenkiShokyakuGaku2
        '
        Me.txtZenkiShokyakuGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtZenkiShokyakuGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShokyakuGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuGaku2.Location = New System.Drawing.Point(275, 760)
        Me.txtZenkiShokyakuGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiShokyakuGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiShokyakuGaku2.Name = "txtZenkiShokyakuGaku2"
        Me.txtZenkiShokyakuGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtZenkiShokyakuGaku2.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiShokyakuGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuGaku2.TabIndex = 25
        Me.txtZenkiShokyakuGaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiShokyakuGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiShokyakuGaku2.Value = Nothing
    End Sub

End Class
