Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    '''<summary>
    '''コンポーネント デザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblSozeiJoyakuKoujogaku2
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblSozeiJoyakuKoujogaku2.Appearance = Appearance9
        Me.lblSozeiJoyakuKoujogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSozeiJoyakuKoujogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSozeiJoyakuKoujogaku2.JustifyFull = True
        Me.lblSozeiJoyakuKoujogaku2.Location = New System.Drawing.Point(255, 1736)
        Me.lblSozeiJoyakuKoujogaku2.Name = "lblSozeiJoyakuKoujogaku2"
        Me.lblSozeiJoyakuKoujogaku2.Size = New System.Drawing.Size(103, 14)
        Me.lblSozeiJoyakuKoujogaku2.TabIndex = 2923
        Me.lblSozeiJoyakuKoujogaku2.Text = "特別法人事業税額の控除額"
        '
        'lblSozeiJoyakuKoujogaku
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblSozeiJoyakuKoujogaku.Appearance = Appearance10
        Me.lblSozeiJoyakuKoujogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSozeiJoyakuKoujogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSozeiJoyakuKoujogaku.JustifyFull = True
        Me.lblSozeiJoyakuKoujogaku.Location = New System.Drawing.Point(255, 1722)
        Me.lblSozeiJoyakuKoujogaku.Name = "lblSozeiJoyakuKoujogaku"
        Me.lblSozeiJoyakuKoujogaku.Size = New System.Drawing.Size(103, 15)
        Me.lblSozeiJoyakuKoujogaku.TabIndex = 2922
        Me.lblSozeiJoyakuKoujogaku.Text = "租税条約の実施に係る"
        '
        'lblToukiChihohoujin
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblToukiChihohoujin.Appearance = Appearance12
        Me.lblToukiChihohoujin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToukiChihohoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblToukiChihohoujin.JustifyFull = True
        Me.lblToukiChihohoujin.Location = New System.Drawing.Point(2, 1730)
        Me.lblToukiChihohoujin.Name = "lblToukiChihohoujin"
        Me.lblToukiChihohoujin.Size = New System.Drawing.Size(104, 12)
        Me.lblToukiChihohoujin.TabIndex = 2920
        Me.lblToukiChihohoujin.Text = "既に納付の確定した"
        '
        'lblToukiChihohoujin2
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblToukiChihohoujin2.Appearance = Appearance14
        Me.lblToukiChihohoujin2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToukiChihohoujin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblToukiChihohoujin2.JustifyFull = True
        Me.lblToukiChihohoujin2.Location = New System.Drawing.Point(2, 1740)
        Me.lblToukiChihohoujin2.Name = "lblToukiChihohoujin2"
        Me.lblToukiChihohoujin2.Size = New System.Drawing.Size(104, 12)
        Me.lblToukiChihohoujin2.TabIndex = 2921
        Me.lblToukiChihohoujin2.Text = "当期分の特別法人事業税額"
        '
        'lblSashihikiTokubetsuZeiGaku1
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblSashihikiTokubetsuZeiGaku1.Appearance = Appearance15
        Me.lblSashihikiTokubetsuZeiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiTokubetsuZeiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiTokubetsuZeiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTokubetsuZeiGaku1.Location = New System.Drawing.Point(256, 1686)
        Me.lblSashihikiTokubetsuZeiGaku1.Name = "lblSashihikiTokubetsuZeiGaku1"
        Me.lblSashihikiTokubetsuZeiGaku1.Size = New System.Drawing.Size(102, 22)
        Me.lblSashihikiTokubetsuZeiGaku1.TabIndex = 2888
        Me.lblSashihikiTokubetsuZeiGaku1.Text = "差引特別法人事業税額"
        '
        'lblKasoukeiriKojogaku2
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKasoukeiriKojogaku2.Appearance = Appearance16
        Me.lblKasoukeiriKojogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasoukeiriKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKasoukeiriKojogaku2.JustifyFull = True
        Me.lblKasoukeiriKojogaku2.Location = New System.Drawing.Point(2, 1703)
        Me.lblKasoukeiriKojogaku2.Name = "lblKasoukeiriKojogaku2"
        Me.lblKasoukeiriKojogaku2.Size = New System.Drawing.Size(104, 14)
        Me.lblKasoukeiriKojogaku2.TabIndex = 2885
        Me.lblKasoukeiriKojogaku2.Text = "法人事業税額の控除額"
        '
        'lblKasoukeiriKojogaku
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKasoukeiriKojogaku.Appearance = Appearance17
        Me.lblKasoukeiriKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasoukeiriKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKasoukeiriKojogaku.JustifyFull = True
        Me.lblKasoukeiriKojogaku.Location = New System.Drawing.Point(2, 1690)
        Me.lblKasoukeiriKojogaku.Name = "lblKasoukeiriKojogaku"
        Me.lblKasoukeiriKojogaku.Size = New System.Drawing.Size(104, 14)
        Me.lblKasoukeiriKojogaku.TabIndex = 2884
        Me.lblKasoukeiriKojogaku.Text = "仮装経理に基づく特別"
        '
        'lblShunyuwariKazei2
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblShunyuwariKazei2.Appearance = Appearance18
        Me.lblShunyuwariKazei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuwariKazei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblShunyuwariKazei2.JustifyFull = True
        Me.lblShunyuwariKazei2.Location = New System.Drawing.Point(3, 1638)
        Me.lblShunyuwariKazei2.Name = "lblShunyuwariKazei2"
        Me.lblShunyuwariKazei2.Size = New System.Drawing.Size(151, 17)
        Me.lblShunyuwariKazei2.TabIndex = 2861
        Me.lblShunyuwariKazei2.Text = "収入割に係る特別法人事業税額"
        '
        'lblShunyuwariKazei1
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblShunyuwariKazei1.Appearance = Appearance20
        Me.lblShunyuwariKazei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuwariKazei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblShunyuwariKazei1.JustifyFull = True
        Me.lblShunyuwariKazei1.Location = New System.Drawing.Point(3, 1625)
        Me.lblShunyuwariKazei1.Name = "lblShunyuwariKazei1"
        Me.lblShunyuwariKazei1.Size = New System.Drawing.Size(151, 17)
        Me.lblShunyuwariKazei1.TabIndex = 2860
        Me.lblShunyuwariKazei1.Text = "法第72条の2第1項第3号に掲げる事業の"
        '
        'lblKingaku65b
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKingaku65b.Appearance = Appearance21
        Me.lblKingaku65b.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku65b.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblKingaku65b.JustifyFull = True
        Me.lblKingaku65b.Location = New System.Drawing.Point(3, 1606)
        Me.lblKingaku65b.Name = "lblKingaku65b"
        Me.lblKingaku65b.Size = New System.Drawing.Size(151, 17)
        Me.lblKingaku65b.TabIndex = 2857
        Me.lblKingaku65b.Text = "収入割に係る特別法人事業税額"
        '
        'lblKingaku65a
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKingaku65a.Appearance = Appearance22
        Me.lblKingaku65a.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku65a.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblKingaku65a.JustifyFull = True
        Me.lblKingaku65a.Location = New System.Drawing.Point(3, 1593)
        Me.lblKingaku65a.Name = "lblKingaku65a"
        Me.lblKingaku65a.Size = New System.Drawing.Size(151, 19)
        Me.lblKingaku65a.TabIndex = 2856
        Me.lblKingaku65a.Text = "法第72条の2第1項第2号に掲げる事業の"
        '
        'lblShotokuwariKazei1
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblShotokuwariKazei1.Appearance = Appearance23
        Me.lblShotokuwariKazei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuwariKazei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblShotokuwariKazei1.JustifyFull = True
        Me.lblShotokuwariKazei1.Location = New System.Drawing.Point(3, 1563)
        Me.lblShotokuwariKazei1.Name = "lblShotokuwariKazei1"
        Me.lblShotokuwariKazei1.Size = New System.Drawing.Size(151, 14)
        Me.lblShotokuwariKazei1.TabIndex = 2844
        Me.lblShotokuwariKazei1.Text = "法第72条の2第1項第1号に掲げる事業の"
        '
        'lblZeigaku2
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblZeigaku2.Appearance = Appearance24
        Me.lblZeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigaku2.JustifyFull = True
        Me.lblZeigaku2.Location = New System.Drawing.Point(387, 1533)
        Me.lblZeigaku2.Name = "lblZeigaku2"
        Me.lblZeigaku2.Size = New System.Drawing.Size(118, 22)
        Me.lblZeigaku2.TabIndex = 2832
        Me.lblZeigaku2.Text = "　税額　"
        '
        'lblZeiritsu2
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblZeiritsu2.Appearance = Appearance25
        Me.lblZeiritsu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeiritsu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeiritsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsu2.Location = New System.Drawing.Point(297, 1533)
        Me.lblZeiritsu2.Name = "lblZeiritsu2"
        Me.lblZeiritsu2.Size = New System.Drawing.Size(91, 22)
        Me.lblZeiritsu2.TabIndex = 2834
        Me.lblZeiritsu2.Text = "税率( /100)"
        '
        'lblNofuJigyoZeiMikomiGaku2
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblNofuJigyoZeiMikomiGaku2.Appearance = Appearance26
        Me.lblNofuJigyoZeiMikomiGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuJigyoZeiMikomiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuJigyoZeiMikomiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblNofuJigyoZeiMikomiGaku2.Location = New System.Drawing.Point(19, 1503)
        Me.lblNofuJigyoZeiMikomiGaku2.Name = "lblNofuJigyoZeiMikomiGaku2"
        Me.lblNofuJigyoZeiMikomiGaku2.Size = New System.Drawing.Size(80, 18)
        Me.lblNofuJigyoZeiMikomiGaku2.TabIndex = 2821
        Me.lblNofuJigyoZeiMikomiGaku2.Text = "のうち見込納付額"
        '
        'lblNofuJigyoZeiGaku1
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblNofuJigyoZeiGaku1.Appearance = Appearance27
        Me.lblNofuJigyoZeiGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuJigyoZeiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuJigyoZeiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuJigyoZeiGaku1.Location = New System.Drawing.Point(255, 1302)
        Me.lblNofuJigyoZeiGaku1.Name = "lblNofuJigyoZeiGaku1"
        Me.lblNofuJigyoZeiGaku1.Size = New System.Drawing.Size(104, 18)
        Me.lblNofuJigyoZeiGaku1.TabIndex = 2769
        Me.lblNofuJigyoZeiGaku1.Text = "この申告により納付すべき事業税額"
        '
        'lblSashihikiJigyoZeiGaku3
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblSashihikiJigyoZeiGaku3.Appearance = Appearance28
        Me.lblSashihikiJigyoZeiGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiJigyoZeiGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiJigyoZeiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiJigyoZeiGaku3.Location = New System.Drawing.Point(25, 1123)
        Me.lblSashihikiJigyoZeiGaku3.Name = "lblSashihikiJigyoZeiGaku3"
        Me.lblSashihikiJigyoZeiGaku3.Size = New System.Drawing.Size(12, 10)
        Me.lblSashihikiJigyoZeiGaku3.TabIndex = 2726
        Me.lblSashihikiJigyoZeiGaku3.Text = "－"
        '
        'lblJigyoZeiTotal1
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblJigyoZeiTotal1.Appearance = Appearance29
        Me.lblJigyoZeiTotal1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoZeiTotal1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZeiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZeiTotal1.JustifyFull = True
        Me.lblJigyoZeiTotal1.Location = New System.Drawing.Point(4, 1040)
        Me.lblJigyoZeiTotal1.Name = "lblJigyoZeiTotal1"
        Me.lblJigyoZeiTotal1.Size = New System.Drawing.Size(96, 19)
        Me.lblJigyoZeiTotal1.TabIndex = 2694
        Me.lblJigyoZeiTotal1.Text = "合計事業税額"
        '
        'lblJigyoZeiTotal2
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblJigyoZeiTotal2.Appearance = Appearance30
        Me.lblJigyoZeiTotal2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoZeiTotal2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZeiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZeiTotal2.Location = New System.Drawing.Point(16, 1055)
        Me.lblJigyoZeiTotal2.Name = "lblJigyoZeiTotal2"
        Me.lblJigyoZeiTotal2.Size = New System.Drawing.Size(356, 14)
        Me.lblJigyoZeiTotal2.TabIndex = 2695
        Me.lblJigyoZeiTotal2.Text = "(　　又は　　)＋　　＋　　＋　　＋　　＋　　＋　　＋　　"
        '
        'lblPct40
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblPct40.Appearance = Appearance31
        Me.lblPct40.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct40.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct40.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct40.Location = New System.Drawing.Point(359, 825)
        Me.lblPct40.Name = "lblPct40"
        Me.lblPct40.Size = New System.Drawing.Size(28, 18)
        Me.lblPct40.TabIndex = 2646
        Me.lblPct40.Text = "/100"
        '
        'lblPct46
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblPct46.Appearance = Appearance32
        Me.lblPct46.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct46.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct46.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct46.Location = New System.Drawing.Point(359, 1015)
        Me.lblPct46.Name = "lblPct46"
        Me.lblPct46.Size = New System.Drawing.Size(28, 18)
        Me.lblPct46.TabIndex = 2649
        Me.lblPct46.Text = "/100"
        '
        'JalnorexLine149
        '
        Me.JalnorexLine149.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine149.Location = New System.Drawing.Point(387, 975)
        Me.JalnorexLine149.Name = "JalnorexLine149"
        Me.JalnorexLine149.Size = New System.Drawing.Size(119, 32)
        Me.JalnorexLine149.TabIndex = 2629
        Me.JalnorexLine149.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopHorizontal
        Me.JalnorexLine20.LineWidth = 2
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 375)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine20.TabIndex = 1702
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine137.LineWidth = 2
        Me.JalnorexLine137.Location = New System.Drawing.Point(0, 375)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(2, 1442)
        Me.JalnorexLine137.TabIndex = 1702
        Me.JalnorexLine137.TabStop = False
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine138.LineWidth = 2
        Me.JalnorexLine138.Location = New System.Drawing.Point(824, 376)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(2, 1441)
        Me.JalnorexLine138.TabIndex = 1702
        Me.JalnorexLine138.TabStop = False
        '
        'lblKojoChokaKasanGakuNo
        '
        Me.lblKojoChokaKasanGakuNo.Enabled = False
        Me.lblKojoChokaKasanGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoChokaKasanGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoChokaKasanGakuNo.IsEllipse = True
        Me.lblKojoChokaKasanGakuNo.Location = New System.Drawing.Point(684, 663)
        Me.lblKojoChokaKasanGakuNo.Name = "lblKojoChokaKasanGakuNo"
        Me.lblKojoChokaKasanGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoChokaKasanGakuNo.TabIndex = 2580
        Me.lblKojoChokaKasanGakuNo.TabStop = False
        Me.lblKojoChokaKasanGakuNo.Text = "9"
        Me.lblKojoChokaKasanGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtForeignShotokuKojoGaku
        '
        Me.txtForeignShotokuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtForeignShotokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignShotokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtForeignShotokuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtForeignShotokuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtForeignShotokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignShotokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuKojoGaku.Location = New System.Drawing.Point(711, 695)
        Me.txtForeignShotokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignShotokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignShotokuKojoGaku.Name = "txtForeignShotokuKojoGaku"
        Me.txtForeignShotokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignShotokuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtForeignShotokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuKojoGaku.TabIndex = 21
        Me.txtForeignShotokuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtForeignShotokuKojoGaku.Value = Nothing
        '
        'lblForeignShotokuKojoGaku
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuKojoGaku.Appearance = Appearance33
        Me.lblForeignShotokuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblForeignShotokuKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblForeignShotokuKojoGaku.Location = New System.Drawing.Point(512, 690)
        Me.lblForeignShotokuKojoGaku.Name = "lblForeignShotokuKojoGaku"
        Me.lblForeignShotokuKojoGaku.Size = New System.Drawing.Size(164, 30)
        Me.lblForeignShotokuKojoGaku.TabIndex = 2581
        Me.lblForeignShotokuKojoGaku.Text = "外国関係会社等に係る控除対　象所得税額等相当額の控除額"
        '
        'lblEltaxTeishutsusaki1
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblEltaxTeishutsusaki1.Appearance = Appearance34
        Me.lblEltaxTeishutsusaki1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEltaxTeishutsusaki1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEltaxTeishutsusaki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblEltaxTeishutsusaki1.Location = New System.Drawing.Point(19, 99)
        Me.lblEltaxTeishutsusaki1.Name = "lblEltaxTeishutsusaki1"
        Me.lblEltaxTeishutsusaki1.Size = New System.Drawing.Size(72, 12)
        Me.lblEltaxTeishutsusaki1.TabIndex = 2508
        Me.lblEltaxTeishutsusaki1.Text = "電子申告の"
        '
        'lblEltaxTeishutsusaki2
        '
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblEltaxTeishutsusaki2.Appearance = Appearance35
        Me.lblEltaxTeishutsusaki2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEltaxTeishutsusaki2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEltaxTeishutsusaki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblEltaxTeishutsusaki2.Location = New System.Drawing.Point(19, 111)
        Me.lblEltaxTeishutsusaki2.Name = "lblEltaxTeishutsusaki2"
        Me.lblEltaxTeishutsusaki2.Size = New System.Drawing.Size(72, 12)
        Me.lblEltaxTeishutsusaki2.TabIndex = 2513
        Me.lblEltaxTeishutsusaki2.Text = "場合の提出先"
        '
        'lblHeadTel
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblHeadTel.Appearance = Appearance36
        Me.lblHeadTel.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadTel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadTel.Location = New System.Drawing.Point(90, 240)
        Me.lblHeadTel.Name = "lblHeadTel"
        Me.lblHeadTel.Size = New System.Drawing.Size(208, 16)
        Me.lblHeadTel.TabIndex = 1475
        Me.lblHeadTel.Text = "(電話　　　　　　　       　   )"
        '
        'lblKintowariKakuteiKintowari
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblKintowariKakuteiKintowari.Appearance = Appearance37
        Me.lblKintowariKakuteiKintowari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKintowariKakuteiKintowari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKintowariKakuteiKintowari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKintowariKakuteiKintowari.Location = New System.Drawing.Point(529, 979)
        Me.lblKintowariKakuteiKintowari.Name = "lblKintowariKakuteiKintowari"
        Me.lblKintowariKakuteiKintowari.Size = New System.Drawing.Size(153, 26)
        Me.lblKintowariKakuteiKintowari.TabIndex = 2497
        Me.lblKintowariKakuteiKintowari.Text = "(内中間申告分)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既納付確定当期分均等割額"
        '
        'lblKakuteiToukiHojinZeiwari
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKakuteiToukiHojinZeiwari.Appearance = Appearance40
        Me.lblKakuteiToukiHojinZeiwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKakuteiToukiHojinZeiwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKakuteiToukiHojinZeiwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiToukiHojinZeiwari.Location = New System.Drawing.Point(512, 820)
        Me.lblKakuteiToukiHojinZeiwari.Name = "lblKakuteiToukiHojinZeiwari"
        Me.lblKakuteiToukiHojinZeiwari.Size = New System.Drawing.Size(165, 26)
        Me.lblKakuteiToukiHojinZeiwari.TabIndex = 2496
        Me.lblKakuteiToukiHojinZeiwari.Text = "(内中間申告分)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "既納付確定当期分法人税割額"
        '
        'lblPlate1
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblPlate1.Appearance = Appearance41
        Me.lblPlate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPlate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlate1.Location = New System.Drawing.Point(0, 0)
        Me.lblPlate1.Name = "lblPlate1"
        Me.lblPlate1.Size = New System.Drawing.Size(824, 74)
        Me.lblPlate1.TabIndex = 2234
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftBottom
        Me.JalnorexLine66.Location = New System.Drawing.Point(648, 27)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(33, 48)
        Me.JalnorexLine66.TabIndex = 2397
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftBottom
        Me.JalnorexLine65.Location = New System.Drawing.Point(606, 27)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(43, 48)
        Me.JalnorexLine65.TabIndex = 2396
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftBottom
        Me.JalnorexLine64.Location = New System.Drawing.Point(416, 27)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(33, 48)
        Me.JalnorexLine64.TabIndex = 2395
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftBottom
        Me.JalnorexLine63.Location = New System.Drawing.Point(759, 27)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(66, 48)
        Me.JalnorexLine63.TabIndex = 2394
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(466, 94)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine29.TabIndex = 1663
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(297, 75)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine30.TabIndex = 1664
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine183
        '
        Me.JalnorexLine183.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine183.Location = New System.Drawing.Point(708, 912)
        Me.JalnorexLine183.Name = "JalnorexLine183"
        Me.JalnorexLine183.Size = New System.Drawing.Size(61, 31)
        Me.JalnorexLine183.TabIndex = 2148
        Me.JalnorexLine183.TabStop = False
        '
        'JalnorexLine179
        '
        Me.JalnorexLine179.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine179.Location = New System.Drawing.Point(387, 400)
        Me.JalnorexLine179.Name = "JalnorexLine179"
        Me.JalnorexLine179.Size = New System.Drawing.Size(120, 32)
        Me.JalnorexLine179.TabIndex = 2143
        Me.JalnorexLine179.TabStop = False
        '
        'JalnorexLine174
        '
        Me.JalnorexLine174.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine174.Location = New System.Drawing.Point(298, 400)
        Me.JalnorexLine174.Name = "JalnorexLine174"
        Me.JalnorexLine174.Size = New System.Drawing.Size(90, 32)
        Me.JalnorexLine174.TabIndex = 2138
        Me.JalnorexLine174.TabStop = False
        '
        'lblPlate2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblPlate2.Appearance = Appearance11
        Me.lblPlate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPlate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlate2.Location = New System.Drawing.Point(0, 326)
        Me.lblPlate2.Name = "lblPlate2"
        Me.lblPlate2.Size = New System.Drawing.Size(825, 48)
        Me.lblPlate2.TabIndex = 2235
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopHorizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 74)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(418, 2)
        Me.JalnorexLine1.TabIndex = 1176
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 75)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 250)
        Me.JalnorexLine11.TabIndex = 1177
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(824, 26)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 299)
        Me.JalnorexLine92.TabIndex = 1426
        Me.JalnorexLine92.TabStop = False
        '
        'lblHeadAddress2
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblHeadAddress2.Appearance = Appearance38
        Me.lblHeadAddress2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadAddress2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadAddress2.Location = New System.Drawing.Point(5, 173)
        Me.lblHeadAddress2.Name = "lblHeadAddress2"
        Me.lblHeadAddress2.Size = New System.Drawing.Size(44, 20)
        Me.lblHeadAddress2.TabIndex = 1596
        Me.lblHeadAddress2.Text = "(本社)"
        '
        'lblHeadAddress
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblHeadAddress.Appearance = Appearance39
        Me.lblHeadAddress.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadAddress.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    End Sub

End Class
