Partial Public Class frmHtsYoteiDofukenSono2Jiyo
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.TabIndex = 2323
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine182
        '
        Me.JalnorexLine182.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine182.Location = New System.Drawing.Point(708, 34)
        Me.JalnorexLine182.Name = "JalnorexLine182"
        Me.JalnorexLine182.Size = New System.Drawing.Size(1, 419)
        Me.JalnorexLine182.TabIndex = 2322
        Me.JalnorexLine182.TabStop = False
        '
        'JalnorexLine178
        '
        Me.JalnorexLine178.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine178.Location = New System.Drawing.Point(0, 809)
        Me.JalnorexLine178.Name = "JalnorexLine178"
        Me.JalnorexLine178.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine178.TabIndex = 2320
        Me.JalnorexLine178.TabStop = False
        '
        'lblZennenKasouKeiriNo
        '
        Me.lblZennenKasouKeiriNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenKasouKeiriNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenKasouKeiriNo.IsEllipse = True
        Me.lblZennenKasouKeiriNo.Location = New System.Drawing.Point(366, 785)
        Me.lblZennenKasouKeiriNo.Name = "lblZennenKasouKeiriNo"
        Me.lblZennenKasouKeiriNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenKasouKeiriNo.TabIndex = 2319
        Me.lblZennenKasouKeiriNo.TabStop = False
        Me.lblZennenKasouKeiriNo.Text = "52"
        Me.lblZennenKasouKeiriNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenTotalJigyozei1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblZennenTotalJigyozei1.Appearance = Appearance5
        Me.lblZennenTotalJigyozei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenTotalJigyozei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenTotalJigyozei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenTotalJigyozei1.JustifyFull = True
        Me.lblZennenTotalJigyozei1.Location = New System.Drawing.Point(8, 726)
        Me.lblZennenTotalJigyozei1.Name = "lblZennenTotalJigyozei1"
        Me.lblZennenTotalJigyozei1.Size = New System.Drawing.Size(130, 22)
        Me.lblZennenTotalJigyozei1.TabIndex = 2318
        Me.lblZennenTotalJigyozei1.Text = "合計事業税額"
        '
        'JalnorexLine177
        '
        Me.JalnorexLine177.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine177.Location = New System.Drawing.Point(508, 34)
        Me.JalnorexLine177.Name = "JalnorexLine177"
        Me.JalnorexLine177.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine177.TabIndex = 2317
        Me.JalnorexLine177.TabStop = False
        '
        'lblHojinZeiMeisai
        '
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblHojinZeiMeisai.Appearance = Appearance175
        Me.lblHojinZeiMeisai.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZeiMeisai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiMeisai.JustifyFull = True
        Me.lblHojinZeiMeisai.Location = New System.Drawing.Point(514, 7)
        Me.lblHojinZeiMeisai.Name = "lblHojinZeiMeisai"
        Me.lblHojinZeiMeisai.Size = New System.Drawing.Size(304, 22)
        Me.lblHojinZeiMeisai.TabIndex = 2316
        Me.lblHojinZeiMeisai.Text = "前事業年度の法人税割額の明細"
        '
        'lblD1ZennenShotokuwariTotal
        '
        Appearance176.TextHAlignAsString = "Center"
        Appearance176.TextVAlignAsString = "Middle"
        Me.lblD1ZennenShotokuwariTotal.Appearance = Appearance176
        Me.lblD1ZennenShotokuwariTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ZennenShotokuwariTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ZennenShotokuwariTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ZennenShotokuwariTotal.JustifyFull = True
        Me.lblD1ZennenShotokuwariTotal.Location = New System.Drawing.Point(28, 99)
        Me.lblD1ZennenShotokuwariTotal.Name = "lblD1ZennenShotokuwariTotal"
        Me.lblD1ZennenShotokuwariTotal.Size = New System.Drawing.Size(124, 22)
        Me.lblD1ZennenShotokuwariTotal.TabIndex = 2304
        Me.lblD1ZennenShotokuwariTotal.Text = "所得金額総額"
        '
        'JalnorexLine200
        '
        Me.JalnorexLine200.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine200.Location = New System.Drawing.Point(0, 92)
        Me.JalnorexLine200.Name = "JalnorexLine200"
        Me.JalnorexLine200.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine200.TabIndex = 2292
        Me.JalnorexLine200.TabStop = False
        '
        'lblTekiyo
        '
        Appearance177.TextHAlignAsString = "Center"
        Appearance177.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = Appearance177
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTekiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.JustifyFull = True
        Me.lblTekiyo.Location = New System.Drawing.Point(7, 38)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(172, 22)
        Me.lblTekiyo.TabIndex = 2291
        Me.lblTekiyo.Text = "　摘要　"
        '
        'JalnorexLine198
        '
        Me.JalnorexLine198.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine198.Location = New System.Drawing.Point(391, 34)
        Me.JalnorexLine198.Name = "JalnorexLine198"
        Me.JalnorexLine198.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine198.TabIndex = 2289
        Me.JalnorexLine198.TabStop = False
        '
        'JalnorexLine197
        '
        Me.JalnorexLine197.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine197.Location = New System.Drawing.Point(0, 34)
        Me.JalnorexLine197.Name = "JalnorexLine197"
        Me.JalnorexLine197.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine197.TabIndex = 2288
        Me.JalnorexLine197.TabStop = False
        '
        'lblJigyoZeiMeisaiu
        '
        Appearance178.TextHAlignAsString = "Center"
        Appearance178.TextVAlignAsString = "Middle"
        Me.lblJigyoZeiMeisaiu.Appearance = Appearance178
        Me.lblJigyoZeiMeisaiu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoZeiMeisaiu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZeiMeisaiu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZeiMeisaiu.JustifyFull = True
        Me.lblJigyoZeiMeisaiu.Location = New System.Drawing.Point(42, 7)
        Me.lblJigyoZeiMeisaiu.Name = "lblJigyoZeiMeisaiu"
        Me.lblJigyoZeiMeisaiu.Size = New System.Drawing.Size(420, 22)
        Me.lblJigyoZeiMeisaiu.TabIndex = 2287
        Me.lblJigyoZeiMeisaiu.Text = "　前事業年度の事業税額・特別法人事業税額の明細　"
        '
        'lblD1ZennenFukakachiwariKazeiNo
        '
        Me.lblD1ZennenFukakachiwariKazeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ZennenFukakachiwariKazeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ZennenFukakachiwariKazeiNo.IsEllipse = True
        Me.lblD1ZennenFukakachiwariKazeiNo.Location = New System.Drawing.Point(160, 205)
        Me.lblD1ZennenFukakachiwariKazeiNo.Name = "lblD1ZennenFukakachiwariKazeiNo"
        Me.lblD1ZennenFukakachiwariKazeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD1ZennenFukakachiwariKazeiNo.TabIndex = 2109
        Me.lblD1ZennenFukakachiwariKazeiNo.TabStop = False
        Me.lblD1ZennenFukakachiwariKazeiNo.Text = "37"
        Me.lblD1ZennenFukakachiwariKazeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1ZennenFukakachiwariTotalNo
        '
        Me.lblD1ZennenFukakachiwariTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ZennenFukakachiwariTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ZennenFukakachiwariTotalNo.IsEllipse = True
        Me.lblD1ZennenFukakachiwariTotalNo.Location = New System.Drawing.Point(160, 170)
        Me.lblD1ZennenFukakachiwariTotalNo.Name = "lblD1ZennenFukakachiwariTotalNo"
        Me.lblD1ZennenFukakachiwariTotalNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD1ZennenFukakachiwariTotalNo.TabIndex = 2108
        Me.lblD1ZennenFukakachiwariTotalNo.TabStop = False
        Me.lblD1ZennenFukakachiwariTotalNo.Text = "36"
        Me.lblD1ZennenFukakachiwariTotalNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1ZennenShotokuwariShotokuGakuNo
        '
        Me.lblD1ZennenShotokuwariShotokuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ZennenShotokuwariShotokuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ZennenShotokuwariShotokuGakuNo.IsEllipse = True
        Me.lblD1ZennenShotokuwariShotokuGakuNo.Location = New System.Drawing.Point(160, 135)
        Me.lblD1ZennenShotokuwariShotokuGakuNo.Name = "lblD1ZennenShotokuwariShotokuGakuNo"
        Me.lblD1ZennenShotokuwariShotokuGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD1ZennenShotokuwariShotokuGakuNo.TabIndex = 2079
        Me.lblD1ZennenShotokuwariShotokuGakuNo.TabStop = False
        Me.lblD1ZennenShotokuwariShotokuGakuNo.Text = "35"
        Me.lblD1ZennenShotokuwariShotokuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1ZennenShotokuwariTotalNo
        '
        Me.lblD1ZennenShotokuwariTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ZennenShotokuwariTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ZennenShotokuwariTotalNo.IsEllipse = True
        Me.lblD1ZennenShotokuwariTotalNo.Location = New System.Drawing.Point(160, 100)
        Me.lblD1ZennenShotokuwariTotalNo.Name = "lblD1ZennenShotokuwariTotalNo"
        Me.lblD1ZennenShotokuwariTotalNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD1ZennenShotokuwariTotalNo.TabIndex = 2078
        Me.lblD1ZennenShotokuwariTotalNo.TabStop = False
        Me.lblD1ZennenShotokuwariTotalNo.Text = "34"
        Me.lblD1ZennenShotokuwariTotalNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiSashihikiHojinzeigakuNo
        '
        Me.lblZennenMeisaiSashihikiHojinzeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiSashihikiHojinzeigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiSashihikiHojinzeigakuNo.IsEllipse = True
        Me.lblZennenMeisaiSashihikiHojinzeigakuNo.Location = New System.Drawing.Point(684, 425)
        Me.lblZennenMeisaiSashihikiHojinzeigakuNo.Name = "lblZennenMeisaiSashihikiHojinzeigakuNo"
        Me.lblZennenMeisaiSashihikiHojinzeigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenMeisaiSashihikiHojinzeigakuNo.TabIndex = 1937
        Me.lblZennenMeisaiSashihikiHojinzeigakuNo.TabStop = False
        Me.lblZennenMeisaiSashihikiHojinzeigakuNo.Text = "33"
        Me.lblZennenMeisaiSashihikiHojinzeigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiTokubetsuTorimodoshiKojoGakuNo
        '
        Me.lblZennenMeisaiTokubetsuTorimodoshiKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiTokubetsuTorimodoshiKojoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiTokubetsuTorimodoshiKojoGakuNo.IsEllipse = True
        Me.lblZennenMeisaiTokubetsuTorimodoshiKojoGakuNo.Location = New System.Drawing.Point(684, 385)
        Me.lblZennenMeisaiTokubetsuTorimodoshiKojoGakuNo.Name = "lblZennenMeisaiTokubetsuTorimodoshiKojoGakuNo"
        Me.lblZennenMeisaiTokubetsuTorimodoshiKojoGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenMeisaiTokubetsuTorimodoshiKojoGakuNo.TabIndex = 1936
        Me.lblZennenMeisaiTokubetsuTorimodoshiKojoGakuNo.TabStop = False
        Me.lblZennenMeisaiTokubetsuTorimodoshiKojoGakuNo.Text = "32"
        Me.lblZennenMeisaiTokubetsuTorimodoshiKojoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiNoufuHojinzeiNo
        '
        Me.lblZennenMeisaiNoufuHojinzeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiNoufuHojinzeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiNoufuHojinzeiNo.IsEllipse = True
        Me.lblZennenMeisaiNoufuHojinzeiNo.Location = New System.Drawing.Point(684, 345)
        Me.lblZennenMeisaiNoufuHojinzeiNo.Name = "lblZennenMeisaiNoufuHojinzeiNo"
        Me.lblZennenMeisaiNoufuHojinzeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenMeisaiNoufuHojinzeiNo.TabIndex = 1935
        Me.lblZennenMeisaiNoufuHojinzeiNo.TabStop = False
        Me.lblZennenMeisaiNoufuHojinzeiNo.Text = "31"
        Me.lblZennenMeisaiNoufuHojinzeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiSozeiJoyakuNo
        '
        Me.lblZennenMeisaiSozeiJoyakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiSozeiJoyakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiSozeiJoyakuNo.IsEllipse = True
        Me.lblZennenMeisaiSozeiJoyakuNo.Location = New System.Drawing.Point(684, 310)
        Me.lblZennenMeisaiSozeiJoyakuNo.Name = "lblZennenMeisaiSozeiJoyakuNo"
        Me.lblZennenMeisaiSozeiJoyakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenMeisaiSozeiJoyakuNo.TabIndex = 1934
        Me.lblZennenMeisaiSozeiJoyakuNo.TabStop = False
        Me.lblZennenMeisaiSozeiJoyakuNo.Text = "30"
        Me.lblZennenMeisaiSozeiJoyakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiSashihikiHojinzeigaku1
        '
        Appearance179.TextVAlignAsString = "Middle"
        Me.lblZennenMeisaiSashihikiHojinzeigaku1.Appearance = Appearance179
        Me.lblZennenMeisaiSashihikiHojinzeigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenMeisaiSashihikiHojinzeigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenMeisaiSashihikiHojinzeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiSashihikiHojinzeigaku1.JustifyFull = True
        Me.lblZennenMeisaiSashihikiHojinzeigaku1.Location = New System.Drawing.Point(514, 418)
        Me.lblZennenMeisaiSashihikiHojinzeigaku1.Name = "lblZennenMeisaiSashihikiHojinzeigaku1"
        Me.lblZennenMeisaiSashihikiHojinzeigaku1.Size = New System.Drawing.Size(166, 16)
        Me.lblZennenMeisaiSashihikiHojinzeigaku1.TabIndex = 1924
        Me.lblZennenMeisaiSashihikiHojinzeigaku1.Text = "差引法人税割額"
        '
        'lblD1NofuJigyoZeiShunyuGaku
        '
        Appearance180.TextVAlignAsString = "Middle"
        Me.lblD1NofuJigyoZeiShunyuGaku.Appearance = Appearance180
        Me.lblD1NofuJigyoZeiShunyuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1NofuJigyoZeiShunyuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1NofuJigyoZeiShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1NofuJigyoZeiShunyuGaku.JustifyFull = True
        Me.lblD1NofuJigyoZeiShunyuGaku.Location = New System.Drawing.Point(272, 926)
        Me.lblD1NofuJigyoZeiShunyuGaku.Name = "lblD1NofuJigyoZeiShunyuGaku"
        Me.lblD1NofuJigyoZeiShunyuGaku.Size = New System.Drawing.Size(84, 22)
        Me.lblD1NofuJigyoZeiShunyuGaku.TabIndex = 1876
        Me.lblD1NofuJigyoZeiShunyuGaku.Text = "収入割"
        '
        'lblUchi1
        '
        Me.lblUchi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchi1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUchi1.IsEllipse = True
        Me.lblUchi1.Location = New System.Drawing.Point(3, 919)
        Me.lblUchi1.Name = "lblUchi1"
        Me.lblUchi1.Size = New System.Drawing.Size(16, 16)
        Me.lblUchi1.TabIndex = 1872
        Me.lblUchi1.TabStop = False
        Me.lblUchi1.Text = "54"
        Me.lblUchi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUchi2
        '
        Appearance181.TextHAlignAsString = "Center"
        Appearance181.TextVAlignAsString = "Middle"
        Me.lblUchi2.Appearance = Appearance181
        Me.lblUchi2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUchi2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchi2.Location = New System.Drawing.Point(3, 935)
        Me.lblUchi2.Name = "lblUchi2"
        Me.lblUchi2.Size = New System.Drawing.Size(16, 40)
        Me.lblUchi2.TabIndex = 1871
        Me.lblUchi2.Text = "の内訳"
        '
        'lblD1NofuJigyoZeiShotokuwariGaku
        '
        Appearance182.TextVAlignAsString = "Middle"
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Appearance = Appearance182
        Me.lblD1NofuJigyoZeiShotokuwariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1NofuJigyoZeiShotokuwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1NofuJigyoZeiShotokuwariGaku.JustifyFull = True
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Location = New System.Drawing.Point(28, 899)
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Name = "lblD1NofuJigyoZeiShotokuwariGaku"
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Size = New System.Drawing.Size(88, 22)
        Me.lblD1NofuJigyoZeiShotokuwariGaku.TabIndex = 1870
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Text = "所得割"
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine84.Location = New System.Drawing.Point(0, 867)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine84.TabIndex = 1868
        Me.JalnorexLine84.TabStop = False
        '
        'lblD1NofuJigyoZeiFukakachiGaku
        '
        Appearance183.TextVAlignAsString = "Middle"
        Me.lblD1NofuJigyoZeiFukakachiGaku.Appearance = Appearance183
        Me.lblD1NofuJigyoZeiFukakachiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1NofuJigyoZeiFukakachiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1NofuJigyoZeiFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1NofuJigyoZeiFukakachiGaku.JustifyFull = True
        Me.lblD1NofuJigyoZeiFukakachiGaku.Location = New System.Drawing.Point(272, 899)
        Me.lblD1NofuJigyoZeiFukakachiGaku.Name = "lblD1NofuJigyoZeiFukakachiGaku"
        Me.lblD1NofuJigyoZeiFukakachiGaku.Size = New System.Drawing.Size(84, 22)
        Me.lblD1NofuJigyoZeiFukakachiGaku.TabIndex = 1865
        Me.lblD1NofuJigyoZeiFukakachiGaku.Text = "付加価値割"
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine83.Location = New System.Drawing.Point(263, 896)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine83.TabIndex = 1864
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine82.Location = New System.Drawing.Point(163, 1061)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(1, 111)
        Me.JalnorexLine82.TabIndex = 1863
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine81.Location = New System.Drawing.Point(188, 1032)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 140)
        Me.JalnorexLine81.TabIndex = 1862
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine79.Location = New System.Drawing.Point(20, 867)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine79.TabIndex = 1860
        Me.JalnorexLine79.TabStop = False
        '
        'lblZennenNofuJigyozei8
        '
        Me.lblZennenNofuJigyozei8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenNofuJigyozei8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenNofuJigyozei8.IsEllipse = True
        Me.lblZennenNofuJigyozei8.Location = New System.Drawing.Point(328, 843)
        Me.lblZennenNofuJigyozei8.Name = "lblZennenNofuJigyozei8"
        Me.lblZennenNofuJigyozei8.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenNofuJigyozei8.TabIndex = 1854
        Me.lblZennenNofuJigyozei8.TabStop = False
        Me.lblZennenNofuJigyozei8.Text = "53"
        Me.lblZennenNofuJigyozei8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenNofuJigyozei7
        '
        Appearance184.TextHAlignAsString = "Center"
        Appearance184.TextVAlignAsString = "Middle"
        Me.lblZennenNofuJigyozei7.Appearance = Appearance184
        Me.lblZennenNofuJigyozei7.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenNofuJigyozei7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenNofuJigyozei7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenNofuJigyozei7.Location = New System.Drawing.Point(316, 845)
        Me.lblZennenNofuJigyozei7.Name = "lblZennenNofuJigyozei7"
        Me.lblZennenNofuJigyozei7.Size = New System.Drawing.Size(12, 16)
        Me.lblZennenNofuJigyozei7.TabIndex = 1852
        Me.lblZennenNofuJigyozei7.Text = "－"
        '
        'lblZennenNofuJigyozei5
        '
        Appearance185.TextHAlignAsString = "Center"
        Appearance185.TextVAlignAsString = "Middle"
        Me.lblZennenNofuJigyozei5.Appearance = Appearance185
        Me.lblZennenNofuJigyozei5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenNofuJigyozei5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenNofuJigyozei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenNofuJigyozei5.Location = New System.Drawing.Point(284, 845)
        Me.lblZennenNofuJigyozei5.Name = "lblZennenNofuJigyozei5"
        Me.lblZennenNofuJigyozei5.Size = New System.Drawing.Size(12, 16)
        Me.lblZennenNofuJigyozei5.TabIndex = 1851
        Me.lblZennenNofuJigyozei5.Text = "－"
        '
        'lblZennenNofuJigyozei6
        '
        Me.lblZennenNofuJigyozei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenNofuJigyozei6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenNofuJigyozei6.IsEllipse = True
        Me.lblZennenNofuJigyozei6.Location = New System.Drawing.Point(296, 843)
        Me.lblZennenNofuJigyozei6.Name = "lblZennenNofuJigyozei6"
        Me.lblZennenNofuJigyozei6.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenNofuJigyozei6.TabIndex = 1850
        Me.lblZennenNofuJigyozei6.TabStop = False
        Me.lblZennenNofuJigyozei6.Text = "52"
        Me.lblZennenNofuJigyozei6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenNofuJigyozei4
        '
        Me.lblZennenNofuJigyozei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenNofuJigyozei4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenNofuJigyozei4.IsEllipse = True
        Me.lblZennenNofuJigyozei4.Location = New System.Drawing.Point(264, 843)
        Me.lblZennenNofuJigyozei4.Name = "lblZennenNofuJigyozei4"
        Me.lblZennenNofuJigyozei4.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenNofuJigyozei4.TabIndex = 1849
        Me.lblZennenNofuJigyozei4.TabStop = False
        Me.lblZennenNofuJigyozei4.Text = "51"
        Me.lblZennenNofuJigyozei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenNofuJigyozei1
        '
        Appearance186.TextVAlignAsString = "Middle"
        Me.lblZennenNofuJigyozei1.Appearance = Appearance186
        Me.lblZennenNofuJigyozei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenNofuJigyozei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenNofuJigyozei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenNofuJigyozei1.JustifyFull = True
        Me.lblZennenNofuJigyozei1.Location = New System.Drawing.Point(8, 842)
        Me.lblZennenNofuJigyozei1.Name = "lblZennenNofuJigyozei1"
        Me.lblZennenNofuJigyozei1.Size = New System.Drawing.Size(212, 22)
        Me.lblZennenNofuJigyozei1.TabIndex = 1844
        Me.lblZennenNofuJigyozei1.Text = "納付すべき事業税額"
        '
        'lblZennenSozeiJoyaku
        '
        Appearance187.TextVAlignAsString = "Middle"
        Me.lblZennenSozeiJoyaku.Appearance = Appearance187
        Me.lblZennenSozeiJoyaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenSozeiJoyaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenSozeiJoyaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenSozeiJoyaku.JustifyFull = True
        Me.lblZennenSozeiJoyaku.Location = New System.Drawing.Point(8, 813)
        Me.lblZennenSozeiJoyaku.Name = "lblZennenSozeiJoyaku"
        Me.lblZennenSozeiJoyaku.Size = New System.Drawing.Size(348, 22)
        Me.lblZennenSozeiJoyaku.TabIndex = 1843
        Me.lblZennenSozeiJoyaku.Text = "租税条約の実施に係る事業税額の控除額"
        '
        'lblZennenKasouKeiri
        '
        Appearance188.TextVAlignAsString = "Middle"
        Me.lblZennenKasouKeiri.Appearance = Appearance188
        Me.lblZennenKasouKeiri.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenKasouKeiri.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenKasouKeiri.JustifyFull = True
        Me.lblZennenKasouKeiri.Location = New System.Drawing.Point(8, 784)
        Me.lblZennenKasouKeiri.Name = "lblZennenKasouKeiri"
        Me.lblZennenKasouKeiri.Size = New System.Drawing.Size(348, 22)
        Me.lblZennenKasouKeiri.TabIndex = 1841
        Me.lblZennenKasouKeiri.Text = "仮装経理に基づく事業税額の控除額"
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine74.Location = New System.Drawing.Point(360, 722)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine74.TabIndex = 1839
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine73.Location = New System.Drawing.Point(0, 838)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine73.TabIndex = 1830
        Me.JalnorexLine73.TabStop = False
        '
        'lblZennenMeisaiKasouKeiriNo
        '
        Me.lblZennenMeisaiKasouKeiriNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiKasouKeiriNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiKasouKeiriNo.IsEllipse = True
        Me.lblZennenMeisaiKasouKeiriNo.Location = New System.Drawing.Point(684, 275)
        Me.lblZennenMeisaiKasouKeiriNo.Name = "lblZennenMeisaiKasouKeiriNo"
        Me.lblZennenMeisaiKasouKeiriNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenMeisaiKasouKeiriNo.TabIndex = 1821
        Me.lblZennenMeisaiKasouKeiriNo.TabStop = False
        Me.lblZennenMeisaiKasouKeiriNo.Text = "29"
        Me.lblZennenMeisaiKasouKeiriNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiGaikokuHojinKojoNo
        '
        Me.lblZennenMeisaiGaikokuHojinKojoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiGaikokuHojinKojoNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiGaikokuHojinKojoNo.IsEllipse = True
        Me.lblZennenMeisaiGaikokuHojinKojoNo.Location = New System.Drawing.Point(684, 240)
        Me.lblZennenMeisaiGaikokuHojinKojoNo.Name = "lblZennenMeisaiGaikokuHojinKojoNo"
        Me.lblZennenMeisaiGaikokuHojinKojoNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenMeisaiGaikokuHojinKojoNo.TabIndex = 1820
        Me.lblZennenMeisaiGaikokuHojinKojoNo.TabStop = False
        Me.lblZennenMeisaiGaikokuHojinKojoNo.Text = "28"
        Me.lblZennenMeisaiGaikokuHojinKojoNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZegakuKojoTyokagakuSotogakuKasangakuNo
        '
        Me.lblZegakuKojoTyokagakuSotogakuKasangakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZegakuKojoTyokagakuSotogakuKasangakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZegakuKojoTyokagakuSotogakuKasangakuNo.IsEllipse = True
        Me.lblZegakuKojoTyokagakuSotogakuKasangakuNo.Location = New System.Drawing.Point(684, 170)
        Me.lblZegakuKojoTyokagakuSotogakuKasangakuNo.Name = "lblZegakuKojoTyokagakuSotogakuKasangakuNo"
        Me.lblZegakuKojoTyokagakuSotogakuKasangakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZegakuKojoTyokagakuSotogakuKasangakuNo.TabIndex = 1819
        Me.lblZegakuKojoTyokagakuSotogakuKasangakuNo.TabStop = False
        Me.lblZegakuKojoTyokagakuSotogakuKasangakuNo.Text = "26"
        Me.lblZegakuKojoTyokagakuSotogakuKasangakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiForeignShotokuKojoGakuNo
        '
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.IsEllipse = True
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.Location = New System.Drawing.Point(684, 205)
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.Name = "lblZennenMeisaiForeignShotokuKojoGakuNo"
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.TabIndex = 1819
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.TabStop = False
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.Text = "27"
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiHojinzeiWarigakuNo
        '
        Me.lblZennenMeisaiHojinzeiWarigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiHojinzeiWarigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiHojinzeiWarigakuNo.IsEllipse = True
        Me.lblZennenMeisaiHojinzeiWarigakuNo.Location = New System.Drawing.Point(684, 100)
        Me.lblZennenMeisaiHojinzeiWarigakuNo.Name = "lblZennenMeisaiHojinzeiWarigakuNo"
        Me.lblZennenMeisaiHojinzeiWarigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenMeisaiHojinzeiWarigakuNo.TabIndex = 1818
        Me.lblZennenMeisaiHojinzeiWarigakuNo.TabStop = False
        Me.lblZennenMeisaiHojinzeiWarigakuNo.Text = "24"
        Me.lblZennenMeisaiHojinzeiWarigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiHojinzeiKobetuNo
        '
        Me.lblZennenMeisaiHojinzeiKobetuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiHojinzeiKobetuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiHojinzeiKobetuNo.IsEllipse = True
        Me.lblZennenMeisaiHojinzeiKobetuNo.Location = New System.Drawing.Point(684, 54)
        Me.lblZennenMeisaiHojinzeiKobetuNo.Name = "lblZennenMeisaiHojinzeiKobetuNo"
        Me.lblZennenMeisaiHojinzeiKobetuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblZennenMeisaiHojinzeiKobetuNo.TabIndex = 1817
        Me.lblZennenMeisaiHojinzeiKobetuNo.TabStop = False
        Me.lblZennenMeisaiHojinzeiKobetuNo.Text = "23"
        Me.lblZennenMeisaiHojinzeiKobetuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiTokubetsuTorimodoshiKojoGaku1
        '
        Appearance192.TextVAlignAsString = "Middle"
        Me.lblZennenMeisaiTokubetsuTorimodoshiKojoGaku1.Appearance = Appearance192
        Me.lblZennenMeisaiTokubetsuTorimodoshiKojoGaku1.BackColorInternal = System.Drawing.Color.Transparent
    End Sub


End Class
