Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lbl14CalcSig06
        '
        Me.lbl14CalcSig06.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14CalcSig06.Location = New System.Drawing.Point(552, 1040)
        Me.lbl14CalcSig06.Name = "lbl14CalcSig06"
        Me.lbl14CalcSig06.Size = New System.Drawing.Size(12, 16)
        Me.lbl14CalcSig06.TabIndex = 2332
        Me.lbl14CalcSig06.Text = "+"
        '
        'lbl14CalcSig02
        '
        Appearance124.TextHAlignAsString = "Center"
        Appearance124.TextVAlignAsString = "Middle"
        Me.lbl14CalcSig02.Appearance = Appearance124
        Me.lbl14CalcSig02.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl14CalcSig02.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl14CalcSig02.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14CalcSig02.Location = New System.Drawing.Point(576, 1040)
        Me.lbl14CalcSig02.Name = "lbl14CalcSig02"
        Me.lbl14CalcSig02.Size = New System.Drawing.Size(12, 16)
        Me.lbl14CalcSig02.TabIndex = 2333
        Me.lbl14CalcSig02.Text = "-"
        '
        'lbl14CalcSig01
        '
        Appearance125.TextHAlignAsString = "Center"
        Appearance125.TextVAlignAsString = "Middle"
        Me.lbl14CalcSig01.Appearance = Appearance125
        Me.lbl14CalcSig01.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl14CalcSig01.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl14CalcSig01.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14CalcSig01.Location = New System.Drawing.Point(528, 1040)
        Me.lbl14CalcSig01.Name = "lbl14CalcSig01"
        Me.lbl14CalcSig01.Size = New System.Drawing.Size(12, 16)
        Me.lbl14CalcSig01.TabIndex = 2332
        Me.lbl14CalcSig01.Text = "-"
        '
        'lblKingaku13
        '
        Appearance126.TextVAlignAsString = "Middle"
        Me.lblKingaku13.Appearance = Appearance126
        Me.lblKingaku13.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku13.Location = New System.Drawing.Point(514, 1001)
        Me.lblKingaku13.Name = "lblKingaku13"
        Me.lblKingaku13.Size = New System.Drawing.Size(166, 26)
        Me.lblKingaku13.TabIndex = 2329
        Me.lblKingaku13.Text = "租税条約の実施に係る法人税割額の控除額"
        '
        'lblZennenMeisaiForeignShotokuKojoGaku
        '
        Appearance127.TextVAlignAsString = "Middle"
        Me.lblZennenMeisaiForeignShotokuKojoGaku.Appearance = Appearance127
        Me.lblZennenMeisaiForeignShotokuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenMeisaiForeignShotokuKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenMeisaiForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiForeignShotokuKojoGaku.Location = New System.Drawing.Point(514, 912)
        Me.lblZennenMeisaiForeignShotokuKojoGaku.Name = "lblZennenMeisaiForeignShotokuKojoGaku"
        Me.lblZennenMeisaiForeignShotokuKojoGaku.Size = New System.Drawing.Size(166, 29)
        Me.lblZennenMeisaiForeignShotokuKojoGaku.TabIndex = 2328
        Me.lblZennenMeisaiForeignShotokuKojoGaku.Text = "外国関係会社等に係る控除対象所得税額等相当額の控除額"
        '
        'lblKingaku14
        '
        Appearance128.TextVAlignAsString = "Middle"
        Me.lblKingaku14.Appearance = Appearance128
        Me.lblKingaku14.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku14.JustifyFull = True
        Me.lblKingaku14.Location = New System.Drawing.Point(514, 1030)
        Me.lblKingaku14.Name = "lblKingaku14"
        Me.lblKingaku14.Size = New System.Drawing.Size(166, 10)
        Me.lblKingaku14.TabIndex = 2327
        Me.lblKingaku14.Text = "納付すべき法人税割額"
        '
        'lblKingaku10
        '
        Appearance129.TextVAlignAsString = "Middle"
        Me.lblKingaku10.Appearance = Appearance129
        Me.lblKingaku10.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku10.JustifyFull = True
        Me.lblKingaku10.Location = New System.Drawing.Point(514, 946)
        Me.lblKingaku10.Name = "lblKingaku10"
        Me.lblKingaku10.Size = New System.Drawing.Size(166, 22)
        Me.lblKingaku10.TabIndex = 2326
        Me.lblKingaku10.Text = "外国の法人税等の額の控除額"
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine71.Location = New System.Drawing.Point(0, 1117)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine71.TabIndex = 2323
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine182
        '
        Me.JalnorexLine182.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine182.Location = New System.Drawing.Point(708, 778)
        Me.JalnorexLine182.Name = "JalnorexLine182"
        Me.JalnorexLine182.Size = New System.Drawing.Size(1, 369)
        Me.JalnorexLine182.TabIndex = 2322
        Me.JalnorexLine182.TabStop = False
        '
        'JalnorexLine178
        '
        Me.JalnorexLine178.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine178.Location = New System.Drawing.Point(0, 1003)
        Me.JalnorexLine178.Name = "JalnorexLine178"
        Me.JalnorexLine178.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine178.TabIndex = 2320
        Me.JalnorexLine178.TabStop = False
        '
        'lblNo38
        '
        Me.lblNo38.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo38.IsEllipse = True
        Me.lblNo38.Location = New System.Drawing.Point(364, 980)
        Me.lblNo38.Name = "lblNo38"
        Me.lblNo38.Size = New System.Drawing.Size(20, 20)
        Me.lblNo38.TabIndex = 2319
        Me.lblNo38.TabStop = False
        Me.lblNo38.Text = "39"
        Me.lblNo38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku37
        '
        Appearance130.TextHAlignAsString = "Center"
        Appearance130.TextVAlignAsString = "Middle"
        Me.lblKingaku37.Appearance = Appearance130
        Me.lblKingaku37.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku37.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku37.JustifyFull = True
        Me.lblKingaku37.Location = New System.Drawing.Point(8, 922)
        Me.lblKingaku37.Name = "lblKingaku37"
        Me.lblKingaku37.Size = New System.Drawing.Size(172, 22)
        Me.lblKingaku37.TabIndex = 2318
        Me.lblKingaku37.Text = "合計事業税額"
        '
        'JalnorexLine177
        '
        Me.JalnorexLine177.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine177.Location = New System.Drawing.Point(508, 778)
        Me.JalnorexLine177.Name = "JalnorexLine177"
        Me.JalnorexLine177.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine177.TabIndex = 2317
        Me.JalnorexLine177.TabStop = False
        '
        'lblHojinZeiMeisai
        '
        Appearance131.TextHAlignAsString = "Center"
        Appearance131.TextVAlignAsString = "Middle"
        Me.lblHojinZeiMeisai.Appearance = Appearance131
        Me.lblHojinZeiMeisai.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZeiMeisai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiMeisai.JustifyFull = True
        Me.lblHojinZeiMeisai.Location = New System.Drawing.Point(514, 752)
        Me.lblHojinZeiMeisai.Name = "lblHojinZeiMeisai"
        Me.lblHojinZeiMeisai.Size = New System.Drawing.Size(304, 22)
        Me.lblHojinZeiMeisai.TabIndex = 2316
        Me.lblHojinZeiMeisai.Text = "前事業年度の法人税割額の明細"
        '
        'lbl07CalcSig
        '
        Appearance132.TextHAlignAsString = "Center"
        Appearance132.TextVAlignAsString = "Middle"
        Me.lbl07CalcSig.Appearance = Appearance132
        Me.lbl07CalcSig.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl07CalcSig.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl07CalcSig.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl07CalcSig.Location = New System.Drawing.Point(644, 722)
        Me.lbl07CalcSig.Name = "lbl07CalcSig"
        Me.lbl07CalcSig.Size = New System.Drawing.Size(12, 22)
        Me.lbl07CalcSig.TabIndex = 2311
        Me.lbl07CalcSig.Text = "＋"
        '
        'lbl07Calc05
        '
        Me.lbl07Calc05.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl07Calc05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl07Calc05.IsEllipse = True
        Me.lbl07Calc05.Location = New System.Drawing.Point(656, 722)
        Me.lbl07Calc05.Name = "lbl07Calc05"
        Me.lbl07Calc05.Size = New System.Drawing.Size(20, 20)
        Me.lbl07Calc05.TabIndex = 2310
        Me.lbl07Calc05.TabStop = False
        Me.lbl07Calc05.Text = "6"
        Me.lbl07Calc05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl07Calc04
        '
        Me.lbl07Calc04.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl07Calc04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl07Calc04.IsEllipse = True
        Me.lbl07Calc04.Location = New System.Drawing.Point(624, 722)
        Me.lbl07Calc04.Name = "lbl07Calc04"
        Me.lbl07Calc04.Size = New System.Drawing.Size(20, 20)
        Me.lbl07Calc04.TabIndex = 2309
        Me.lbl07Calc04.TabStop = False
        Me.lbl07Calc04.Text = "4"
        Me.lbl07Calc04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku07
        '
        Appearance133.TextVAlignAsString = "Middle"
        Me.lblKingaku07.Appearance = Appearance133
        Me.lblKingaku07.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku07.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku07.Location = New System.Drawing.Point(514, 696)
        Me.lblKingaku07.Name = "lblKingaku07"
        Me.lblKingaku07.Size = New System.Drawing.Size(160, 28)
        Me.lblKingaku07.TabIndex = 2308
        Me.lblKingaku07.Text = "この申告により納付すべき道府県民税額"
        '
        'JalnorexLine202
        '
        Me.JalnorexLine202.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine202.Location = New System.Drawing.Point(508, 746)
        Me.JalnorexLine202.Name = "JalnorexLine202"
        Me.JalnorexLine202.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine202.TabIndex = 2307
        Me.JalnorexLine202.TabStop = False
        '
        'JalnorexLine201
        '
        Me.JalnorexLine201.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine201.Location = New System.Drawing.Point(508, 748)
        Me.JalnorexLine201.Name = "JalnorexLine201"
        Me.JalnorexLine201.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine201.TabIndex = 2306
        Me.JalnorexLine201.TabStop = False
        '
        'lblKingaku25
        '
        Appearance134.TextHAlignAsString = "Center"
        Appearance134.TextVAlignAsString = "Middle"
        Me.lblKingaku25.Appearance = Appearance134
        Me.lblKingaku25.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku25.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku25.JustifyFull = True
        Me.lblKingaku25.Location = New System.Drawing.Point(28, 696)
        Me.lblKingaku25.Name = "lblKingaku25"
        Me.lblKingaku25.Size = New System.Drawing.Size(124, 22)
        Me.lblKingaku25.TabIndex = 2304
        Me.lblKingaku25.Text = "所得金額総額"
        '
        'lbl04CalcSig
        '
        Appearance135.TextHAlignAsString = "Center"
        Appearance135.TextVAlignAsString = "Middle"
        Me.lbl04CalcSig.Appearance = Appearance135
        Me.lbl04CalcSig.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl04CalcSig.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl04CalcSig.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04CalcSig.Location = New System.Drawing.Point(644, 558)
        Me.lbl04CalcSig.Name = "lbl04CalcSig"
        Me.lbl04CalcSig.Size = New System.Drawing.Size(12, 22)
        Me.lbl04CalcSig.TabIndex = 2303
        Me.lbl04CalcSig.Text = "－"
        '
        'lbl04Calc03
        '
        Me.lbl04Calc03.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04Calc03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl04Calc03.IsEllipse = True
        Me.lbl04Calc03.Location = New System.Drawing.Point(656, 558)
        Me.lbl04Calc03.Name = "lbl04Calc03"
        Me.lbl04Calc03.Size = New System.Drawing.Size(20, 20)
        Me.lbl04Calc03.TabIndex = 2302
        Me.lbl04Calc03.TabStop = False
        Me.lbl04Calc03.Text = "3"
        Me.lbl04Calc03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl04Calc02
        '
        Me.lbl04Calc02.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04Calc02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl04Calc02.IsEllipse = True
        Me.lbl04Calc02.Location = New System.Drawing.Point(624, 558)
        Me.lbl04Calc02.Name = "lbl04Calc02"
        Me.lbl04Calc02.Size = New System.Drawing.Size(20, 20)
        Me.lbl04Calc02.TabIndex = 2301
        Me.lbl04Calc02.TabStop = False
        Me.lbl04Calc02.Text = "2"
        Me.lbl04Calc02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(556, 442)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(116, 1)
        Me.JalnorexLine41.TabIndex = 2300
        Me.JalnorexLine41.TabStop = False
        '
        'lbl02Calc01
        '
        Me.lbl02Calc01.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02Calc01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl02Calc01.IsEllipse = True
        Me.lbl02Calc01.Location = New System.Drawing.Point(520, 440)
        Me.lbl02Calc01.Name = "lbl02Calc01"
        Me.lbl02Calc01.Size = New System.Drawing.Size(20, 20)
        Me.lbl02Calc01.TabIndex = 2299
        Me.lbl02Calc01.TabStop = False
        Me.lbl02Calc01.Text = "1"
        Me.lbl02Calc01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl02Bunbo
        '
        Appearance136.TextVAlignAsString = "Middle"
        Me.lbl02Bunbo.Appearance = Appearance136
        Me.lbl02Bunbo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl02Bunbo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl02Bunbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02Bunbo.Location = New System.Drawing.Point(560, 444)
        Me.lbl02Bunbo.Name = "lbl02Bunbo"
        Me.lbl02Bunbo.Size = New System.Drawing.Size(92, 20)
        Me.lbl02Bunbo.TabIndex = 2298
        Me.lbl02Bunbo.Text = "前事業年度の月数"
        '
        'lbl02Bunshi
        '
        Appearance137.TextVAlignAsString = "Middle"
        Me.lbl02Bunshi.Appearance = Appearance137
        Me.lbl02Bunshi.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl02Bunshi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl02Bunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02Bunshi.Location = New System.Drawing.Point(604, 430)
        Me.lbl02Bunshi.Name = "lbl02Bunshi"
        Me.lbl02Bunshi.Size = New System.Drawing.Size(16, 12)
        Me.lbl02Bunshi.TabIndex = 2297
        Me.lbl02Bunshi.Text = "6"
        '
        'lbl02CalcSig
        '
        Appearance138.TextVAlignAsString = "Middle"
        Me.lbl02CalcSig.Appearance = Appearance138
        Me.lbl02CalcSig.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl02CalcSig.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl02CalcSig.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02CalcSig.Location = New System.Drawing.Point(540, 442)
        Me.lbl02CalcSig.Name = "lbl02CalcSig"
        Me.lbl02CalcSig.Size = New System.Drawing.Size(16, 16)
        Me.lbl02CalcSig.TabIndex = 2296
        Me.lbl02CalcSig.Text = "×"
        '
        'lblKingaku02
        '
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblKingaku02.Appearance = Appearance139
        Me.lblKingaku02.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku02.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku02.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku02.JustifyFull = True
        Me.lblKingaku02.Location = New System.Drawing.Point(516, 416)
        Me.lblKingaku02.Name = "lblKingaku02"
        Me.lblKingaku02.Size = New System.Drawing.Size(160, 14)
        Me.lblKingaku02.TabIndex = 2295
        Me.lblKingaku02.Text = "予定申告税額"
        '
        'lbl01Calc16
        '
        Me.lbl01Calc16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01Calc16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl01Calc16.IsEllipse = True
        Me.lbl01Calc16.Location = New System.Drawing.Point(580, 388)
        Me.lbl01Calc16.Name = "lbl01Calc16"
        Me.lbl01Calc16.Size = New System.Drawing.Size(20, 20)
        Me.lbl01Calc16.TabIndex = 2294
        Me.lbl01Calc16.TabStop = False
        Me.lbl01Calc16.Text = "18"
        Me.lbl01Calc16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku01Note
        '
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblKingaku01Note.Appearance = Appearance140
        Me.lblKingaku01Note.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku01Note.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku01Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku01Note.Location = New System.Drawing.Point(564, 388)
        Me.lblKingaku01Note.Name = "lblKingaku01Note"
        Me.lblKingaku01Note.Size = New System.Drawing.Size(112, 22)
        Me.lblKingaku01Note.TabIndex = 2293
        Me.lblKingaku01Note.Text = "(　　　の 金 額)"
        '
        'JalnorexLine200
        '
        Me.JalnorexLine200.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine200.Location = New System.Drawing.Point(0, 692)
        Me.JalnorexLine200.Name = "JalnorexLine200"
        Me.JalnorexLine200.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine200.TabIndex = 2292
        Me.JalnorexLine200.TabStop = False
        '
        'lblTekiyo
        '
        Appearance141.TextHAlignAsString = "Center"
        Appearance141.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = Appearance141
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTekiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.JustifyFull = True
        Me.lblTekiyo.Location = New System.Drawing.Point(8, 668)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(172, 22)
        Me.lblTekiyo.TabIndex = 2291
        Me.lblTekiyo.Text = "　摘要　"
        '
        'JalnorexLine198
        '
        Me.JalnorexLine198.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine198.Location = New System.Drawing.Point(388, 664)
        Me.JalnorexLine198.Name = "JalnorexLine198"
        Me.JalnorexLine198.Size = New System.Drawing.Size(1, 674)
        Me.JalnorexLine198.TabIndex = 2289
        Me.JalnorexLine198.TabStop = False
        '
        'JalnorexLine197
        '
        Me.JalnorexLine197.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine197.Location = New System.Drawing.Point(0, 664)
        Me.JalnorexLine197.Name = "JalnorexLine197"
        Me.JalnorexLine197.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine197.TabIndex = 2288
        Me.JalnorexLine197.TabStop = False
        '
        'lblJigyoZeiMeisaiu
        '
        Appearance142.TextHAlignAsString = "Center"
        Appearance142.TextVAlignAsString = "Middle"
        Me.lblJigyoZeiMeisaiu.Appearance = Appearance142
        Me.lblJigyoZeiMeisaiu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoZeiMeisaiu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZeiMeisaiu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZeiMeisaiu.JustifyFull = True
        Me.lblJigyoZeiMeisaiu.Location = New System.Drawing.Point(43, 641)
        Me.lblJigyoZeiMeisaiu.Name = "lblJigyoZeiMeisaiu"
        Me.lblJigyoZeiMeisaiu.Size = New System.Drawing.Size(420, 22)
        Me.lblJigyoZeiMeisaiu.TabIndex = 2287
        Me.lblJigyoZeiMeisaiu.Text = "　前事業年度の事業税額・特別法人事業税額の明細　"
        '
        'JalnorexLine196
        '
        Me.JalnorexLine196.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine196.Location = New System.Drawing.Point(508, 580)
        Me.JalnorexLine196.Name = "JalnorexLine196"
        Me.JalnorexLine196.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine196.TabIndex = 2286
        Me.JalnorexLine196.TabStop = False
        '
        'JalnorexLine195
        '
        Me.JalnorexLine195.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine195.Location = New System.Drawing.Point(0, 638)
        Me.JalnorexLine195.Name = "JalnorexLine195"
        Me.JalnorexLine195.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine195.TabIndex = 2285
        Me.JalnorexLine195.TabStop = False
        '
        'lbl22CalcSig01
        '
        Appearance143.TextHAlignAsString = "Center"
        Appearance143.TextVAlignAsString = "Middle"
        Me.lbl22CalcSig01.Appearance = Appearance143
        Me.lbl22CalcSig01.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl22CalcSig01.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl22CalcSig01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22CalcSig01.Location = New System.Drawing.Point(203, 555)
        Me.lbl22CalcSig01.Name = "lbl22CalcSig01"
        Me.lbl22CalcSig01.Size = New System.Drawing.Size(12, 22)
        Me.lbl22CalcSig01.TabIndex = 2284
        Me.lbl22CalcSig01.Text = "＋"
        '
        'lbl22CalcSig02
        '
        Appearance144.TextHAlignAsString = "Center"
        Appearance144.TextVAlignAsString = "Middle"
        Me.lbl22CalcSig02.Appearance = Appearance144
        Me.lbl22CalcSig02.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl22CalcSig02.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl22CalcSig02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22CalcSig02.Location = New System.Drawing.Point(239, 555)
        Me.lbl22CalcSig02.Name = "lbl22CalcSig02"
        Me.lbl22CalcSig02.Size = New System.Drawing.Size(12, 22)
        Me.lbl22CalcSig02.TabIndex = 2283
        Me.lbl22CalcSig02.Text = "＋"
        '
        'lbl22CalcSig03
        '
        Appearance145.TextHAlignAsString = "Center"
        Appearance145.TextVAlignAsString = "Middle"
        Me.lbl22CalcSig03.Appearance = Appearance145
        Me.lbl22CalcSig03.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl22CalcSig03.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl22CalcSig03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22CalcSig03.Location = New System.Drawing.Point(275, 555)
        Me.lbl22CalcSig03.Name = "lbl22CalcSig03"
        Me.lbl22CalcSig03.Size = New System.Drawing.Size(12, 22)
        Me.lbl22CalcSig03.TabIndex = 2282
        Me.lbl22CalcSig03.Text = "＋"
        '
        'lbl24CalcSig01
        '
        Appearance146.TextHAlignAsString = "Center"
        Appearance146.TextVAlignAsString = "Middle"
        Me.lbl24CalcSig01.Appearance = Appearance146
        Me.lbl24CalcSig01.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl24CalcSig01.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl24CalcSig01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24CalcSig01.Location = New System.Drawing.Point(312, 612)
        Me.lbl24CalcSig01.Name = "lbl24CalcSig01"
        Me.lbl24CalcSig01.Size = New System.Drawing.Size(12, 22)
        Me.lbl24CalcSig01.TabIndex = 2281
        Me.lbl24CalcSig01.Text = "－"
        '
        'lbl24Calc23
        '
        Me.lbl24Calc23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24Calc23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl24Calc23.IsEllipse = True
        Me.lbl24Calc23.Location = New System.Drawing.Point(324, 612)
        Me.lbl24Calc23.Name = "lbl24Calc23"
        Me.lbl24Calc23.Size = New System.Drawing.Size(20, 20)
        Me.lbl24Calc23.TabIndex = 2280
        Me.lbl24Calc23.TabStop = False
        Me.lbl24Calc23.Text = "27"
        Me.lbl24Calc23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl24Calc22
        '
        Me.lbl24Calc22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24Calc22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl24Calc22.IsEllipse = True
        Me.lbl24Calc22.Location = New System.Drawing.Point(292, 612)
        Me.lbl24Calc22.Name = "lbl24Calc22"
        Me.lbl24Calc22.Size = New System.Drawing.Size(20, 20)
        Me.lbl24Calc22.TabIndex = 2279
        Me.lbl24Calc22.TabStop = False
        Me.lbl24Calc22.Text = "26"
        Me.lbl24Calc22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22Calc21
        '
        Me.lbl22Calc21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22Calc21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl22Calc21.IsEllipse = True
        Me.lbl22Calc21.Location = New System.Drawing.Point(289, 556)
        Me.lbl22Calc21.Name = "lbl22Calc21"
        Me.lbl22Calc21.Size = New System.Drawing.Size(20, 20)
        Me.lbl22Calc21.TabIndex = 2278
        Me.lbl22Calc21.TabStop = False
        Me.lbl22Calc21.Text = "23"
        Me.lbl22Calc21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22Calc20
        '
        Me.lbl22Calc20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22Calc20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl22Calc20.IsEllipse = True
        Me.lbl22Calc20.Location = New System.Drawing.Point(252, 556)
        Me.lbl22Calc20.Name = "lbl22Calc20"
        Me.lbl22Calc20.Size = New System.Drawing.Size(20, 20)
        Me.lbl22Calc20.TabIndex = 2277
        Me.lbl22Calc20.TabStop = False
        Me.lbl22Calc20.Text = "22"
        Me.lbl22Calc20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22Calc19
        '
        Me.lbl22Calc19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22Calc19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl22Calc19.IsEllipse = True
        Me.lbl22Calc19.Location = New System.Drawing.Point(217, 556)
        Me.lbl22Calc19.Name = "lbl22Calc19"
        Me.lbl22Calc19.Size = New System.Drawing.Size(20, 20)
        Me.lbl22Calc19.TabIndex = 2276
        Me.lbl22Calc19.TabStop = False
        Me.lbl22Calc19.Text = "21"
        Me.lbl22Calc19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22Calc18
        '
        Me.lbl22Calc18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22Calc18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl22Calc18.IsEllipse = True
        Me.lbl22Calc18.Location = New System.Drawing.Point(182, 556)
        Me.lbl22Calc18.Name = "lbl22Calc18"
        Me.lbl22Calc18.Size = New System.Drawing.Size(20, 20)
        Me.lbl22Calc18.TabIndex = 2275
        Me.lbl22Calc18.TabStop = False
        Me.lbl22Calc18.Text = "20"
        Me.lbl22Calc18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl21Calc44
        '
        Me.lbl21Calc44.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21Calc44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl21Calc44.IsEllipse = True
        Me.lbl21Calc44.Location = New System.Drawing.Point(144, 472)
        Me.lbl21Calc44.Name = "lbl21Calc44"
        Me.lbl21Calc44.Size = New System.Drawing.Size(20, 20)
        Me.lbl21Calc44.TabIndex = 2274
        Me.lbl21Calc44.TabStop = False
        Me.lbl21Calc44.Text = "45"
        Me.lbl21Calc44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl20Calc43
        '
        Me.lbl20Calc43.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl20Calc43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl20Calc43.IsEllipse = True
        Me.lbl20Calc43.Location = New System.Drawing.Point(144, 444)
        Me.lbl20Calc43.Name = "lbl20Calc43"
        Me.lbl20Calc43.Size = New System.Drawing.Size(20, 20)
        Me.lbl20Calc43.TabIndex = 2273
        Me.lbl20Calc43.TabStop = False
        Me.lbl20Calc43.Text = "44"
        Me.lbl20Calc43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19Calc42
        '
        Me.lbl19Calc42.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl19Calc42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl19Calc42.IsEllipse = True
        Me.lbl19Calc42.Location = New System.Drawing.Point(144, 416)
        Me.lbl19Calc42.Name = "lbl19Calc42"
    End Sub

End Class
