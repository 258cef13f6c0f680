Partial Class frmHtsC06_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblEnchoUmu
        '
        Me.lblEnchoUmu.Location = New System.Drawing.Point(512, 1437)
        Me.lblEnchoUmu.Name = "lblEnchoUmu"
        Me.lblEnchoUmu.Size = New System.Drawing.Size(190, 34)
        Me.lblEnchoUmu.TabIndex = 2028
        Me.lblEnchoUmu.Text = "申告期限の延長の処分(承認)の有無"
        '
        'lblChoshuYuyoZeiGaku
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblChoshuYuyoZeiGaku.Appearance = appearance1
        Me.lblChoshuYuyoZeiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChoshuYuyoZeiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChoshuYuyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoshuYuyoZeiGaku.JustifyFull = True
        Me.lblChoshuYuyoZeiGaku.Location = New System.Drawing.Point(4, 1580)
        Me.lblChoshuYuyoZeiGaku.Name = "lblChoshuYuyoZeiGaku"
        Me.lblChoshuYuyoZeiGaku.Size = New System.Drawing.Size(352, 26)
        Me.lblChoshuYuyoZeiGaku.TabIndex = 2027
        Me.lblChoshuYuyoZeiGaku.Text = "法第15条の4の徴収猶予を受けようとする税額"
        '
        'lblChoshuYuyoZeiGakuNo
        '
        Me.lblChoshuYuyoZeiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoshuYuyoZeiGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChoshuYuyoZeiGakuNo.IsEllipse = True
        Me.lblChoshuYuyoZeiGakuNo.Location = New System.Drawing.Point(364, 1583)
        Me.lblChoshuYuyoZeiGakuNo.Name = "lblChoshuYuyoZeiGakuNo"
        Me.lblChoshuYuyoZeiGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblChoshuYuyoZeiGakuNo.TabIndex = 2026
        Me.lblChoshuYuyoZeiGakuNo.TabStop = False
        Me.lblChoshuYuyoZeiGakuNo.Text = "71"
        Me.lblChoshuYuyoZeiGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKessanKakuteiDate
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKessanKakuteiDate.Appearance = appearance3
        Me.lblKessanKakuteiDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessanKakuteiDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessanKakuteiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanKakuteiDate.JustifyFull = True
        Me.lblKessanKakuteiDate.Location = New System.Drawing.Point(512, 1337)
        Me.lblKessanKakuteiDate.Name = "lblKessanKakuteiDate"
        Me.lblKessanKakuteiDate.Size = New System.Drawing.Size(190, 32)
        Me.lblKessanKakuteiDate.TabIndex = 2017
        Me.lblKessanKakuteiDate.Text = "決算確定の日"
        '
        'lblHojinShotokuGakuNo
        '
        Me.lblHojinShotokuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinShotokuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHojinShotokuGakuNo.IsEllipse = True
        Me.lblHojinShotokuGakuNo.Location = New System.Drawing.Point(364, 1553)
        Me.lblHojinShotokuGakuNo.Name = "lblHojinShotokuGakuNo"
        Me.lblHojinShotokuGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblHojinShotokuGakuNo.TabIndex = 2016
        Me.lblHojinShotokuGakuNo.TabStop = False
        Me.lblHojinShotokuGakuNo.Text = "70"
        Me.lblHojinShotokuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotalNo
        '
        Me.lblShotokuSashihikiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuSashihikiTotalNo.IsEllipse = True
        Me.lblShotokuSashihikiTotalNo.Location = New System.Drawing.Point(364, 1492)
        Me.lblShotokuSashihikiTotalNo.Name = "lblShotokuSashihikiTotalNo"
        Me.lblShotokuSashihikiTotalNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuSashihikiTotalNo.TabIndex = 2009
        Me.lblShotokuSashihikiTotalNo.TabStop = False
        Me.lblShotokuSashihikiTotalNo.Text = "68"
        Me.lblShotokuSashihikiTotalNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuToukiKojoGakuNo
        '
        Me.lblShotokuToukiKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToukiKojoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuToukiKojoGakuNo.IsEllipse = True
        Me.lblShotokuToukiKojoGakuNo.Location = New System.Drawing.Point(364, 1523)
        Me.lblShotokuToukiKojoGakuNo.Name = "lblShotokuToukiKojoGakuNo"
        Me.lblShotokuToukiKojoGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuToukiKojoGakuNo.TabIndex = 2008
        Me.lblShotokuToukiKojoGakuNo.TabStop = False
        Me.lblShotokuToukiKojoGakuNo.Text = "69"
        Me.lblShotokuToukiKojoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuGaikokuHojinZeiNo
        '
        Me.lblShotokuGaikokuHojinZeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGaikokuHojinZeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuGaikokuHojinZeiNo.IsEllipse = True
        Me.lblShotokuGaikokuHojinZeiNo.Location = New System.Drawing.Point(364, 1462)
        Me.lblShotokuGaikokuHojinZeiNo.Name = "lblShotokuGaikokuHojinZeiNo"
        Me.lblShotokuGaikokuHojinZeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuGaikokuHojinZeiNo.TabIndex = 2007
        Me.lblShotokuGaikokuHojinZeiNo.TabStop = False
        Me.lblShotokuGaikokuHojinZeiNo.Text = "67"
        Me.lblShotokuGaikokuHojinZeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuToshiModoshiGakuNo
        '
        Me.lblShotokuToshiModoshiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToshiModoshiGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuToshiModoshiGakuNo.IsEllipse = True
        Me.lblShotokuToshiModoshiGakuNo.Location = New System.Drawing.Point(364, 1432)
        Me.lblShotokuToshiModoshiGakuNo.Name = "lblShotokuToshiModoshiGakuNo"
        Me.lblShotokuToshiModoshiGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuToshiModoshiGakuNo.TabIndex = 2006
        Me.lblShotokuToshiModoshiGakuNo.TabStop = False
        Me.lblShotokuToshiModoshiGakuNo.Text = "66"
        Me.lblShotokuToshiModoshiGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuToshiKuriireGakuNo
        '
        Me.lblShotokuToshiKuriireGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToshiKuriireGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuToshiKuriireGakuNo.IsEllipse = True
        Me.lblShotokuToshiKuriireGakuNo.Location = New System.Drawing.Point(364, 1402)
        Me.lblShotokuToshiKuriireGakuNo.Name = "lblShotokuToshiKuriireGakuNo"
        Me.lblShotokuToshiKuriireGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuToshiKuriireGakuNo.TabIndex = 2005
        Me.lblShotokuToshiKuriireGakuNo.TabStop = False
        Me.lblShotokuToshiKuriireGakuNo.Text = "65"
        Me.lblShotokuToshiKuriireGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuKasanShotokuZeiNo
        '
        Me.lblShotokuKasanShotokuZeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKasanShotokuZeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuKasanShotokuZeiNo.IsEllipse = True
        Me.lblShotokuKasanShotokuZeiNo.Location = New System.Drawing.Point(364, 1372)
        Me.lblShotokuKasanShotokuZeiNo.Name = "lblShotokuKasanShotokuZeiNo"
        Me.lblShotokuKasanShotokuZeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuKasanShotokuZeiNo.TabIndex = 2004
        Me.lblShotokuKasanShotokuZeiNo.TabStop = False
        Me.lblShotokuKasanShotokuZeiNo.Text = "64"
        Me.lblShotokuKasanShotokuZeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuGakuNo
        '
        Me.lblShotokuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuGakuNo.IsEllipse = True
        Me.lblShotokuGakuNo.Location = New System.Drawing.Point(364, 1342)
        Me.lblShotokuGakuNo.Name = "lblShotokuGakuNo"
        Me.lblShotokuGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuGakuNo.TabIndex = 2003
        Me.lblShotokuGakuNo.TabStop = False
        Me.lblShotokuGakuNo.Text = "63"
        Me.lblShotokuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotalCalc9
        '
        Me.lblShotokuSashihikiTotalCalc9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuSashihikiTotalCalc9.IsEllipse = True
        Me.lblShotokuSashihikiTotalCalc9.Location = New System.Drawing.Point(208, 1492)
        Me.lblShotokuSashihikiTotalCalc9.Name = "lblShotokuSashihikiTotalCalc9"
        Me.lblShotokuSashihikiTotalCalc9.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuSashihikiTotalCalc9.TabIndex = 2000
        Me.lblShotokuSashihikiTotalCalc9.TabStop = False
        Me.lblShotokuSashihikiTotalCalc9.Text = "67"
        Me.lblShotokuSashihikiTotalCalc9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotalCalc8
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotalCalc8.Appearance = appearance4
        Me.lblShotokuSashihikiTotalCalc8.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuSashihikiTotalCalc8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuSashihikiTotalCalc8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc8.Location = New System.Drawing.Point(196, 1492)
        Me.lblShotokuSashihikiTotalCalc8.Name = "lblShotokuSashihikiTotalCalc8"
        Me.lblShotokuSashihikiTotalCalc8.Size = New System.Drawing.Size(12, 18)
        Me.lblShotokuSashihikiTotalCalc8.TabIndex = 1999
        Me.lblShotokuSashihikiTotalCalc8.Text = "－"
        '
        'lblShotokuSashihikiTotalCalc7
        '
        Me.lblShotokuSashihikiTotalCalc7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuSashihikiTotalCalc7.IsEllipse = True
        Me.lblShotokuSashihikiTotalCalc7.Location = New System.Drawing.Point(176, 1492)
        Me.lblShotokuSashihikiTotalCalc7.Name = "lblShotokuSashihikiTotalCalc7"
        Me.lblShotokuSashihikiTotalCalc7.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuSashihikiTotalCalc7.TabIndex = 1998
        Me.lblShotokuSashihikiTotalCalc7.TabStop = False
        Me.lblShotokuSashihikiTotalCalc7.Text = "66"
        Me.lblShotokuSashihikiTotalCalc7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotalCalc5
        '
        Me.lblShotokuSashihikiTotalCalc5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuSashihikiTotalCalc5.IsEllipse = True
        Me.lblShotokuSashihikiTotalCalc5.Location = New System.Drawing.Point(144, 1492)
        Me.lblShotokuSashihikiTotalCalc5.Name = "lblShotokuSashihikiTotalCalc5"
        Me.lblShotokuSashihikiTotalCalc5.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuSashihikiTotalCalc5.TabIndex = 1997
        Me.lblShotokuSashihikiTotalCalc5.TabStop = False
        Me.lblShotokuSashihikiTotalCalc5.Text = "65"
        Me.lblShotokuSashihikiTotalCalc5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotalCalc6
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotalCalc6.Appearance = appearance5
        Me.lblShotokuSashihikiTotalCalc6.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuSashihikiTotalCalc6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuSashihikiTotalCalc6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc6.Location = New System.Drawing.Point(164, 1492)
        Me.lblShotokuSashihikiTotalCalc6.Name = "lblShotokuSashihikiTotalCalc6"
        Me.lblShotokuSashihikiTotalCalc6.Size = New System.Drawing.Size(12, 18)
        Me.lblShotokuSashihikiTotalCalc6.TabIndex = 1996
        Me.lblShotokuSashihikiTotalCalc6.Text = "－"
        '
        'lblShotokuSashihikiTotalCalc4
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotalCalc4.Appearance = appearance6
        Me.lblShotokuSashihikiTotalCalc4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuSashihikiTotalCalc4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuSashihikiTotalCalc4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc4.Location = New System.Drawing.Point(132, 1492)
        Me.lblShotokuSashihikiTotalCalc4.Name = "lblShotokuSashihikiTotalCalc4"
        Me.lblShotokuSashihikiTotalCalc4.Size = New System.Drawing.Size(12, 18)
        Me.lblShotokuSashihikiTotalCalc4.TabIndex = 1995
        Me.lblShotokuSashihikiTotalCalc4.Text = "＋"
        '
        'lblShotokuSashihikiTotalCalc2
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotalCalc2.Appearance = appearance7
        Me.lblShotokuSashihikiTotalCalc2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuSashihikiTotalCalc2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuSashihikiTotalCalc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc2.Location = New System.Drawing.Point(100, 1492)
        Me.lblShotokuSashihikiTotalCalc2.Name = "lblShotokuSashihikiTotalCalc2"
        Me.lblShotokuSashihikiTotalCalc2.Size = New System.Drawing.Size(12, 18)
        Me.lblShotokuSashihikiTotalCalc2.TabIndex = 1994
        Me.lblShotokuSashihikiTotalCalc2.Text = "＋"
        '
        'lblShotokuSashihikiTotalCalc3
        '
        Me.lblShotokuSashihikiTotalCalc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuSashihikiTotalCalc3.IsEllipse = True
        Me.lblShotokuSashihikiTotalCalc3.Location = New System.Drawing.Point(112, 1492)
        Me.lblShotokuSashihikiTotalCalc3.Name = "lblShotokuSashihikiTotalCalc3"
        Me.lblShotokuSashihikiTotalCalc3.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuSashihikiTotalCalc3.TabIndex = 1993
        Me.lblShotokuSashihikiTotalCalc3.TabStop = False
        Me.lblShotokuSashihikiTotalCalc3.Text = "64"
        Me.lblShotokuSashihikiTotalCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotalCalc1
        '
        Me.lblShotokuSashihikiTotalCalc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotalCalc1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuSashihikiTotalCalc1.IsEllipse = True
        Me.lblShotokuSashihikiTotalCalc1.Location = New System.Drawing.Point(80, 1492)
        Me.lblShotokuSashihikiTotalCalc1.Name = "lblShotokuSashihikiTotalCalc1"
        Me.lblShotokuSashihikiTotalCalc1.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuSashihikiTotalCalc1.TabIndex = 1992
        Me.lblShotokuSashihikiTotalCalc1.TabStop = False
        Me.lblShotokuSashihikiTotalCalc1.Text = "63"
        Me.lblShotokuSashihikiTotalCalc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuSashihikiTotal
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblShotokuSashihikiTotal.Appearance = appearance8
        Me.lblShotokuSashihikiTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuSashihikiTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuSashihikiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSashihikiTotal.JustifyFull = True
        Me.lblShotokuSashihikiTotal.Location = New System.Drawing.Point(24, 1490)
        Me.lblShotokuSashihikiTotal.Name = "lblShotokuSashihikiTotal"
        Me.lblShotokuSashihikiTotal.Size = New System.Drawing.Size(32, 24)
        Me.lblShotokuSashihikiTotal.TabIndex = 1990
        Me.lblShotokuSashihikiTotal.Text = "仮計"
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine124.Location = New System.Drawing.Point(20, 1517)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine124.TabIndex = 1989
        Me.JalnorexLine124.TabStop = False
        '
        'lblShotokuToukiKojoGaku
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblShotokuToukiKojoGaku.Appearance = appearance9
        Me.lblShotokuToukiKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuToukiKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuToukiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToukiKojoGaku.Location = New System.Drawing.Point(24, 1520)
        Me.lblShotokuToukiKojoGaku.Name = "lblShotokuToukiKojoGaku"
        Me.lblShotokuToukiKojoGaku.Size = New System.Drawing.Size(332, 25)
        Me.lblShotokuToukiKojoGaku.TabIndex = 1988
        Me.lblShotokuToukiKojoGaku.Text = "繰越欠損金額等若しくは災害損失欠損金額又は債務免除　等があった場合の欠損金額等の当期控除額"
        '
        'lblGensan
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblGensan.Appearance = appearance10
        Me.lblGensan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensan.Location = New System.Drawing.Point(23, 1430)
        Me.lblGensan.Name = "lblGensan"
        Me.lblGensan.Size = New System.Drawing.Size(16, 54)
        Me.lblGensan.TabIndex = 1987
        Me.lblGensan.Text = "減" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine123.Location = New System.Drawing.Point(20, 1487)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine123.TabIndex = 1986
        Me.JalnorexLine123.TabStop = False
        '
        'lblShotokuGaikokuHojinZei
        '
        appearance11.TextVAlignAsString = "Middle"
        Me.lblShotokuGaikokuHojinZei.Appearance = appearance11
        Me.lblShotokuGaikokuHojinZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuGaikokuHojinZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuGaikokuHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGaikokuHojinZei.Location = New System.Drawing.Point(44, 1460)
        Me.lblShotokuGaikokuHojinZei.Name = "lblShotokuGaikokuHojinZei"
        Me.lblShotokuGaikokuHojinZei.Size = New System.Drawing.Size(312, 25)
        Me.lblShotokuGaikokuHojinZei.TabIndex = 1985
        Me.lblShotokuGaikokuHojinZei.Text = "外国の事業に帰属する所得以外の所得に対して課さ　れた外国法人税額"
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine122.Location = New System.Drawing.Point(40, 1457)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(464, 1)
        Me.JalnorexLine122.TabIndex = 1984
        Me.JalnorexLine122.TabStop = False
        '
        'lblShotokuToshiModoshiGaku
        '
        appearance12.TextVAlignAsString = "Middle"
        Me.lblShotokuToshiModoshiGaku.Appearance = appearance12
        Me.lblShotokuToshiModoshiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuToshiModoshiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuToshiModoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToshiModoshiGaku.Location = New System.Drawing.Point(44, 1430)
        Me.lblShotokuToshiModoshiGaku.Name = "lblShotokuToshiModoshiGaku"
        Me.lblShotokuToshiModoshiGaku.Size = New System.Drawing.Size(312, 25)
        Me.lblShotokuToshiModoshiGaku.TabIndex = 1983
        Me.lblShotokuToshiModoshiGaku.Text = "益金の額に算入した海外投資等損失準備金勘定から　の戻入額"
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine121.Location = New System.Drawing.Point(20, 1427)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine121.TabIndex = 1982
        Me.JalnorexLine121.TabStop = False
        '
        'lblShotokuToshiKuriireGaku
        '
        appearance13.TextVAlignAsString = "Middle"
        Me.lblShotokuToshiKuriireGaku.Appearance = appearance13
        Me.lblShotokuToshiKuriireGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuToshiKuriireGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuToshiKuriireGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuToshiKuriireGaku.Location = New System.Drawing.Point(44, 1400)
        Me.lblShotokuToshiKuriireGaku.Name = "lblShotokuToshiKuriireGaku"
        Me.lblShotokuToshiKuriireGaku.Size = New System.Drawing.Size(312, 25)
        Me.lblShotokuToshiKuriireGaku.TabIndex = 1981
        Me.lblShotokuToshiKuriireGaku.Text = "損金の額に算入した海外投資等損失準備金勘定への　繰入額"
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine120.Location = New System.Drawing.Point(40, 1397)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(464, 1)
        Me.JalnorexLine120.TabIndex = 1980
        Me.JalnorexLine120.TabStop = False
        '
        'lblShotokuKasanShotokuZei
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblShotokuKasanShotokuZei.Appearance = appearance2
        Me.lblShotokuKasanShotokuZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuKasanShotokuZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuKasanShotokuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKasanShotokuZei.Location = New System.Drawing.Point(44, 1370)
        Me.lblShotokuKasanShotokuZei.Name = "lblShotokuKasanShotokuZei"
        Me.lblShotokuKasanShotokuZei.Size = New System.Drawing.Size(312, 24)
        Me.lblShotokuKasanShotokuZei.TabIndex = 1979
        Me.lblShotokuKasanShotokuZei.Text = "損金の額に算入した所得税額及び復興特別所得税額"
        '
        'lblKasan
        '
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblKasan.Appearance = appearance18
        Me.lblKasan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasan.Location = New System.Drawing.Point(23, 1369)
        Me.lblKasan.Name = "lblKasan"
        Me.lblKasan.Size = New System.Drawing.Size(16, 54)
        Me.lblKasan.TabIndex = 1978
        Me.lblKasan.Text = "加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine119.Location = New System.Drawing.Point(40, 1367)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine119.TabIndex = 1977
        Me.JalnorexLine119.TabStop = False
        '
        'JalnorexLine118
        '
        Me.JalnorexLine118.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine118.Location = New System.Drawing.Point(20, 1367)
        Me.JalnorexLine118.Name = "JalnorexLine118"
        Me.JalnorexLine118.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine118.TabIndex = 1976
        Me.JalnorexLine118.TabStop = False
        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine115.Location = New System.Drawing.Point(20, 1338)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(1, 210)
        Me.JalnorexLine115.TabIndex = 1972
        Me.JalnorexLine115.TabStop = False
        '
        'lblShotokuKingakuCalc
        '
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblShotokuKingakuCalc.Appearance = appearance19
        Me.lblShotokuKingakuCalc.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuKingakuCalc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuKingakuCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKingakuCalc.Location = New System.Drawing.Point(3, 1348)
        Me.lblShotokuKingakuCalc.Name = "lblShotokuKingakuCalc"
        Me.lblShotokuKingakuCalc.Size = New System.Drawing.Size(16, 188)
        Me.lblShotokuKingakuCalc.TabIndex = 1971
        Me.lblShotokuKingakuCalc.Text = "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "得" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "訳"
        '
        'lblNo25
        '
        Me.lblNo25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo25.IsEllipse = True
        Me.lblNo25.Location = New System.Drawing.Point(684, 1176)
        Me.lblNo25.Name = "lblNo25"
        Me.lblNo25.Size = New System.Drawing.Size(20, 20)
        Me.lblNo25.TabIndex = 1969
        Me.lblNo25.TabStop = False
        Me.lblNo25.Text = "25"
        Me.lblNo25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo24
        '
        Me.lblNo24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo24.IsEllipse = True
        Me.lblNo24.Location = New System.Drawing.Point(684, 1145)
        Me.lblNo24.Name = "lblNo24"
        Me.lblNo24.Size = New System.Drawing.Size(20, 20)
        Me.lblNo24.TabIndex = 1968
        Me.lblNo24.TabStop = False
        Me.lblNo24.Text = "24"
        Me.lblNo24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine113
        '
        Me.JalnorexLine113.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine113.Location = New System.Drawing.Point(508, 1137)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(317, 3)
        Me.JalnorexLine113.TabIndex = 1967
        Me.JalnorexLine113.TabStop = False
        '
        'lblKingaku23Calc22
        '
        Me.lblKingaku23Calc22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku23Calc22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku23Calc22.IsEllipse = True
        Me.lblKingaku23Calc22.Location = New System.Drawing.Point(656, 1112)
        Me.lblKingaku23Calc22.Name = "lblKingaku23Calc22"
        Me.lblKingaku23Calc22.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku23Calc22.TabIndex = 1966
        Me.lblKingaku23Calc22.TabStop = False
        Me.lblKingaku23Calc22.Text = "22"
        Me.lblKingaku23Calc22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku23CalcSig
        '
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblKingaku23CalcSig.Appearance = appearance14
        Me.lblKingaku23CalcSig.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku23CalcSig.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku23CalcSig.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku23CalcSig.Location = New System.Drawing.Point(639, 1111)
        Me.lblKingaku23CalcSig.Name = "lblKingaku23CalcSig"
        Me.lblKingaku23CalcSig.Size = New System.Drawing.Size(12, 18)
        Me.lblKingaku23CalcSig.TabIndex = 1965
        Me.lblKingaku23CalcSig.Text = "－"
        '
        'lblKingaku23Calc21
        '
        Me.lblKingaku23Calc21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku23Calc21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku23Calc21.IsEllipse = True
        Me.lblKingaku23Calc21.Location = New System.Drawing.Point(612, 1112)
        Me.lblKingaku23Calc21.Name = "lblKingaku23Calc21"
        Me.lblKingaku23Calc21.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku23Calc21.TabIndex = 1964
        Me.lblKingaku23Calc21.TabStop = False
        Me.lblKingaku23Calc21.Text = "21"
        Me.lblKingaku23Calc21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku23
        '
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKingaku23.Appearance = appearance15
        Me.lblKingaku23.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku23.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku23.Location = New System.Drawing.Point(512, 1108)
        Me.lblKingaku23.Name = "lblKingaku23"
        Me.lblKingaku23.Size = New System.Drawing.Size(68, 26)
        Me.lblKingaku23.TabIndex = 1963
        Me.lblKingaku23.Text = "差　　　引"
        '
        'lblKingaku22Calc21
        '
        Me.lblKingaku22Calc21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku22Calc21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku22Calc21.IsEllipse = True
        Me.lblKingaku22Calc21.Location = New System.Drawing.Point(512, 1080)
        Me.lblKingaku22Calc21.Name = "lblKingaku22Calc21"
        Me.lblKingaku22Calc21.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku22Calc21.TabIndex = 1961
        Me.lblKingaku22Calc21.TabStop = False
        Me.lblKingaku22Calc21.Text = "21"
        Me.lblKingaku22Calc21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo23
        '
        Me.lblNo23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo23.IsEllipse = True
        Me.lblNo23.Location = New System.Drawing.Point(684, 1112)
        Me.lblNo23.Name = "lblNo23"
        Me.lblNo23.Size = New System.Drawing.Size(20, 20)
        Me.lblNo23.TabIndex = 1960
        Me.lblNo23.TabStop = False
        Me.lblNo23.Text = "23"
        Me.lblNo23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku22
        '
        appearance16.TextVAlignAsString = "Middle"
        Me.lblKingaku22.Appearance = appearance16
        Me.lblKingaku22.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku22.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku22.Location = New System.Drawing.Point(534, 1078)
        Me.lblKingaku22.Name = "lblKingaku22"
        Me.lblKingaku22.Size = New System.Drawing.Size(116, 26)
        Me.lblKingaku22.TabIndex = 1959
        Me.lblKingaku22.Text = "のうち見込納付額"
        '
        'lblKingaku21
        '
        appearance17.TextVAlignAsString = "Middle"
        Me.lblKingaku21.Appearance = appearance17
        Me.lblKingaku21.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku21.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
