Partial Public Class frmHtsYoteiDofuken
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lbl19Calc42
        '
        Me.lbl19Calc42.Size = New System.Drawing.Size(20, 20)
        Me.lbl19Calc42.TabIndex = 2272
        Me.lbl19Calc42.TabStop = False
        Me.lbl19Calc42.Text = "43"
        Me.lbl19Calc42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18Calc41
        '
        Me.lbl18Calc41.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl18Calc41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl18Calc41.IsEllipse = True
        Me.lbl18Calc41.Location = New System.Drawing.Point(144, 388)
        Me.lbl18Calc41.Name = "lbl18Calc41"
        Me.lbl18Calc41.Size = New System.Drawing.Size(20, 20)
        Me.lbl18Calc41.TabIndex = 2271
        Me.lbl18Calc41.TabStop = False
        Me.lbl18Calc41.Text = "42"
        Me.lbl18Calc41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZei21Note
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblJigyoZei21Note.Appearance = appearance1
        Me.lblJigyoZei21Note.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoZei21Note.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZei21Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZei21Note.Location = New System.Drawing.Point(133, 472)
        Me.lblJigyoZei21Note.Name = "lblJigyoZei21Note"
        Me.lblJigyoZei21Note.Size = New System.Drawing.Size(223, 22)
        Me.lblJigyoZei21Note.TabIndex = 2270
        Me.lblJigyoZei21Note.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'lblJigyoZei20Note
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoZei20Note.Appearance = appearance2
        Me.lblJigyoZei20Note.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoZei20Note.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZei20Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZei20Note.Location = New System.Drawing.Point(133, 444)
        Me.lblJigyoZei20Note.Name = "lblJigyoZei20Note"
        Me.lblJigyoZei20Note.Size = New System.Drawing.Size(223, 22)
        Me.lblJigyoZei20Note.TabIndex = 2269
        Me.lblJigyoZei20Note.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'lblJigyoZei19Note
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoZei19Note.Appearance = appearance3
        Me.lblJigyoZei19Note.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoZei19Note.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZei19Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZei19Note.Location = New System.Drawing.Point(133, 416)
        Me.lblJigyoZei19Note.Name = "lblJigyoZei19Note"
        Me.lblJigyoZei19Note.Size = New System.Drawing.Size(223, 22)
        Me.lblJigyoZei19Note.TabIndex = 2268
        Me.lblJigyoZei19Note.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'JalnorexLine194
        '
        Me.JalnorexLine194.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal1
        Me.JalnorexLine194.Location = New System.Drawing.Point(0, 636)
        Me.JalnorexLine194.Name = "JalnorexLine194"
        Me.JalnorexLine194.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine194.TabIndex = 2266
        Me.JalnorexLine194.TabStop = False
        '
        'lblKingaku23_1
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKingaku23_1.Appearance = appearance4
        Me.lblKingaku23_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku23_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku23_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku23_1.JustifyFull = True
        Me.lblKingaku23_1.Location = New System.Drawing.Point(8, 581)
        Me.lblKingaku23_1.Name = "lblKingaku23_1"
        Me.lblKingaku23_1.Size = New System.Drawing.Size(338, 14)
        Me.lblKingaku23_1.TabIndex = 2265
        Me.lblKingaku23_1.Text = "この申告が修正申告である場合は既に納付の確定した"
        '
        'JalnorexLine193
        '
        Me.JalnorexLine193.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal1
        Me.JalnorexLine193.Location = New System.Drawing.Point(0, 608)
        Me.JalnorexLine193.Name = "JalnorexLine193"
        Me.JalnorexLine193.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine193.TabIndex = 2264
        Me.JalnorexLine193.TabStop = False
        '
        'JalnorexLine192
        '
        Me.JalnorexLine192.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal1
        Me.JalnorexLine192.Location = New System.Drawing.Point(33, 524)
        Me.JalnorexLine192.Name = "JalnorexLine192"
        Me.JalnorexLine192.Size = New System.Drawing.Size(471, 1)
        Me.JalnorexLine192.TabIndex = 2263
        Me.JalnorexLine192.TabStop = False
        '
        'JalnorexLine191
        '
        Me.JalnorexLine191.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal1
        Me.JalnorexLine191.Location = New System.Drawing.Point(0, 496)
        Me.JalnorexLine191.Name = "JalnorexLine191"
        Me.JalnorexLine191.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine191.TabIndex = 2262
        Me.JalnorexLine191.TabStop = False
        '
        'lblKingaku22
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKingaku22.Appearance = appearance5
        Me.lblKingaku22.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku22.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku22.JustifyFull = True
        Me.lblKingaku22.Location = New System.Drawing.Point(8, 555)
        Me.lblKingaku22.Name = "lblKingaku22"
        Me.lblKingaku22.Size = New System.Drawing.Size(128, 22)
        Me.lblKingaku22.TabIndex = 2261
        Me.lblKingaku22.Text = "予定申告税額"
        '
        'JalnorexLine190
        '
        Me.JalnorexLine190.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal1
        Me.JalnorexLine190.Location = New System.Drawing.Point(0, 468)
        Me.JalnorexLine190.Name = "JalnorexLine190"
        Me.JalnorexLine190.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine190.TabIndex = 2260
        Me.JalnorexLine190.TabStop = False
        '
        'JalnorexLine189
        '
        Me.JalnorexLine189.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal1
        Me.JalnorexLine189.Location = New System.Drawing.Point(0, 440)
        Me.JalnorexLine189.Name = "JalnorexLine189"
        Me.JalnorexLine189.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine189.TabIndex = 2257
        Me.JalnorexLine189.TabStop = False
        '
        'lblNo24
        '
        Me.lblNo24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo24.IsEllipse = True
        Me.lblNo24.Location = New System.Drawing.Point(356, 612)
        Me.lblNo24.Name = "lblNo24"
        Me.lblNo24.Size = New System.Drawing.Size(20, 20)
        Me.lblNo24.TabIndex = 2255
        Me.lblNo24.TabStop = False
        Me.lblNo24.Text = "28"
        Me.lblNo24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo23
        '
        Me.lblNo23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo23.IsEllipse = True
        Me.lblNo23.Location = New System.Drawing.Point(356, 584)
        Me.lblNo23.Name = "lblNo23"
        Me.lblNo23.Size = New System.Drawing.Size(20, 20)
        Me.lblNo23.TabIndex = 2254
        Me.lblNo23.TabStop = False
        Me.lblNo23.Text = "27"
        Me.lblNo23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo22
        '
        Me.lblNo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo22.IsEllipse = True
        Me.lblNo22.Location = New System.Drawing.Point(356, 556)
        Me.lblNo22.Name = "lblNo22"
        Me.lblNo22.Size = New System.Drawing.Size(20, 20)
        Me.lblNo22.TabIndex = 2253
        Me.lblNo22.TabStop = False
        Me.lblNo22.Text = "26"
        Me.lblNo22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo21
        '
        Me.lblNo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo21.IsEllipse = True
        Me.lblNo21.Location = New System.Drawing.Point(356, 472)
        Me.lblNo21.Name = "lblNo21"
        Me.lblNo21.Size = New System.Drawing.Size(20, 20)
        Me.lblNo21.TabIndex = 2252
        Me.lblNo21.TabStop = False
        Me.lblNo21.Text = "23"
        Me.lblNo21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo20
        '
        Me.lblNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo20.IsEllipse = True
        Me.lblNo20.Location = New System.Drawing.Point(356, 444)
        Me.lblNo20.Name = "lblNo20"
        Me.lblNo20.Size = New System.Drawing.Size(20, 20)
        Me.lblNo20.TabIndex = 2251
        Me.lblNo20.TabStop = False
        Me.lblNo20.Text = "22"
        Me.lblNo20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo19
        '
        Me.lblNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo19.IsEllipse = True
        Me.lblNo19.Location = New System.Drawing.Point(356, 416)
        Me.lblNo19.Name = "lblNo19"
        Me.lblNo19.Size = New System.Drawing.Size(20, 20)
        Me.lblNo19.TabIndex = 2250
        Me.lblNo19.TabStop = False
        Me.lblNo19.Text = "21"
        Me.lblNo19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo18
        '
        Me.lblNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo18.IsEllipse = True
        Me.lblNo18.Location = New System.Drawing.Point(356, 388)
        Me.lblNo18.Name = "lblNo18"
        Me.lblNo18.Size = New System.Drawing.Size(20, 20)
        Me.lblNo18.TabIndex = 2249
        Me.lblNo18.TabStop = False
        Me.lblNo18.Text = "20"
        Me.lblNo18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine188
        '
        Me.JalnorexLine188.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal1
        Me.JalnorexLine188.Location = New System.Drawing.Point(0, 412)
        Me.JalnorexLine188.Name = "JalnorexLine188"
        Me.JalnorexLine188.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine188.TabIndex = 2248
        Me.JalnorexLine188.TabStop = False
        '
        'lblJigyoZei18Note
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblJigyoZei18Note.Appearance = appearance6
        Me.lblJigyoZei18Note.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoZei18Note.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZei18Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZei18Note.Location = New System.Drawing.Point(133, 388)
        Me.lblJigyoZei18Note.Name = "lblJigyoZei18Note"
        Me.lblJigyoZei18Note.Size = New System.Drawing.Size(223, 22)
        Me.lblJigyoZei18Note.TabIndex = 2247
        Me.lblJigyoZei18Note.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'lbl17Calc40
        '
        Me.lbl17Calc40.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl17Calc40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl17Calc40.IsEllipse = True
        Me.lbl17Calc40.Location = New System.Drawing.Point(252, 360)
        Me.lbl17Calc40.Name = "lbl17Calc40"
        Me.lbl17Calc40.Size = New System.Drawing.Size(20, 20)
        Me.lbl17Calc40.TabIndex = 2245
        Me.lbl17Calc40.TabStop = False
        Me.lbl17Calc40.Text = "41"
        Me.lbl17Calc40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZei17Note
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblJigyoZei17Note.Appearance = appearance7
        Me.lblJigyoZei17Note.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoZei17Note.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZei17Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZei17Note.Location = New System.Drawing.Point(236, 360)
        Me.lblJigyoZei17Note.Name = "lblJigyoZei17Note"
        Me.lblJigyoZei17Note.Size = New System.Drawing.Size(112, 22)
        Me.lblJigyoZei17Note.TabIndex = 2244
        Me.lblJigyoZei17Note.Text = "(　　　の 金 額)"
        '
        'JalnorexLine186
        '
        Me.JalnorexLine186.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal1
        Me.JalnorexLine186.Location = New System.Drawing.Point(0, 384)
        Me.JalnorexLine186.Name = "JalnorexLine186"
        Me.JalnorexLine186.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine186.TabIndex = 2242
        Me.JalnorexLine186.TabStop = False
        '
        'JalnorexLine185
        '
        Me.JalnorexLine185.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal1
        Me.JalnorexLine185.Location = New System.Drawing.Point(508, 356)
        Me.JalnorexLine185.Name = "JalnorexLine185"
        Me.JalnorexLine185.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine185.TabIndex = 2241
        Me.JalnorexLine185.TabStop = False
        '
        'lblTitleDofukenminZei
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblTitleDofukenminZei.Appearance = appearance8
        Me.lblTitleDofukenminZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitleDofukenminZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitleDofukenminZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleDofukenminZei.JustifyFull = True
        Me.lblTitleDofukenminZei.Location = New System.Drawing.Point(516, 332)
        Me.lblTitleDofukenminZei.Name = "lblTitleDofukenminZei"
        Me.lblTitleDofukenminZei.Size = New System.Drawing.Size(304, 22)
        Me.lblTitleDofukenminZei.TabIndex = 2240
        Me.lblTitleDofukenminZei.Text = "　　道府県民税　　"
        '
        'lblTitleJigyoZei
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblTitleJigyoZei.Appearance = appearance9
        Me.lblTitleJigyoZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitleJigyoZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitleJigyoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleJigyoZei.JustifyFull = True
        Me.lblTitleJigyoZei.Location = New System.Drawing.Point(8, 332)
        Me.lblTitleJigyoZei.Name = "lblTitleJigyoZei"
        Me.lblTitleJigyoZei.Size = New System.Drawing.Size(328, 22)
        Me.lblTitleJigyoZei.TabIndex = 2239
        Me.lblTitleJigyoZei.Text = "　　事業税　　"
        '
        'JalnorexLine184
        '
        Me.JalnorexLine184.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal1
        Me.JalnorexLine184.Location = New System.Drawing.Point(0, 356)
        Me.JalnorexLine184.Name = "JalnorexLine184"
        Me.JalnorexLine184.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine184.TabIndex = 2238
        Me.JalnorexLine184.TabStop = False
        '
        'lblPlate1
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblPlate1.Appearance = appearance10
        Me.lblPlate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPlate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlate1.Location = New System.Drawing.Point(0, -1)
        Me.lblPlate1.Name = "lblPlate1"
        Me.lblPlate1.Size = New System.Drawing.Size(360, 45)
        Me.lblPlate1.TabIndex = 2234
        '
        'lblNo32
        '
        Me.lblNo32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo32.IsEllipse = True
        Me.lblNo32.Location = New System.Drawing.Point(160, 782)
        Me.lblNo32.Name = "lblNo32"
        Me.lblNo32.Size = New System.Drawing.Size(20, 20)
        Me.lblNo32.TabIndex = 2109
        Me.lblNo32.TabStop = False
        Me.lblNo32.Text = "32"
        Me.lblNo32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo31
        '
        Me.lblNo31.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo31.IsEllipse = True
        Me.lblNo31.Location = New System.Drawing.Point(160, 754)
        Me.lblNo31.Name = "lblNo31"
        Me.lblNo31.Size = New System.Drawing.Size(20, 20)
        Me.lblNo31.TabIndex = 2108
        Me.lblNo31.TabStop = False
        Me.lblNo31.Text = "31"
        Me.lblNo31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo28Tsuika
        '
        Me.lblNo28Tsuika.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo28Tsuika.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo28Tsuika.IsEllipse = True
        Me.lblNo28Tsuika.Location = New System.Drawing.Point(160, 724)
        Me.lblNo28Tsuika.Name = "lblNo28Tsuika"
        Me.lblNo28Tsuika.Size = New System.Drawing.Size(20, 20)
        Me.lblNo28Tsuika.TabIndex = 2079
        Me.lblNo28Tsuika.TabStop = False
        Me.lblNo28Tsuika.Text = "30"
        Me.lblNo28Tsuika.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo25
        '
        Me.lblNo25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo25.IsEllipse = True
        Me.lblNo25.Location = New System.Drawing.Point(160, 696)
        Me.lblNo25.Name = "lblNo25"
        Me.lblNo25.Size = New System.Drawing.Size(20, 20)
        Me.lblNo25.TabIndex = 2078
        Me.lblNo25.TabStop = False
        Me.lblNo25.Text = "29"
        Me.lblNo25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine110.Location = New System.Drawing.Point(772, 580)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine110.TabIndex = 1955
        Me.JalnorexLine110.TabStop = False
        '
        'lblTsuki
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblTsuki.Appearance = appearance11
        Me.lblTsuki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTsuki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki.Location = New System.Drawing.Point(808, 584)
        Me.lblTsuki.Name = "lblTsuki"
        Me.lblTsuki.Size = New System.Drawing.Size(12, 50)
        Me.lblTsuki.TabIndex = 1954
        Me.lblTsuki.Text = "月"
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine109.Location = New System.Drawing.Point(804, 580)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine109.TabIndex = 1953
        Me.JalnorexLine109.TabStop = False
        '
        'lblNo17
        '
        Me.lblNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo17.IsEllipse = True
        Me.lblNo17.Location = New System.Drawing.Point(356, 360)
        Me.lblNo17.Name = "lblNo17"
        Me.lblNo17.Size = New System.Drawing.Size(20, 20)
        Me.lblNo17.TabIndex = 1949
        Me.lblNo17.TabStop = False
        Me.lblNo17.Text = "19"
        Me.lblNo17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal1
        Me.JalnorexLine107.Location = New System.Drawing.Point(508, 692)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine107.TabIndex = 1946
        Me.JalnorexLine107.TabStop = False
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal1
        Me.JalnorexLine106.Location = New System.Drawing.Point(528, 636)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(296, 1)
        Me.JalnorexLine106.TabIndex = 1944
        Me.JalnorexLine106.TabStop = False
        '
        'txtKingaku23
        '
        Me.txtKingaku23.BackColor = System.Drawing.Color.White
        Me.txtKingaku23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku23.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku23.Location = New System.Drawing.Point(388, 585)
        Me.txtKingaku23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku23.Name = "txtKingaku23"
        Me.txtKingaku23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.GoToNextControl, GrapeCity.Win.Input.KeyActions.GoToPreviousControl})
        Me.txtKingaku23.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku23.TabIndex = 36
        Me.txtKingaku23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku23.Value = Nothing
        '
        'lblKingaku06
        '
        appearance12.TextHAlignAsString = "Right"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblKingaku06.Appearance = appearance12
        Me.lblKingaku06.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku06.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku06.Location = New System.Drawing.Point(536, 668)
        Me.lblKingaku06.Name = "lblKingaku06"
        Me.lblKingaku06.Size = New System.Drawing.Size(140, 22)
        Me.lblKingaku06.TabIndex = 44
        Me.lblKingaku06.Text = "円 × ⑤/12"
        '
        'lblKingaku05
        '
        appearance13.TextVAlignAsString = "Middle"
        Me.lblKingaku05.Appearance = appearance13
        Me.lblKingaku05.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku05.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku05.Location = New System.Drawing.Point(532, 584)
        Me.lblKingaku05.Name = "lblKingaku05"
        Me.lblKingaku05.Size = New System.Drawing.Size(148, 50)
        Me.lblKingaku05.TabIndex = 1940
        Me.lblKingaku05.Text = "算定期間中において事務所等を有していた月数"
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine104.Location = New System.Drawing.Point(528, 580)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(1, 112)
        Me.JalnorexLine104.TabIndex = 1939
        Me.JalnorexLine104.TabStop = False
        '
        'lblKintoWari
        '
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblKintoWari.Appearance = appearance14
        Me.lblKintoWari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintoWari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintoWari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoWari.Location = New System.Drawing.Point(510, 584)
        Me.lblKintoWari.Name = "lblKintoWari"
        Me.lblKintoWari.Size = New System.Drawing.Size(16, 106)
        Me.lblKintoWari.TabIndex = 1938
        Me.lblKintoWari.Text = "均" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "割" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'lblNo16
        '
        Me.lblNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo16.IsEllipse = True
        Me.lblNo16.Location = New System.Drawing.Point(684, 1095)
        Me.lblNo16.Name = "lblNo16"
        Me.lblNo16.Size = New System.Drawing.Size(20, 20)
        Me.lblNo16.TabIndex = 1937
        Me.lblNo16.TabStop = False
        Me.lblNo16.Text = "18"
        Me.lblNo16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo15
        '
        Me.lblNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo15.IsEllipse = True
        Me.lblNo15.Location = New System.Drawing.Point(684, 1066)
        Me.lblNo15.Name = "lblNo15"
        Me.lblNo15.Size = New System.Drawing.Size(20, 20)
        Me.lblNo15.TabIndex = 1936
        Me.lblNo15.TabStop = False
        Me.lblNo15.Text = "17"
        Me.lblNo15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo14
        '
        Me.lblNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo14.IsEllipse = True
        Me.lblNo14.Location = New System.Drawing.Point(684, 1034)
        Me.lblNo14.Name = "lblNo14"
        Me.lblNo14.Size = New System.Drawing.Size(20, 20)
        Me.lblNo14.TabIndex = 1935
        Me.lblNo14.TabStop = False
        Me.lblNo14.Text = "16"
        Me.lblNo14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo13
        '
        Me.lblNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo13.IsEllipse = True
        Me.lblNo13.Location = New System.Drawing.Point(684, 1004)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.Size = New System.Drawing.Size(20, 20)
        Me.lblNo13.TabIndex = 1934
        Me.lblNo13.TabStop = False
        Me.lblNo13.Text = "15"
        Me.lblNo13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku16
        '
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKingaku16.Appearance = appearance15
        Me.lblKingaku16.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku16.JustifyFull = True
        Me.lblKingaku16.Location = New System.Drawing.Point(514, 1094)
        Me.lblKingaku16.Name = "lblKingaku16"
        Me.lblKingaku16.Size = New System.Drawing.Size(166, 11)
        Me.lblKingaku16.TabIndex = 1924
        Me.lblKingaku16.Text = "差引法人税割額"
        '
        'lblKingaku44
        '
        appearance16.TextVAlignAsString = "Middle"
        Me.lblKingaku44.Appearance = appearance16
        Me.lblKingaku44.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku44.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku44.JustifyFull = True
        Me.lblKingaku44.Location = New System.Drawing.Point(272, 1092)
        Me.lblKingaku44.Name = "lblKingaku44"
        Me.lblKingaku44.Size = New System.Drawing.Size(84, 22)
        Me.lblKingaku44.TabIndex = 1876
        Me.lblKingaku44.Text = "収入割"
        '
        'lblUchi40
        '
        Me.lblUchi40.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchi40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUchi40.IsEllipse = True
        Me.lblUchi40.Location = New System.Drawing.Point(3, 1061)
        Me.lblUchi40.Name = "lblUchi40"
        Me.lblUchi40.Size = New System.Drawing.Size(16, 16)
        Me.lblUchi40.TabIndex = 1872
        Me.lblUchi40.TabStop = False
        Me.lblUchi40.Text = "41"
        Me.lblUchi40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUchi
        '
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblUchi.Appearance = appearance17
        Me.lblUchi.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUchi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchi.Location = New System.Drawing.Point(3, 1080)
        Me.lblUchi.Name = "lblUchi"
        Me.lblUchi.Size = New System.Drawing.Size(16, 32)
        Me.lblUchi.TabIndex = 1871
        Me.lblUchi.Text = "の内訳"

    End Sub
End Class
