Partial Class frmHtsC07x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim ItemLabel12_Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKobanI4_Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKobanRo3_Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKobanI3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ItemLabel10_Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTokiKei1x3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKobanRo2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKobanI2_Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTokiShichosonKojoGendogaku1x2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTokibunKojoForeignZei1x2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTokiKojoYoyugaku1x2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ItemLabel8_Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTokiKojoYoyugaku1x3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 868)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine35.TabIndex = 2512
        Me.JalnorexLine35.TabStop = False
        '
        'ItemLabel12
        '
        ItemLabel12_Appearance7.TextHAlignAsString = "Center"
        ItemLabel12_Appearance7.TextVAlignAsString = "Bottom"
        Me.ItemLabel12.Appearance = ItemLabel12_Appearance7
        Me.ItemLabel12.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemLabel12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemLabel12.Location = New System.Drawing.Point(270, 805)
        Me.ItemLabel12.Name = "lblKomoku12"
        Me.ItemLabel12.Size = New System.Drawing.Size(17, 62)
        Me.ItemLabel12.TabIndex = 0
        Me.ItemLabel12.Text = "⑭"
        '
        'lblKobanI4
        '
        lblKobanI4_Appearance1.TextHAlignAsString = "Center"
        lblKobanI4_Appearance1.TextVAlignAsString = "Middle"
        Me.lblKobanI4.Appearance = lblKobanI4_Appearance1
        Me.lblKobanI4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKobanI4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKobanI4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanI4.JustifyFull = True
        Me.lblKobanI4.Location = New System.Drawing.Point(288, 676)
        Me.lblKobanI4.Name = "lblKobanI4"
        Me.lblKobanI4.Size = New System.Drawing.Size(22, 31)
        Me.lblKobanI4.TabIndex = 2509
        Me.lblKobanI4.Text = "(イ)"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(287, 643)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(123, 1)
        Me.JalnorexLine32.TabIndex = 2508
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 803)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine33.TabIndex = 2506
        Me.JalnorexLine33.TabStop = False
        '
        'lblKobanRo3
        '
        lblKobanRo3_Appearance1.TextHAlignAsString = "Center"
        lblKobanRo3_Appearance1.TextVAlignAsString = "Middle"
        Me.lblKobanRo3.Appearance = lblKobanRo3_Appearance1
        Me.lblKobanRo3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKobanRo3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKobanRo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanRo3.JustifyFull = True
        Me.lblKobanRo3.Location = New System.Drawing.Point(288, 581)
        Me.lblKobanRo3.Name = "lblKobanRo3"
        Me.lblKobanRo3.Size = New System.Drawing.Size(22, 30)
        Me.lblKobanRo3.TabIndex = 2503
        Me.lblKobanRo3.Text = "(ロ)"
        '
        'lblKobanI3
        '
        lblKobanI3_Appearance.TextHAlignAsString = "Center"
        lblKobanI3_Appearance.TextVAlignAsString = "Middle"
        Me.lblKobanI3.Appearance = lblKobanI3_Appearance
        Me.lblKobanI3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKobanI3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKobanI3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanI3.JustifyFull = True
        Me.lblKobanI3.Location = New System.Drawing.Point(288, 549)
        Me.lblKobanI3.Name = "lblKobanI3"
        Me.lblKobanI3.Size = New System.Drawing.Size(22, 30)
        Me.lblKobanI3.TabIndex = 2502
        Me.lblKobanI3.Text = "(イ)"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine30.Location = New System.Drawing.Point(287, 579)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(123, 1)
        Me.JalnorexLine30.TabIndex = 2501
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 611)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine31.TabIndex = 2499
        Me.JalnorexLine31.TabStop = False
        '
        'ItemLabel10
        '
        ItemLabel10_Appearance5.TextHAlignAsString = "Center"
        ItemLabel10_Appearance5.TextVAlignAsString = "Bottom"
        Me.ItemLabel10.Appearance = ItemLabel10_Appearance5
        Me.ItemLabel10.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemLabel10.Location = New System.Drawing.Point(270, 549)
        Me.ItemLabel10.Name = "lblKomoku10"
        Me.ItemLabel10.Size = New System.Drawing.Size(17, 61)
        Me.ItemLabel10.TabIndex = 0
        Me.ItemLabel10.Text = "⑩"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine28.Location = New System.Drawing.Point(287, 516)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(123, 1)
        Me.JalnorexLine28.TabIndex = 2498
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(30, 548)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine29.TabIndex = 2496
        Me.JalnorexLine29.TabStop = False
        '
        'lblTokiKei1x3
        '
        lblTokiKei1x3_Appearance.TextHAlignAsString = "Center"
        lblTokiKei1x3_Appearance.TextVAlignAsString = "Top"
        Me.lblTokiKei1x3.Appearance = lblTokiKei1x3_Appearance
        Me.lblTokiKei1x3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKei1x3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKei1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKei1x3.JustifyFull = True
        Me.lblTokiKei1x3.JustifyPaddingLeft = 10
        Me.lblTokiKei1x3.JustifyPaddingRight = 185
        Me.lblTokiKei1x3.Location = New System.Drawing.Point(31, 527)
        Me.lblTokiKei1x3.Name = "lblTokiKei1x3"
        Me.lblTokiKei1x3.Size = New System.Drawing.Size(256, 20)
        Me.lblTokiKei1x3.TabIndex = 0
        Me.lblTokiKei1x3.Text = "下段に)"
        '
        'lblKobanInyo22
        '
        Me.lblKobanInyo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanInyo22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKobanInyo22.IsEllipse = True
        Me.lblKobanInyo22.Location = New System.Drawing.Point(41, 462)
        Me.lblKobanInyo22.Name = "lblKobanInyo22"
        Me.lblKobanInyo22.Size = New System.Drawing.Size(18, 17)
        Me.lblKobanInyo22.TabIndex = 2492
        Me.lblKobanInyo22.TabStop = False
        Me.lblKobanInyo22.Text = "22"
        Me.lblKobanInyo22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKobanInyo21
        '
        Me.lblKobanInyo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanInyo21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKobanInyo21.IsEllipse = True
        Me.lblKobanInyo21.Location = New System.Drawing.Point(176, 445)
        Me.lblKobanInyo21.Name = "lblKobanInyo21"
        Me.lblKobanInyo21.Size = New System.Drawing.Size(18, 17)
        Me.lblKobanInyo21.TabIndex = 2491
        Me.lblKobanInyo21.TabStop = False
        Me.lblKobanInyo21.Text = "21"
        Me.lblKobanInyo21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKobanRo2
        '
        lblKobanRo2_Appearance.TextHAlignAsString = "Center"
        lblKobanRo2_Appearance.TextVAlignAsString = "Middle"
        Me.lblKobanRo2.Appearance = lblKobanRo2_Appearance
        Me.lblKobanRo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKobanRo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKobanRo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanRo2.JustifyFull = True
        Me.lblKobanRo2.Location = New System.Drawing.Point(288, 454)
        Me.lblKobanRo2.Name = "lblKobanRo2"
        Me.lblKobanRo2.Size = New System.Drawing.Size(22, 31)
        Me.lblKobanRo2.TabIndex = 2490
        Me.lblKobanRo2.Text = "(ロ)"
        '
        'lblKobanI2
        '
        lblKobanI2_Appearance1.TextHAlignAsString = "Center"
        lblKobanI2_Appearance1.TextVAlignAsString = "Middle"
        Me.lblKobanI2.Appearance = lblKobanI2_Appearance1
        Me.lblKobanI2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKobanI2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKobanI2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanI2.JustifyFull = True
        Me.lblKobanI2.Location = New System.Drawing.Point(288, 423)
        Me.lblKobanI2.Name = "lblKobanI2"
        Me.lblKobanI2.Size = New System.Drawing.Size(22, 30)
        Me.lblKobanI2.TabIndex = 2489
        Me.lblKobanI2.Text = "(イ)"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(287, 453)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(123, 1)
        Me.JalnorexLine26.TabIndex = 2488
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(30, 485)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine27.TabIndex = 2486
        Me.JalnorexLine27.TabStop = False
        '
        'lblTokiShichosonKojoGendogaku1x2
        '
        lblTokiShichosonKojoGendogaku1x2_Appearance.TextHAlignAsString = "Center"
        lblTokiShichosonKojoGendogaku1x2_Appearance.TextVAlignAsString = "Top"
        Me.lblTokiShichosonKojoGendogaku1x2.Appearance = lblTokiShichosonKojoGendogaku1x2_Appearance
        Me.lblTokiShichosonKojoGendogaku1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiShichosonKojoGendogaku1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiShichosonKojoGendogaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShichosonKojoGendogaku1x2.JustifyPaddingLeft = 1
        Me.lblTokiShichosonKojoGendogaku1x2.JustifyPaddingRight = 1
        Me.lblTokiShichosonKojoGendogaku1x2.Location = New System.Drawing.Point(31, 401)
        Me.lblTokiShichosonKojoGendogaku1x2.Name = "lblTokiShichosonKojoGendogaku1x2"
        Me.lblTokiShichosonKojoGendogaku1x2.Size = New System.Drawing.Size(256, 21)
        Me.lblTokiShichosonKojoGendogaku1x2.TabIndex = 2481
        Me.lblTokiShichosonKojoGendogaku1x2.Text = "(別表1の④)"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(30, 422)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine25.TabIndex = 2482
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(30, 377)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine24.TabIndex = 2478
        Me.JalnorexLine24.TabStop = False
        '
        'txtJigyoNendoFrom6
        '
        Me.txtJigyoNendoFrom6.ButtonWidth = 11
        Me.txtJigyoNendoFrom6.CmbEraWidth = 22
        Me.txtJigyoNendoFrom6.CmbNumWidth = 21
        Me.txtJigyoNendoFrom6.Day = 0
        Me.txtJigyoNendoFrom6.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom6.Era = "令和"
        Me.txtJigyoNendoFrom6.EraNumber = 5
        Me.txtJigyoNendoFrom6.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom6.EraSetting = True
        Me.txtJigyoNendoFrom6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom6.Location = New System.Drawing.Point(413, 494)
        Me.txtJigyoNendoFrom6.Month = 0
        Me.txtJigyoNendoFrom6.Name = "txtJigyoNendoFrom6"
        Me.txtJigyoNendoFrom6.Size = New System.Drawing.Size(114, 25)
        Me.txtJigyoNendoFrom6.TabIndex = 61
        Me.txtJigyoNendoFrom6.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom6.Year = 0
        '
        'txtJigyoNendoFrom5
        '
        Me.txtJigyoNendoFrom5.ButtonWidth = 11
        Me.txtJigyoNendoFrom5.CmbEraWidth = 22
        Me.txtJigyoNendoFrom5.CmbNumWidth = 21
        Me.txtJigyoNendoFrom5.Day = 0
        Me.txtJigyoNendoFrom5.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom5.Era = "令和"
        Me.txtJigyoNendoFrom5.EraNumber = 5
        Me.txtJigyoNendoFrom5.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom5.EraSetting = True
        Me.txtJigyoNendoFrom5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom5.Location = New System.Drawing.Point(413, 414)
        Me.txtJigyoNendoFrom5.Month = 0
        Me.txtJigyoNendoFrom5.Name = "txtJigyoNendoFrom5"
        Me.txtJigyoNendoFrom5.Size = New System.Drawing.Size(114, 25)
        Me.txtJigyoNendoFrom5.TabIndex = 53
        Me.txtJigyoNendoFrom5.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom5.Year = 0
        '
        'lblTokibunKojoForeignZei1x2
        '
        lblTokibunKojoForeignZei1x2_Appearance.TextVAlignAsString = "Top"
        Me.lblTokibunKojoForeignZei1x2.Appearance = lblTokibunKojoForeignZei1x2_Appearance
        Me.lblTokibunKojoForeignZei1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokibunKojoForeignZei1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokibunKojoForeignZei1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokibunKojoForeignZei1x2.JustifyFull = True
        Me.lblTokibunKojoForeignZei1x2.JustifyPaddingLeft = 10
        Me.lblTokibunKojoForeignZei1x2.JustifyPaddingRight = 80
        Me.lblTokibunKojoForeignZei1x2.Location = New System.Drawing.Point(31, 581)
        Me.lblTokibunKojoForeignZei1x2.Name = "lblTokibunKojoForeignZei1x2"
        Me.lblTokibunKojoForeignZei1x2.Size = New System.Drawing.Size(256, 30)
        Me.lblTokibunKojoForeignZei1x2.TabIndex = 0
        Me.lblTokibunKojoForeignZei1x2.Text = "の各段のうち少ない額)"
        '
        'lblTokiKojoYoyugaku1x2
        '
        lblTokiKojoYoyugaku1x2_Appearance.TextHAlignAsString = "Center"
        lblTokiKojoYoyugaku1x2_Appearance.TextVAlignAsString = "Middle"
        Me.lblTokiKojoYoyugaku1x2.Appearance = lblTokiKojoYoyugaku1x2_Appearance
        Me.lblTokiKojoYoyugaku1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoYoyugaku1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoYoyugaku1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoYoyugaku1x2.JustifyFull = True
        Me.lblTokiKojoYoyugaku1x2.JustifyPaddingLeft = 10
        Me.lblTokiKojoYoyugaku1x2.JustifyPaddingRight = 10
        Me.lblTokiKojoYoyugaku1x2.Location = New System.Drawing.Point(31, 444)
        Me.lblTokiKojoYoyugaku1x2.Name = "lblTokiKojoYoyugaku1x2"
        Me.lblTokiKojoYoyugaku1x2.Size = New System.Drawing.Size(256, 20)
        Me.lblTokiKojoYoyugaku1x2.TabIndex = 2484
        Me.lblTokiKojoYoyugaku1x2.Text = "期加算額 (別表1の　　　　　　　は上段に、"
        '
        'ItemLabel8
        '
        ItemLabel8_Appearance2.TextHAlignAsString = "Center"
        ItemLabel8_Appearance2.TextVAlignAsString = "Bottom"
        Me.ItemLabel8.Appearance = ItemLabel8_Appearance2
        Me.ItemLabel8.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemLabel8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemLabel8.Location = New System.Drawing.Point(270, 423)
        Me.ItemLabel8.Name = "lblKomoku8"
        Me.ItemLabel8.Size = New System.Drawing.Size(17, 62)
        Me.ItemLabel8.TabIndex = 0
        Me.ItemLabel8.Text = "⑧"
        '
        'lblTokiKojoYoyugaku1x3
        '
        lblTokiKojoYoyugaku1x3_Appearance.TextHAlignAsString = "Center"
        lblTokiKojoYoyugaku1x3_Appearance.TextVAlignAsString = "Top"
        Me.lblTokiKojoYoyugaku1x3.Appearance = lblTokiKojoYoyugaku1x3_Appearance
        Me.lblTokiKojoYoyugaku1x3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoYoyugaku1x3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoYoyugaku1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoYoyugaku1x3.JustifyFull = True
        Me.lblTokiKojoYoyugaku1x3.JustifyPaddingLeft = 10
        Me.lblTokiKojoYoyugaku1x3.JustifyPaddingRight = 150
        Me.lblTokiKojoYoyugaku1x3.Location = New System.Drawing.Point(31, 464)
        Me.lblTokiKojoYoyugaku1x3.Name = "lblTokiKojoYoyugaku1x3"
        Me.lblTokiKojoYoyugaku1x3.Size = New System.Drawing.Size(256, 20)
        Me.lblTokiKojoYoyugaku1x3.TabIndex = 2485
        Me.lblTokiKojoYoyugaku1x3.Text = "　　　　　は下段に)"
        '
        'txtShichosonYokukiKurikoshigaku3
        '
        Me.txtShichosonYokukiKurikoshigaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYokukiKurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYokukiKurikoshigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShichosonYokukiKurikoshigaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYokukiKurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonYokukiKurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYokukiKurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYokukiKurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonYokukiKurikoshigaku3.Location = New System.Drawing.Point(728, 294)
        Me.txtShichosonYokukiKurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYokukiKurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYokukiKurikoshigaku3.Name = "txtShichosonYokukiKurikoshigaku3"
        Me.txtShichosonYokukiKurikoshigaku3.ReadOnly = True
        Me.txtShichosonYokukiKurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYokukiKurikoshigaku3.Size = New System.Drawing.Size(96, 21)
        Me.txtShichosonYokukiKurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYokukiKurikoshigaku3.TabIndex = 45
        Me.txtShichosonYokukiKurikoshigaku3.TabStop = False
        Me.txtShichosonYokukiKurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYokukiKurikoshigaku3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonYokukiKurikoshigaku2
        '
        Me.txtShichosonYokukiKurikoshigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYokukiKurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYokukiKurikoshigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShichosonYokukiKurikoshigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYokukiKurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonYokukiKurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYokukiKurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonYokukiKurikoshigaku2.Location = New System.Drawing.Point(728, 214)
        Me.txtShichosonYokukiKurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYokukiKurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYokukiKurikoshigaku2.Name = "txtShichosonYokukiKurikoshigaku2"
        Me.txtShichosonYokukiKurikoshigaku2.ReadOnly = True
        Me.txtShichosonYokukiKurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYokukiKurikoshigaku2.Size = New System.Drawing.Size(96, 21)
        Me.txtShichosonYokukiKurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYokukiKurikoshigaku2.TabIndex = 36
        Me.txtShichosonYokukiKurikoshigaku2.TabStop = False
        Me.txtShichosonYokukiKurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYokukiKurikoshigaku2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenYokukiKurikoshigaku4
        '
        Me.txtDofukenYokukiKurikoshigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYokukiKurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYokukiKurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDofukenYokukiKurikoshigaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYokukiKurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenYokukiKurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYokukiKurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYokukiKurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenYokukiKurikoshigaku4.Location = New System.Drawing.Point(728, 335)
        Me.txtDofukenYokukiKurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYokukiKurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYokukiKurikoshigaku4.Name = "txtDofukenYokukiKurikoshigaku4"
        Me.txtDofukenYokukiKurikoshigaku4.ReadOnly = True
        Me.txtDofukenYokukiKurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYokukiKurikoshigaku4.Size = New System.Drawing.Size(96, 21)
        Me.txtDofukenYokukiKurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYokukiKurikoshigaku4.TabIndex = 49
        Me.txtDofukenYokukiKurikoshigaku4.TabStop = False
        Me.txtDofukenYokukiKurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYokukiKurikoshigaku4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenYokukiKurikoshigaku3
        '
        Me.txtDofukenYokukiKurikoshigaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYokukiKurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYokukiKurikoshigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDofukenYokukiKurikoshigaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYokukiKurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenYokukiKurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYokukiKurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYokukiKurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenYokukiKurikoshigaku3.Location = New System.Drawing.Point(728, 255)
        Me.txtDofukenYokukiKurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYokukiKurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYokukiKurikoshigaku3.Name = "txtDofukenYokukiKurikoshigaku3"
        Me.txtDofukenYokukiKurikoshigaku3.ReadOnly = True
        Me.txtDofukenYokukiKurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYokukiKurikoshigaku3.Size = New System.Drawing.Size(96, 21)
        Me.txtDofukenYokukiKurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYokukiKurikoshigaku3.TabIndex = 42
        Me.txtDofukenYokukiKurikoshigaku3.TabStop = False
        Me.txtDofukenYokukiKurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYokukiKurikoshigaku3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenYokukiKurikoshigaku2
        '
        Me.txtDofukenYokukiKurikoshigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYokukiKurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYokukiKurikoshigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDofukenYokukiKurikoshigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYokukiKurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenYokukiKurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYokukiKurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenYokukiKurikoshigaku2.Location = New System.Drawing.Point(728, 181)
        Me.txtDofukenYokukiKurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYokukiKurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYokukiKurikoshigaku2.Name = "txtDofukenYokukiKurikoshigaku2"
        Me.txtDofukenYokukiKurikoshigaku2.ReadOnly = True
        Me.txtDofukenYokukiKurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYokukiKurikoshigaku2.Size = New System.Drawing.Size(96, 21)
        Me.txtDofukenYokukiKurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYokukiKurikoshigaku2.TabIndex = 33
        Me.txtDofukenYokukiKurikoshigaku2.TabStop = False
        Me.txtDofukenYokukiKurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYokukiKurikoshigaku2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonTokiKojogaku3
        '
        Me.txtShichosonTokiKojogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonTokiKojogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonTokiKojogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShichosonTokiKojogaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonTokiKojogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonTokiKojogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokiKojogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonTokiKojogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonTokiKojogaku3.Location = New System.Drawing.Point(629, 294)
    End Sub

End Class
