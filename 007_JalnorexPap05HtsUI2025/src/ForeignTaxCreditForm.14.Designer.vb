Partial Class frmHtsC07x02
	Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance363 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance364 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance365 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblYokukiKurikoshigaku1x2
        '
        appearance111.TextVAlignAsString = "Top"
        Me.lblYokukiKurikoshigaku1x2.Appearance = appearance111
        Me.lblYokukiKurikoshigaku1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiKurikoshigaku1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiKurikoshigaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshigaku1x2.JustifyFull = True
        Me.lblYokukiKurikoshigaku1x2.JustifyPaddingLeft = 7
        Me.lblYokukiKurikoshigaku1x2.JustifyPaddingRight = 17
        Me.lblYokukiKurikoshigaku1x2.Location = New System.Drawing.Point(727, 59)
        Me.lblYokukiKurikoshigaku1x2.Name = "lblYokukiKurikoshigaku1x2"
        Me.lblYokukiKurikoshigaku1x2.Size = New System.Drawing.Size(97, 25)
        Me.lblYokukiKurikoshigaku1x2.TabIndex = 2388
        Me.lblYokukiKurikoshigaku1x2.Text = " （⑯－⑰）"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical_Thick
        Me.JalnorexLine16.Location = New System.Drawing.Point(30, 88)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 524)
        Me.JalnorexLine16.TabIndex = 2394
        Me.JalnorexLine16.TabStop = False
        '
        'lblKojoTaishoTokiKojoForeignZei1x2
        '
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Top"
        Me.lblKojoTaishoTokiKojoForeignZei1x2.Appearance = Appearance98
        Me.lblKojoTaishoTokiKojoForeignZei1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoTaishoTokiKojoForeignZei1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoTaishoTokiKojoForeignZei1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoTokiKojoForeignZei1x2.JustifyPaddingLeft = 1
        Me.lblKojoTaishoTokiKojoForeignZei1x2.JustifyPaddingRight = 1
        Me.lblKojoTaishoTokiKojoForeignZei1x2.Location = New System.Drawing.Point(31, 114)
        Me.lblKojoTaishoTokiKojoForeignZei1x2.Name = "lblKojoTaishoTokiKojoForeignZei1x2"
        Me.lblKojoTaishoTokiKojoForeignZei1x2.Size = New System.Drawing.Size(256, 21)
        Me.lblKojoTaishoTokiKojoForeignZei1x2.TabIndex = 2401
        Me.lblKojoTaishoTokiKojoForeignZei1x2.Text = "(別表1の⑥)"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine18.Location = New System.Drawing.Point(30, 135)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine18.TabIndex = 2402
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 225)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine20.TabIndex = 2411
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine21.Location = New System.Drawing.Point(30, 270)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine21.TabIndex = 2412
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine22.Location = New System.Drawing.Point(30, 333)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine22.TabIndex = 2416
        Me.JalnorexLine22.TabStop = False
        '
        'ItemLabel5
        '
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Bottom"
        Me.ItemLabel5.Appearance = Appearance100
        Me.ItemLabel5.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemLabel5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemLabel5.Location = New System.Drawing.Point(270, 271)
        Me.ItemLabel5.Name = "lblKomoku5"
        Me.ItemLabel5.Size = New System.Drawing.Size(17, 60)
        Me.ItemLabel5.TabIndex = 0
        Me.ItemLabel5.Text = "⑤"
        '
        'lblTokiChokaForeignZei1x3
        '
        appearance110.TextHAlignAsString = "Center"
        appearance110.TextVAlignAsString = "Top"
        Me.lblTokiChokaForeignZei1x3.Appearance = appearance110
        Me.lblTokiChokaForeignZei1x3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiChokaForeignZei1x3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiChokaForeignZei1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiChokaForeignZei1x3.JustifyFull = True
        Me.lblTokiChokaForeignZei1x3.JustifyPaddingLeft = 10
        Me.lblTokiChokaForeignZei1x3.JustifyPaddingRight = 150
        Me.lblTokiChokaForeignZei1x3.Location = New System.Drawing.Point(31, 313)
        Me.lblTokiChokaForeignZei1x3.Name = "lblTokiChokaForeignZei1x3"
        Me.lblTokiChokaForeignZei1x3.Size = New System.Drawing.Size(256, 20)
        Me.lblTokiChokaForeignZei1x3.TabIndex = 2415
        Me.lblTokiChokaForeignZei1x3.Text = "る額は下段に"
        '
        'lblTokiKokuzeiKojoGendogaku1x2
        '
        Appearance99.TextVAlignAsString = "Top"
        Me.lblTokiKokuzeiKojoGendogaku1x2.Appearance = Appearance99
        Me.lblTokiKokuzeiKojoGendogaku1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKokuzeiKojoGendogaku1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKokuzeiKojoGendogaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKokuzeiKojoGendogaku1x2.JustifyPaddingLeft = 5
        Me.lblTokiKokuzeiKojoGendogaku1x2.JustifyPaddingRight = 15
        Me.lblTokiKokuzeiKojoGendogaku1x2.Location = New System.Drawing.Point(31, 249)
        Me.lblTokiKokuzeiKojoGendogaku1x2.Name = "lblTokiKokuzeiKojoGendogaku1x2"
        Me.lblTokiKokuzeiKojoGendogaku1x2.Size = New System.Drawing.Size(254, 21)
        Me.lblTokiKokuzeiKojoGendogaku1x2.TabIndex = 2398
        Me.lblTokiKokuzeiKojoGendogaku1x2.Text = "(同表の①＋同表の②))"
        '
        'lblKojoTaishoKei1x2
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Top"
        Me.lblKojoTaishoKei1x2.Appearance = Appearance48
        Me.lblKojoTaishoKei1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoTaishoKei1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoTaishoKei1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoKei1x2.JustifyPaddingLeft = 1
        Me.lblKojoTaishoKei1x2.JustifyPaddingRight = 1
        Me.lblKojoTaishoKei1x2.Location = New System.Drawing.Point(31, 204)
        Me.lblKojoTaishoKei1x2.Name = "lblKojoTaishoKei1x2"
        Me.lblKojoTaishoKei1x2.Size = New System.Drawing.Size(256, 21)
        Me.lblKojoTaishoKei1x2.TabIndex = 2410
        Me.lblKojoTaishoKei1x2.Text = "(①＋②)"
        '
        'lblKojoTaishoGendoChokaForeignZei1x2
        '
        appearance112.TextVAlignAsString = "Top"
        Me.lblKojoTaishoGendoChokaForeignZei1x2.Appearance = appearance112
        Me.lblKojoTaishoGendoChokaForeignZei1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoTaishoGendoChokaForeignZei1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoTaishoGendoChokaForeignZei1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoGendoChokaForeignZei1x2.JustifyFull = True
        Me.lblKojoTaishoGendoChokaForeignZei1x2.JustifyPaddingLeft = 10
        Me.lblKojoTaishoGendoChokaForeignZei1x2.JustifyPaddingRight = 80
        Me.lblKojoTaishoGendoChokaForeignZei1x2.Location = New System.Drawing.Point(31, 159)
        Me.lblKojoTaishoGendoChokaForeignZei1x2.Name = "lblKojoTaishoGendoChokaForeignZei1x2"
        Me.lblKojoTaishoGendoChokaForeignZei1x2.Size = New System.Drawing.Size(256, 21)
        Me.lblKojoTaishoGendoChokaForeignZei1x2.TabIndex = 2406
        Me.lblKojoTaishoGendoChokaForeignZei1x2.Text = "外国税額 (別表1の⑱)"
        '
        'lnMainTop
        '
        Me.lnMainTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lnMainTop.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.lnMainTop.LineWidth = 2
        Me.lnMainTop.Location = New System.Drawing.Point(0, 0)
        Me.lnMainTop.Name = "lnMainTop"
        Me.lnMainTop.Size = New System.Drawing.Size(825, 2)
        Me.lnMainTop.TabIndex = 0
        Me.lnMainTop.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Corner4
        Me.JalnorexLine47.Location = New System.Drawing.Point(726, 84)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(99, 81)
        Me.JalnorexLine47.TabIndex = 2430
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Corner4
        Me.JalnorexLine83.Location = New System.Drawing.Point(407, 1276)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(58, 58)
        Me.JalnorexLine83.TabIndex = 2641
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Corner4
        Me.JalnorexLine55.Location = New System.Drawing.Point(526, 675)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(100, 129)
        Me.JalnorexLine55.TabIndex = 2536
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Corner4
        Me.JalnorexLine57.Location = New System.Drawing.Point(527, 802)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(100, 131)
        Me.JalnorexLine57.TabIndex = 2538
        Me.JalnorexLine57.TabStop = False
        '
        'lblTokubetsukuIgai
        '
        appearance363.TextHAlignAsString = "Center"
        appearance363.TextVAlignAsString = "Middle"
        Me.lblTokubetsukuIgai.Appearance = appearance363
        Me.lblTokubetsukuIgai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsukuIgai.Location = New System.Drawing.Point(2, 1008)
        Me.lblTokubetsukuIgai.Name = "lblTokubetsukuIgai"
        Me.lblTokubetsukuIgai.Size = New System.Drawing.Size(30, 325)
        Me.lblTokubetsukuIgai.TabIndex = 2607
        Me.lblTokubetsukuIgai.Text = "特" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "区" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "以" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "外"
        '
        'lblColumnHeader1Sub1
        '
        appearance364.TextHAlignAsString = "Center"
        appearance364.TextVAlignAsString = "Middle"
        Me.lblColumnHeader1Sub1.Appearance = appearance364
        Me.lblColumnHeader1Sub1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblColumnHeader1Sub1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblColumnHeader1Sub1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnHeader1Sub1.JustifyFull = True
        Me.lblColumnHeader1Sub1.JustifyPaddingLeft = 5
        Me.lblColumnHeader1Sub1.JustifyPaddingRight = 5
        Me.lblColumnHeader1Sub1.Location = New System.Drawing.Point(35, 1012)
        Me.lblColumnHeader1Sub1.Name = "lblColumnHeader1Sub1"
        Me.lblColumnHeader1Sub1.Size = New System.Drawing.Size(144, 33)
        Me.lblColumnHeader1Sub1.TabIndex = 2604
        Me.lblColumnHeader1Sub1.Text = "名称"
        '
        'lblColumnHeader1Sub2
        '
        appearance365.TextHAlignAsString = "Center"
        appearance365.TextVAlignAsString = "Middle"
        Me.lblColumnHeader1Sub2.Appearance = appearance365
        Me.lblColumnHeader1Sub2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblColumnHeader1Sub2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblColumnHeader1Sub2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColumnHeader1Sub2.JustifyFull = True
        Me.lblColumnHeader1Sub2.JustifyPaddingLeft = 5
        Me.lblColumnHeader1Sub2.JustifyPaddingRight = 5
        Me.lblColumnHeader1Sub2.Location = New System.Drawing.Point(179, 1012)
        Me.lblColumnHeader1Sub2.Name = "lblColumnHeader1Sub2"
        Me.lblColumnHeader1Sub2.Size = New System.Drawing.Size(146, 33)
        Me.lblColumnHeader1Sub2.TabIndex = 2605
        Me.lblColumnHeader1Sub2.Text = "所在地"
        '
        'lblShokei
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblShokei.Appearance = Appearance35
        Me.lblShokei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShokei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShokei.JustifyFull = True
        Me.lblShokei.JustifyPaddingLeft = 40
        Me.lblShokei.JustifyPaddingRight = 40
        Me.lblShokei.Location = New System.Drawing.Point(34, 1277)
        Me.lblShokei.Name = "lblShokei"
        Me.lblShokei.Size = New System.Drawing.Size(292, 56)
        Me.lblShokei.TabIndex = 2611
        Me.lblShokei.Text = "小計"
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Corner4
        Me.JalnorexLine56.Location = New System.Drawing.Point(625, 675)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(101, 129)
        Me.JalnorexLine56.TabIndex = 2537
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Corner4
        Me.JalnorexLine58.Location = New System.Drawing.Point(625, 802)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(102, 131)
        Me.JalnorexLine58.TabIndex = 2539
        Me.JalnorexLine58.TabStop = False
        '
        'lblKingaku42
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblKingaku42.Appearance = Appearance34
        Me.lblKingaku42.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku42.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku42.JustifyFull = True
        Me.lblKingaku42.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku42.Name = "lblKingaku42"
        Me.lblKingaku42.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku42.TabIndex = 1758
        Me.lblKingaku42.Text = "資本等の金額"
        '
        'lblKingaku41
        '
        appearance47.TextVAlignAsString = "Middle"
        Me.lblKingaku41.Appearance = appearance47
        Me.lblKingaku41.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku41.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku41.JustifyFull = True
        Me.lblKingaku41.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku41.Name = "lblKingaku41"
        Me.lblKingaku41.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku41.TabIndex = 1757
        Me.lblKingaku41.Text = "資本等の金額総額"
        '
        'lblKingaku02
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblKingaku02.Appearance = Appearance36
        Me.lblKingaku02.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku02.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku02.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku02.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku02.Name = "lblKingaku02"
        Me.lblKingaku02.Size = New System.Drawing.Size(164, 30)
        Me.lblKingaku02.TabIndex = 1797
        Me.lblKingaku02.Text = "試験研究費の増加額等又は教育訓練儀の増加額等に係る法人税額の特別控除額"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(600, 17)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "第七号の二様式、第二十号の四様式  外国の法人税等の額の控除に関する明細書"
        '
        'ForeignTaxCreditForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "frmHtsC07x02"
        Me.ReportClassName = New String() {"HtsC07x02Sono1Edit", "HtsC20x04Edit"}
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtToshoShinkokuZeiGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToshoShinkokuZeiJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialShichosonHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalShichosonKojoSubekiForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialShichosonKojoSubekiForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalTodofukenKojoSubekiForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalShichosonJugyoshaSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalTodofukenJugyoshaSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialShichosonJugyoshaSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalShichosonHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalShichosonKojoForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiKurikoshigakuShichoson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialShichosonKojoForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalTodofukenHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiKurikoshigakuTodofuken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalTodofukenKojoForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdMeisai.ResumeLayout(False)
        CType(Me.shtMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialTodofukenHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialTodofukenJugyoshaSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialTodofukenKojoSubekiForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialgaiShokeiShichosonKojoForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialTodofukenKojoForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialgaiShokeiTodofukenKojoForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshigakuTokiGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiHojinzeiWarigakuGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshigakuTokiJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiHojinzeiWarigakuJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshigakuYokukiKeiGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshigakuYokukiKeiJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshigakuKeiGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshigakuKeiJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYokukiKurikoshigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYokukiKurikoshigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYokukiKurikoshigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYokukiKurikoshigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYokukiKurikoshigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiForeignZeiKeiGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiForeignZeiKeiJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojogakuKeiGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojogakuKeiJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonTokiKojogaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonTokiKojogaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonTokiKojogaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenTokiKojogaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenTokiKojogaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoYoyugakuGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoYoyugakuJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoForeignZeiGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoForeignZeiJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiForeignZeiGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunKojoForeignZeiGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiForeignZeiJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunKojoForeignZeiJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKeiGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKeiJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiShichosonKojoGendogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonKojoMisaiGaikokuzei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonKojoMisaiGaikokuzei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKojoMisaiGaikokuzei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKojoMisaiGaikokuzei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonKojoMisaiGaikokuzei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYokukiKurikoshigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYokukiKurikoshigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYokukiKurikoshigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYokukiKurikoshigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYokukiKurikoshigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonTokiKojogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonTokiKojogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenTokiKojogaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenTokiKojogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenTokiKojogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonTokiKojogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenTokiKojogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoTokiKojoForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiChokaForeignZeiGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiChokaForeignZeiJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKokuzeiKojoGendogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiDofukenKojoGendogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoGendoChokaForeignZei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSeireiShichosonTekiyoUmu.ResumeLayout(False)
        Me.pnlSeireiDofukenTekiyoUmu.ResumeLayout(False)
        CType(Me.txtDofukenKojoMisaiGaikokuzei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonKojoMisaiGaikokuzei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKojoMisaiGaikokuzei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonKojoMisaiGaikokuzei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKojoMisaiGaikokuzei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonKojoMisaiGaikokuzei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenKojoMisaiGaikokuzei1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
