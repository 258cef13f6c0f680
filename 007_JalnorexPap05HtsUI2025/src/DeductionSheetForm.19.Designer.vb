Partial Public Class frmHtsB04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim Appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.Text = "37"
        Appearance301.TextHAlignAsString = "Center"
        Appearance301.TextVAlignAsString = "Middle"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.Appearance = Appearance301
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.Location = New System.Drawing.Point(627, 1660)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.Name = "lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.TabIndex = 1654
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.Text = "※"
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine74.Location = New System.Drawing.Point(484, 2010)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(138, 27)
        Me.JalnorexLine74.TabIndex = 214
        Me.JalnorexLine74.TabStop = False
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine79.Location = New System.Drawing.Point(621, 2037)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(74, 31)
        Me.JalnorexLine79.TabIndex = 1548
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine96.Location = New System.Drawing.Point(621, 1625)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(74, 29)
        Me.JalnorexLine96.TabIndex = 1496
        Me.JalnorexLine96.TabStop = False
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine108.Location = New System.Drawing.Point(484, 1655)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(138, 28)
        Me.JalnorexLine108.TabIndex = 1653
        Me.JalnorexLine108.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine72.Location = New System.Drawing.Point(621, 1493)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(73, 27)
        Me.JalnorexLine72.TabIndex = 205
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine42.Location = New System.Drawing.Point(484, 1450)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(138, 42)
        Me.JalnorexLine42.TabIndex = 1663
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine58.Location = New System.Drawing.Point(693, 1493)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(135, 27)
        Me.JalnorexLine58.TabIndex = 206
        Me.JalnorexLine58.TabStop = False
        '
        'lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3
        '
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3.Appearance = Appearance54
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3.JustifyFull = True
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3.Location = New System.Drawing.Point(8, 2108)
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3.Name = "lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3"
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3.Size = New System.Drawing.Size(316, 14)
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3.TabIndex = 1562
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu3.Text = "又は再投資等準備金積立額の損金算入額"
        '
        'lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2
        '
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2.Appearance = Appearance55
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2.JustifyFull = True
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2.Location = New System.Drawing.Point(8, 2093)
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2.Name = "lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2"
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2.Size = New System.Drawing.Size(316, 14)
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2.TabIndex = 1671
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu2.Text = "中部国際空港整備準備金積立額"
        '
        'lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1
        '
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1.Appearance = Appearance56
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1.JustifyFull = True
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1.Location = New System.Drawing.Point(8, 2078)
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1.Name = "lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1"
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1.Size = New System.Drawing.Size(316, 14)
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1.TabIndex = 1561
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu1.Text = "関西国際空港用地整備準備金積立額、"
        '
        'lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1
        '
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1.Appearance = Appearance57
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1.JustifyFull = True
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1.Location = New System.Drawing.Point(8, 1351)
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1.Name = "lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1"
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1.Size = New System.Drawing.Size(316, 19)
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1.TabIndex = 1530
        Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikin1.Text = "沖縄の認定法人又は国家戦略特別区域における指定法人"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine67.Location = New System.Drawing.Point(0, 1313)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine67.TabIndex = 183
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine69.Location = New System.Drawing.Point(484, 1314)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(139, 29)
        Me.JalnorexLine69.TabIndex = 187
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine89.Location = New System.Drawing.Point(485, 1521)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(138, 28)
        Me.JalnorexLine89.TabIndex = 1492
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine87.Location = New System.Drawing.Point(692, 2037)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(138, 31)
        Me.JalnorexLine87.TabIndex = 1549
        Me.JalnorexLine87.TabStop = False
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine121.Location = New System.Drawing.Point(485, 1762)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(138, 43)
        Me.JalnorexLine121.TabIndex = 1700
        Me.JalnorexLine121.TabStop = False
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine122.Location = New System.Drawing.Point(485, 1805)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(138, 39)
        Me.JalnorexLine122.TabIndex = 1709
        Me.JalnorexLine122.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine128.Location = New System.Drawing.Point(485, 1845)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(138, 26)
        Me.JalnorexLine128.TabIndex = 1710
        Me.JalnorexLine128.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine55.Location = New System.Drawing.Point(693, 1626)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(135, 28)
        Me.JalnorexLine55.TabIndex = 1487
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Up
        Me.JalnorexLine112.Location = New System.Drawing.Point(484, 2189)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(138, 27)
        Me.JalnorexLine112.TabIndex = 1728
        Me.JalnorexLine112.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(4, 94)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(829, 2)
        Me.JalnorexLine1.TabIndex = 20
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(4, 96)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 82)
        Me.JalnorexLine11.TabIndex = 21
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(832, 94)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(2, 82)
        Me.JalnorexLine12.TabIndex = 30
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(354, 94)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine13.TabIndex = 31
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(490, 94)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine27.TabIndex = 32
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(626, 124)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine28.TabIndex = 34
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(4, 176)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(829, 1)
        Me.JalnorexLine29.TabIndex = 36
        Me.JalnorexLine29.TabStop = False
        '
        'lblKbnNum3
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblKbnNum3.Appearance = Appearance46
        Me.lblKbnNum3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbnNum3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKbnNum3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbnNum3.Location = New System.Drawing.Point(626, 151)
        Me.lblKbnNum3.Name = "lblKbnNum3"
        Me.lblKbnNum3.Size = New System.Drawing.Size(206, 28)
        Me.lblKbnNum3.TabIndex = 29
        Me.lblKbnNum3.Text = "③"
        '
        'lblKbnNum2
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblKbnNum2.Appearance = Appearance47
        Me.lblKbnNum2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbnNum2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKbnNum2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbnNum2.Location = New System.Drawing.Point(490, 151)
        Me.lblKbnNum2.Name = "lblKbnNum2"
        Me.lblKbnNum2.Size = New System.Drawing.Size(136, 28)
        Me.lblKbnNum2.TabIndex = 28
        Me.lblKbnNum2.Text = "②"
        '
        'lblKbnNum1
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblKbnNum1.Appearance = Appearance48
        Me.lblKbnNum1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbnNum1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKbnNum1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbnNum1.Location = New System.Drawing.Point(354, 151)
        Me.lblKbnNum1.Name = "lblKbnNum1"
        Me.lblKbnNum1.Size = New System.Drawing.Size(136, 28)
        Me.lblKbnNum1.TabIndex = 24
        Me.lblKbnNum1.Text = "①"
        '
        'lblShagaiRyushutsu
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblShagaiRyushutsu.Appearance = Appearance49
        Me.lblShagaiRyushutsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShagaiRyushutsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShagaiRyushutsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShagaiRyushutsu.Location = New System.Drawing.Point(626, 125)
        Me.lblShagaiRyushutsu.Name = "lblShagaiRyushutsu"
        Me.lblShagaiRyushutsu.Size = New System.Drawing.Size(208, 26)
        Me.lblShagaiRyushutsu.TabIndex = 27
        Me.lblShagaiRyushutsu.Text = "社　　外　　流　　出"
        '
        'lblRyuho
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblRyuho.Appearance = Appearance50
        Me.lblRyuho.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRyuho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblRyuho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRyuho.Location = New System.Drawing.Point(492, 125)
        Me.lblRyuho.Name = "lblRyuho"
        Me.lblRyuho.Size = New System.Drawing.Size(132, 26)
        Me.lblRyuho.TabIndex = 26
        Me.lblRyuho.Text = "留　　　　　保"
        '
        'lblShobun
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblShobun.Appearance = Appearance51
        Me.lblShobun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShobun.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShobun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShobun.Location = New System.Drawing.Point(486, 96)
        Me.lblShobun.Name = "lblShobun"
        Me.lblShobun.Size = New System.Drawing.Size(348, 28)
        Me.lblShobun.TabIndex = 25
        Me.lblShobun.Text = "処　　　　　　　　　分"
        '
        'lblKbn
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance52
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.Location = New System.Drawing.Point(4, 96)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(350, 80)
        Me.lblKbn.TabIndex = 19
        Me.lblKbn.Text = "区　　　　　　　　　　分"
        '
        'lblSogaku
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblSogaku.Appearance = Appearance53
        Me.lblSogaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSogaku.Location = New System.Drawing.Point(354, 96)
        Me.lblSogaku.Name = "lblSogaku"
        Me.lblSogaku.Size = New System.Drawing.Size(136, 54)
        Me.lblSogaku.TabIndex = 23
        Me.lblSogaku.Text = "総　　　　　額"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine30.Location = New System.Drawing.Point(354, 150)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(478, 1)
        Me.JalnorexLine30.TabIndex = 35
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine31.Location = New System.Drawing.Point(490, 124)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(342, 1)
        Me.JalnorexLine31.TabIndex = 33
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(4, 32)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(486, 2)
        Me.JalnorexLine92.TabIndex = 15
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine93.LineWidth = 2
        Me.JalnorexLine93.Location = New System.Drawing.Point(4, 83)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(486, 2)
        Me.JalnorexLine93.TabIndex = 17
        Me.JalnorexLine93.TabStop = False
        '
        'lblNozeiJutoKin1
        '
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblNozeiJutoKin1.Appearance = Appearance58
        Me.lblNozeiJutoKin1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeiJutoKin1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNozeiJutoKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeiJutoKin1.Location = New System.Drawing.Point(7, 34)
        Me.lblNozeiJutoKin1.Name = "lblNozeiJutoKin1"
        Me.lblNozeiJutoKin1.Size = New System.Drawing.Size(480, 24)
        Me.lblNozeiJutoKin1.TabIndex = 7
        Me.lblNozeiJutoKin1.Text = "納税充当金の当期繰越額の自動繰り入れをおこなう場合に入力してください。"
        '
        'lblNozeiJutoKin2
        '
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblNozeiJutoKin2.Appearance = Appearance59
        Me.lblNozeiJutoKin2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNozeiJutoKin2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNozeiJutoKin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeiJutoKin2.Location = New System.Drawing.Point(7, 58)
        Me.lblNozeiJutoKin2.Name = "lblNozeiJutoKin2"
        Me.lblNozeiJutoKin2.Size = New System.Drawing.Size(340, 24)
        Me.lblNozeiJutoKin2.TabIndex = 9
        Me.lblNozeiJutoKin2.Text = "納税充当金も含めた当期利益又は欠損金"
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine95.LineWidth = 2
        Me.JalnorexLine95.Location = New System.Drawing.Point(4, 32)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(2, 52)
        Me.JalnorexLine95.TabIndex = 16
        Me.JalnorexLine95.TabStop = False
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine98.LineWidth = 2
        Me.JalnorexLine98.Location = New System.Drawing.Point(489, 32)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(2, 53)
        Me.JalnorexLine98.TabIndex = 18
        Me.JalnorexLine98.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine99.Location = New System.Drawing.Point(354, 59)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(1, 24)
        Me.JalnorexLine99.TabIndex = 20
        Me.JalnorexLine99.TabStop = False
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine100.Location = New System.Drawing.Point(4, 58)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(485, 1)
        Me.JalnorexLine100.TabIndex = 21
        Me.JalnorexLine100.TabStop = False
        '
        'txtNozeiJutoKin
        '
        Me.txtNozeiJutoKin.BackColor = System.Drawing.Color.White
        Me.txtNozeiJutoKin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNozeiJutoKin.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtNozeiJutoKin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNozeiJutoKin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNozeiJutoKin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeiJutoKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeiJutoKin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNozeiJutoKin.Location = New System.Drawing.Point(358, 61)
        Me.txtNozeiJutoKin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNozeiJutoKin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNozeiJutoKin.Name = "txtNozeiJutoKin"
        Me.txtNozeiJutoKin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeiJutoKin.Size = New System.Drawing.Size(128, 20)
        Me.txtNozeiJutoKin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeiJutoKin.TabIndex = 0
        Me.txtNozeiJutoKin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNozeiJutoKin.Value = Nothing
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineColor = System.Drawing.Color.Transparent
        Me.JalnorexLine23.LineStyle = System.Drawing.Drawing2D.DashStyle.Custom
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LEFT_Down
        Me.JalnorexLine23.Location = New System.Drawing.Point(308, 34)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(180, 49)
        Me.JalnorexLine23.TabIndex = 8
        Me.JalnorexLine23.TabStop = False
        '
        'KasanItemGuide
        '
        Me.KasanItemGuide.GridNameWidth = 168
        Me.KasanItemGuide.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.BottomRight
        Me.KasanItemGuide.GuideSize = New System.Drawing.Size(280, 336)
        Me.KasanItemGuide.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.KasanItemGuide.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.KasanItemGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.KasanItemGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'GensanItemGuide
        '
        Me.GensanItemGuide.GridNameWidth = 168
        Me.GensanItemGuide.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.BottomRight
        Me.GensanItemGuide.GuideSize = New System.Drawing.Size(280, 336)
        Me.GensanItemGuide.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.GensanItemGuide.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.GensanItemGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.GensanItemGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'btnReCalc
        '
        Me.btnReCalc.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnReCalc.ExecuteEnterClick = False
        Me.btnReCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReCalc.Location = New System.Drawing.Point(685, 59)
        Me.btnReCalc.MoveShiftEnter = True
        Me.btnReCalc.Name = "btnReCalc"
        Me.btnReCalc.Size = New System.Drawing.Size(150, 26)
        Me.btnReCalc.TabIndex = 1
        Me.btnReCalc.TabStop = False
        Me.btnReCalc.Text = "再計算・再表示"
        Me.btnReCalc.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'DeductionSheetForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.btnReCalc)
        Me.Controls.Add(Me.JalnorexLine29)
        Me.Controls.Add(Me.pnlHojinShotokuCalc)
        Me.Controls.Add(Me.txtNozeiJutoKin)
        Me.Controls.Add(Me.JalnorexLine100)
        Me.Controls.Add(Me.JalnorexLine99)
        Me.Controls.Add(Me.JalnorexLine98)
        Me.Controls.Add(Me.JalnorexLine95)
        Me.Controls.Add(Me.lblNozeiJutoKin2)
        Me.Controls.Add(Me.lblNozeiJutoKin1)
        Me.Controls.Add(Me.JalnorexLine93)
        Me.Controls.Add(Me.JalnorexLine92)
        Me.Controls.Add(Me.JalnorexLine31)
        Me.Controls.Add(Me.JalnorexLine30)
        Me.Controls.Add(Me.JalnorexLine28)
        Me.Controls.Add(Me.JalnorexLine27)
        Me.Controls.Add(Me.JalnorexLine13)
        Me.Controls.Add(Me.JalnorexLine12)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.JalnorexLine1)
        Me.Controls.Add(Me.JalnorexLine11)
        Me.Controls.Add(Me.lblShagaiRyushutsu)
        Me.Controls.Add(Me.lblRyuho)
        Me.Controls.Add(Me.lblShobun)
        Me.Controls.Add(Me.lblKbn)
        Me.Controls.Add(Me.lblSogaku)
        Me.Controls.Add(Me.JalnorexLine23)
        Me.Controls.Add(Me.lblKbnNum1)
        Me.Controls.Add(Me.lblKbnNum2)
        Me.Controls.Add(Me.lblKbnNum3)
        Me.Name = "frmHtsB04"

    End Sub
End Class
