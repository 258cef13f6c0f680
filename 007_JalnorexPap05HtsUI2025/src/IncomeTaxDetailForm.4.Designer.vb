Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsCommonConst
Imports HTSConst = Jalnorex.Pap05.Hts.Data2025.HtsConst
Imports Jalnorex.Pap05.Hts.Data2025.JigyonushiHtsEntity
Imports Jalnorex.Pap05.Hts.Data2025.GsCommon
Imports Jalnorex.Pap05.Hts.Data2025.HtsB0601Entity
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Base
Imports Jalnorex.Pap05.Framework.Library.Attribute

#Region "フォームコード"

Partial Public Class frmHtsB06x01_2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'lblSanko1
        '
        Me.lblSanko1.Location = New System.Drawing.Point(720, 675)
        Me.lblSanko1.Name = "lblSanko1"
        Me.lblSanko1.Size = New System.Drawing.Size(102, 76)
        Me.lblSanko1.TabIndex = 3029
        Me.lblSanko1.Text = "参考"
        '
        'lblSonotaKojoShotoku1_1
        '
        Appearance115.TextVAlignAsString = "Middle"
        Me.lblSonotaKojoShotoku1_1.Appearance = Appearance115
        Me.lblSonotaKojoShotoku1_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSonotaKojoShotoku1_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSonotaKojoShotoku1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaKojoShotoku1_1.JustifyFull = True
        Me.lblSonotaKojoShotoku1_1.Location = New System.Drawing.Point(587, 695)
        Me.lblSonotaKojoShotoku1_1.Name = "lblSonotaKojoShotoku1_1"
        Me.lblSonotaKojoShotoku1_1.Size = New System.Drawing.Size(128, 12)
        Me.lblSonotaKojoShotoku1_1.TabIndex = 3028
        Me.lblSonotaKojoShotoku1_1.Text = "控除を受ける"
        '
        'lblSonotaShunyuKingaku1
        '
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblSonotaShunyuKingaku1.Appearance = Appearance116
        Me.lblSonotaShunyuKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSonotaShunyuKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSonotaShunyuKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaShunyuKingaku1.JustifyFull = True
        Me.lblSonotaShunyuKingaku1.JustifyPaddingLeft = 12
        Me.lblSonotaShunyuKingaku1.JustifyPaddingRight = 12
        Me.lblSonotaShunyuKingaku1.Location = New System.Drawing.Point(453, 697)
        Me.lblSonotaShunyuKingaku1.Name = "lblSonotaShunyuKingaku1"
        Me.lblSonotaShunyuKingaku1.Size = New System.Drawing.Size(130, KambenDefultRows)
        Me.lblSonotaShunyuKingaku1.TabIndex = 3027
        Me.lblSonotaShunyuKingaku1.Text = "収入金額"
        '
        'lblShiharaiYMD1
        '
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblShiharaiYMD1.Appearance = Appearance90
        Me.lblShiharaiYMD1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShiharaiYMD1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShiharaiYMD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaiYMD1.Location = New System.Drawing.Point(324, 675)
        Me.lblShiharaiYMD1.Name = "lblShiharaiYMD1"
        Me.lblShiharaiYMD1.Size = New System.Drawing.Size(128, 76)
        Me.lblShiharaiYMD1.TabIndex = 3026
        Me.lblShiharaiYMD1.Text = "支 払 を 受 け た " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "年" & Global.Microsoft.VisualBasic.ChrW(12288) & "   " & _
            "月  " & Global.Microsoft.VisualBasic.ChrW(12288) & "  日"
        '
        'lblShiharaishaShozaichi1
        '
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblShiharaishaShozaichi1.Appearance = Appearance91
        Me.lblShiharaishaShozaichi1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShiharaishaShozaichi1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShiharaishaShozaichi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaishaShozaichi1.JustifyFull = True
        Me.lblShiharaishaShozaichi1.Location = New System.Drawing.Point(145, 675)
        Me.lblShiharaishaShozaichi1.Name = "lblShiharaishaShozaichi1"
        Me.lblShiharaishaShozaichi1.Size = New System.Drawing.Size(176, 76)
        Me.lblShiharaishaShozaichi1.TabIndex = 3025
        Me.lblShiharaishaShozaichi1.Text = "支払者の住所又は所在地"
        '
        'lblShiharaishaName1
        '
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblShiharaishaName1.Appearance = Appearance85
        Me.lblShiharaishaName1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShiharaishaName1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShiharaishaName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaishaName1.JustifyFull = True
        Me.lblShiharaishaName1.Location = New System.Drawing.Point(4, 675)
        Me.lblShiharaishaName1.Name = "lblShiharaishaName1"
        Me.lblShiharaishaName1.Size = New System.Drawing.Size(140, 76)
        Me.lblShiharaishaName1.TabIndex = 3024
        Me.lblShiharaishaName1.Text = "支払者の氏名又は法人名"
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine74.Location = New System.Drawing.Point(1, 673)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine74.TabIndex = 3023
        Me.JalnorexLine74.TabStop = False
        '
        'lblSonotaShotokuMeisai1
        '
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblSonotaShotokuMeisai1.Appearance = Appearance100
        Me.lblSonotaShotokuMeisai1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSonotaShotokuMeisai1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSonotaShotokuMeisai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaShotokuMeisai1.Location = New System.Drawing.Point(252, 648)
        Me.lblSonotaShotokuMeisai1.Name = "lblSonotaShotokuMeisai1"
        Me.lblSonotaShotokuMeisai1.Size = New System.Drawing.Size(309, 24)
        Me.lblSonotaShotokuMeisai1.TabIndex = 3022
        Me.lblSonotaShotokuMeisai1.Text = "その他に係る控除を受ける所得税額の明細"
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RightBottom
        Me.JalnorexLine87.Location = New System.Drawing.Point(715, 905)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(111, 29)
        Me.JalnorexLine87.TabIndex = 3042
        Me.JalnorexLine87.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine60.Location = New System.Drawing.Point(1, 259)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine60.TabIndex = 3019
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.Location = New System.Drawing.Point(423, 260)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine65.TabIndex = 2994
        Me.JalnorexLine65.TabStop = False
        '
        'lblKanbenKeisanKishu1_3
        '
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Top"
        Me.lblKanbenKeisanKishu1_3.Appearance = Appearance113
        Me.lblKanbenKeisanKishu1_3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenKeisanKishu1_3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenKeisanKishu1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenKeisanKishu1_3.JustifyFull = True
        Me.lblKanbenKeisanKishu1_3.JustifyPaddingLeft = 2
        Me.lblKanbenKeisanKishu1_3.JustifyPaddingRight = 2
        Me.lblKanbenKeisanKishu1_3.Location = New System.Drawing.Point(424, 301)
        Me.lblKanbenKeisanKishu1_3.Name = "lblKanbenKeisanKishu1_3"
        Me.lblKanbenKeisanKishu1_3.Size = New System.Drawing.Size(83, 21)
        Me.lblKanbenKeisanKishu1_3.TabIndex = 3015
        Me.lblKanbenKeisanKishu1_3.Text = "所有元本数等"
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine71.Location = New System.Drawing.Point(172, 322)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(655, 1)
        Me.JalnorexLine71.TabIndex = 3005
        Me.JalnorexLine71.TabStop = False
        '
        'lblKanbenKeisanKimatsu1_3
        '
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Top"
        Me.lblKanbenKeisanKimatsu1_3.Appearance = Appearance114
        Me.lblKanbenKeisanKimatsu1_3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenKeisanKimatsu1_3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenKeisanKimatsu1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenKeisanKimatsu1_3.JustifyFull = True
        Me.lblKanbenKeisanKimatsu1_3.JustifyPaddingLeft = 2
        Me.lblKanbenKeisanKimatsu1_3.JustifyPaddingRight = 2
        Me.lblKanbenKeisanKimatsu1_3.Location = New System.Drawing.Point(340, 301)
        Me.lblKanbenKeisanKimatsu1_3.Name = "lblKanbenKeisanKimatsu1_3"
        Me.lblKanbenKeisanKimatsu1_3.Size = New System.Drawing.Size(83, 21)
        Me.lblKanbenKeisanKimatsu1_3.TabIndex = 3014
        Me.lblKanbenKeisanKimatsu1_3.Text = "所有元本数等"
        '
        'lblKanbenInyoKbn1
        '
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblKanbenInyoKbn1.Appearance = Appearance92
        Me.lblKanbenInyoKbn1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenInyoKbn1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenInyoKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenInyoKbn1.Location = New System.Drawing.Point(780, 276)
        Me.lblKanbenInyoKbn1.Name = "lblKanbenInyoKbn1"
        Me.lblKanbenInyoKbn1.Size = New System.Drawing.Size(42, 36)
        Me.lblKanbenInyoKbn1.TabIndex = 3012
        Me.lblKanbenInyoKbn1.Text = "八(一)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "引 用"
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine69.Location = New System.Drawing.Point(774, 260)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine69.TabIndex = 3011
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine66.Location = New System.Drawing.Point(507, 260)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine66.TabIndex = 2993
        Me.JalnorexLine66.TabStop = False
        '
        'lblKanbenKojoShotoku1_2
        '
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblKanbenKojoShotoku1_2.Appearance = Appearance105
        Me.lblKanbenKojoShotoku1_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenKojoShotoku1_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenKojoShotoku1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenKojoShotoku1_2.JustifyFull = True
        Me.lblKanbenKojoShotoku1_2.JustifyPaddingLeft = 2
        Me.lblKanbenKojoShotoku1_2.JustifyPaddingRight = 2
        Me.lblKanbenKojoShotoku1_2.Location = New System.Drawing.Point(691, 282)
        Me.lblKanbenKojoShotoku1_2.Name = "lblKanbenKojoShotoku1_2"
        Me.lblKanbenKojoShotoku1_2.Size = New System.Drawing.Size(82, KambenDefultRows)
        Me.lblKanbenKojoShotoku1_2.TabIndex = 3010
        Me.lblKanbenKojoShotoku1_2.Text = "所得税額"
        '
        'lblKanbenKeisanKishu1_2
        '
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Middle"
        Me.lblKanbenKeisanKishu1_2.Appearance = Appearance104
        Me.lblKanbenKeisanKishu1_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenKeisanKishu1_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenKeisanKishu1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenKeisanKishu1_2.JustifyFull = True
        Me.lblKanbenKeisanKishu1_2.JustifyPaddingLeft = 2
        Me.lblKanbenKeisanKishu1_2.JustifyPaddingRight = 2
        Me.lblKanbenKeisanKishu1_2.Location = New System.Drawing.Point(424, 284)
        Me.lblKanbenKeisanKishu1_2.Name = "lblKanbenKeisanKishu1_2"
        Me.lblKanbenKeisanKishu1_2.Size = New System.Drawing.Size(83, 15)
        Me.lblKanbenKeisanKishu1_2.TabIndex = 3008
        Me.lblKanbenKeisanKishu1_2.Text = "計算期首の"
        '
        'lblKanbenKeisanKishu1_1
        '
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Bottom"
        Me.lblKanbenKeisanKishu1_1.Appearance = Appearance106
        Me.lblKanbenKeisanKishu1_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenKeisanKishu1_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenKeisanKishu1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenKeisanKishu1_1.JustifyFull = True
        Me.lblKanbenKeisanKishu1_1.JustifyPaddingLeft = 2
        Me.lblKanbenKeisanKishu1_1.JustifyPaddingRight = 2
        Me.lblKanbenKeisanKishu1_1.Location = New System.Drawing.Point(424, 261)
        Me.lblKanbenKeisanKishu1_1.Name = "lblKanbenKeisanKishu1_1"
        Me.lblKanbenKeisanKishu1_1.Size = New System.Drawing.Size(83, 21)
        Me.lblKanbenKeisanKishu1_1.TabIndex = 3009
        Me.lblKanbenKeisanKishu1_1.Text = "配当等の"
        '
        'lblKanbenKojoShotokuNo
        '
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblKanbenKojoShotokuNo.Appearance = Appearance101
        Me.lblKanbenKojoShotokuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenKojoShotokuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenKojoShotokuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenKojoShotokuNo.Location = New System.Drawing.Point(691, 326)
        Me.lblKanbenKojoShotokuNo.Name = "lblKanbenKojoShotokuNo"
        Me.lblKanbenKojoShotokuNo.Size = New System.Drawing.Size(82, 14)
        Me.lblKanbenKojoShotokuNo.TabIndex = 3004
        Me.lblKanbenKojoShotokuNo.Text = "19"
        '
        'lblShoyuGamponWariaiNo
        '
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblShoyuGamponWariaiNo.Appearance = Appearance102
        Me.lblShoyuGamponWariaiNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShoyuGamponWariaiNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShoyuGamponWariaiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoyuGamponWariaiNo.Location = New System.Drawing.Point(642, 326)
        Me.lblShoyuGamponWariaiNo.Name = "lblShoyuGamponWariaiNo"
        Me.lblShoyuGamponWariaiNo.Size = New System.Drawing.Size(47, 14)
        Me.lblShoyuGamponWariaiNo.TabIndex = 3003
        Me.lblShoyuGamponWariaiNo.Text = "18"
        '
        'lbl2MatahaNo
        '
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lbl2MatahaNo.Appearance = Appearance103
        Me.lbl2MatahaNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl2MatahaNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl2MatahaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2MatahaNo.Location = New System.Drawing.Point(508, 326)
        Me.lbl2MatahaNo.Name = "lbl2MatahaNo"
        Me.lbl2MatahaNo.Size = New System.Drawing.Size(132, 14)
        Me.lbl2MatahaNo.TabIndex = 3002
        Me.lbl2MatahaNo.Text = "17"
        '
        'lblKanbenKeisanKishuNo
        '
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Middle"
        Me.lblKanbenKeisanKishuNo.Appearance = Appearance107
        Me.lblKanbenKeisanKishuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenKeisanKishuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenKeisanKishuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenKeisanKishuNo.Location = New System.Drawing.Point(424, 326)
        Me.lblKanbenKeisanKishuNo.Name = "lblKanbenKeisanKishuNo"
        Me.lblKanbenKeisanKishuNo.Size = New System.Drawing.Size(82, 14)
        Me.lblKanbenKeisanKishuNo.TabIndex = 3001
        Me.lblKanbenKeisanKishuNo.Text = "16"
        '
        'lblKanbenKeisanKimatsuNo
        '
        Appearance108.TextHAlignAsString = "Center"
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblKanbenKeisanKimatsuNo.Appearance = Appearance108
        Me.lblKanbenKeisanKimatsuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenKeisanKimatsuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenKeisanKimatsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenKeisanKimatsuNo.Location = New System.Drawing.Point(340, 326)
        Me.lblKanbenKeisanKimatsuNo.Name = "lblKanbenKeisanKimatsuNo"
        Me.lblKanbenKeisanKimatsuNo.Size = New System.Drawing.Size(82, 14)
        Me.lblKanbenKeisanKimatsuNo.TabIndex = 3000
        Me.lblKanbenKeisanKimatsuNo.Text = "15"
        '
        'lblKanbenShotokuNo
        '
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblKanbenShotokuNo.Appearance = Appearance99
        Me.lblKanbenShotokuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenShotokuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenShotokuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenShotokuNo.Location = New System.Drawing.Point(256, 326)
        Me.lblKanbenShotokuNo.Name = "lblKanbenShotokuNo"
        Me.lblKanbenShotokuNo.Size = New System.Drawing.Size(82, 14)
        Me.lblKanbenShotokuNo.TabIndex = 2999
        Me.lblKanbenShotokuNo.Text = "14"
        '
        'lblKanbenShunyuNo
        '
        Appearance109.TextHAlignAsString = "Center"
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblKanbenShunyuNo.Appearance = Appearance109
        Me.lblKanbenShunyuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenShunyuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenShunyuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenShunyuNo.Location = New System.Drawing.Point(172, 326)
        Me.lblKanbenShunyuNo.Name = "lblKanbenShunyuNo"
        Me.lblKanbenShunyuNo.Size = New System.Drawing.Size(82, 14)
        Me.lblKanbenShunyuNo.TabIndex = 2998
        Me.lblKanbenShunyuNo.Text = "13"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.Location = New System.Drawing.Point(171, 260)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine62.TabIndex = 2997
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine67.Location = New System.Drawing.Point(641, 260)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine67.TabIndex = 2990
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine68.Location = New System.Drawing.Point(690, 260)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine68.TabIndex = 2988
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine63.Location = New System.Drawing.Point(255, 260)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine63.TabIndex = 2996
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine64.Location = New System.Drawing.Point(339, 260)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine64.TabIndex = 2995
        Me.JalnorexLine64.TabStop = False
        '
        'lbl2Mataha1_3
        '
        Appearance110.TextVAlignAsString = "Middle"
        Me.lbl2Mataha1_3.Appearance = Appearance110
        Me.lbl2Mataha1_3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl2Mataha1_3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl2Mataha1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2Mataha1_3.JustifyFull = True
        Me.lbl2Mataha1_3.Location = New System.Drawing.Point(531, 294)
        Me.lbl2Mataha1_3.Name = "lbl2Mataha1_3"
        Me.lbl2Mataha1_3.Size = New System.Drawing.Size(12, 24)
        Me.lbl2Mataha1_3.TabIndex = 2992
        Me.lbl2Mataha1_3.Text = "("
        '
        'lbl2Mataha1_5
        '
        Appearance111.TextVAlignAsString = "Middle"
        Me.lbl2Mataha1_5.Appearance = Appearance111
        Me.lbl2Mataha1_5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl2Mataha1_5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl2Mataha1_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2Mataha1_5.JustifyFull = True
        Me.lbl2Mataha1_5.Location = New System.Drawing.Point(605, 294)
        Me.lbl2Mataha1_5.Name = "lbl2Mataha1_5"
        Me.lbl2Mataha1_5.Size = New System.Drawing.Size(12, 26)
        Me.lbl2Mataha1_5.TabIndex = 2991
        Me.lbl2Mataha1_5.Text = ")"
        '
        'lblShoyuGamponWariai1
        '
        Appearance112.TextVAlignAsString = "Middle"
        Me.lblShoyuGamponWariai1.Appearance = Appearance112
        Me.lblShoyuGamponWariai1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShoyuGamponWariai1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShoyuGamponWariai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoyuGamponWariai1.Location = New System.Drawing.Point(642, 282)
        Me.lblShoyuGamponWariai1.Name = "lblShoyuGamponWariai1"
        Me.lblShoyuGamponWariai1.Size = New System.Drawing.Size(50, 24)
        Me.lblShoyuGamponWariai1.TabIndex = 2989
        Me.lblShoyuGamponWariai1.Text = "所有元本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "割    " & _
            "合"
        '
        'lblKanbenKojoShotoku1_3
        '
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblKanbenKojoShotoku1_3.Appearance = Appearance94
        Me.lblKanbenKojoShotoku1_3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenKojoShotoku1_3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenKojoShotoku1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenKojoShotoku1_3.Location = New System.Drawing.Point(691, 298)
        Me.lblKanbenKojoShotoku1_3.Name = "lblKanbenKojoShotoku1_3"
        Me.lblKanbenKojoShotoku1_3.Size = New System.Drawing.Size(82, 18)
        Me.lblKanbenKojoShotoku1_3.TabIndex = 2987
        Me.lblKanbenKojoShotoku1_3.Text = "(14)×(18)"
        '
        'lblKanbenKojoShotoku1_1
        '
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblKanbenKojoShotoku1_1.Appearance = Appearance117
        Me.lblKanbenKojoShotoku1_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenKojoShotoku1_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenKojoShotoku1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenKojoShotoku1_1.JustifyFull = True
        Me.lblKanbenKojoShotoku1_1.JustifyPaddingLeft = 2
        Me.lblKanbenKojoShotoku1_1.JustifyPaddingRight = 2
        Me.lblKanbenKojoShotoku1_1.Location = New System.Drawing.Point(691, 269)
        Me.lblKanbenKojoShotoku1_1.Name = "lblKanbenKojoShotoku1_1"
        Me.lblKanbenKojoShotoku1_1.Size = New System.Drawing.Size(82, KambenDefultRows)
        Me.lblKanbenKojoShotoku1_1.TabIndex = 2986
        Me.lblKanbenKojoShotoku1_1.Text = "控除を受ける"
        '
        'lbl2Mataha1_4
        '
        Appearance118.TextVAlignAsString = "Middle"
        Me.lbl2Mataha1_4.Appearance = Appearance118
        Me.lbl2Mataha1_4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl2Mataha1_4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl2Mataha1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.75!)
        Me.lbl2Mataha1_4.Location = New System.Drawing.Point(548, 294)
        Me.lbl2Mataha1_4.Name = "lbl2Mataha1_4"
        Me.lbl2Mataha1_4.Size = New System.Drawing.Size(58, 22)
        Me.lbl2Mataha1_4.TabIndex = 2985
        Me.lbl2Mataha1_4.Text = "マイナスの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "場合は０"
        '
        'lin2Mataha1
        '
        Me.lin2Mataha1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.lin2Mataha1.Location = New System.Drawing.Point(547, 277)
        Me.lin2Mataha1.Name = "lin2Mataha1"
        Me.lin2Mataha1.Size = New System.Drawing.Size(52, 1)
        Me.lin2Mataha1.TabIndex = 2983
        Me.lin2Mataha1.TabStop = False
        '
        'lbl2Mataha1_2
        '
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lbl2Mataha1_2.Appearance = Appearance119
        Me.lbl2Mataha1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2Mataha1_2.Location = New System.Drawing.Point(508, 280)
        Me.lbl2Mataha1_2.Name = "lbl2Mataha1_2"
        Me.lbl2Mataha1_2.Size = New System.Drawing.Size(132, 13)
        Me.lbl2Mataha1_2.TabIndex = 2982
        Me.lbl2Mataha1_2.Text = "2又は12"
        '
        'lbl2Mataha1_1
        '
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lbl2Mataha1_1.Appearance = Appearance120
        Me.lbl2Mataha1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl2Mataha1_1.Location = New System.Drawing.Point(508, 264)
        Me.lbl2Mataha1_1.Name = "lbl2Mataha1_1"
        Me.lbl2Mataha1_1.Size = New System.Drawing.Size(132, 13)
        Me.lbl2Mataha1_1.TabIndex = 2984
        Me.lbl2Mataha1_1.Text = "(15)-(16)"
        '
        'lblKanbenKeisanKimatsu1_2
        '
        Appearance121.TextHAlignAsString = "Center"
        Appearance121.TextVAlignAsString = "Middle"
        Me.lblKanbenKeisanKimatsu1_2.Appearance = Appearance121
        Me.lblKanbenKeisanKimatsu1_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenKeisanKimatsu1_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenKeisanKimatsu1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenKeisanKimatsu1_2.JustifyFull = True
        Me.lblKanbenKeisanKimatsu1_2.JustifyPaddingLeft = 2
        Me.lblKanbenKeisanKimatsu1_2.JustifyPaddingRight = 2
        Me.lblKanbenKeisanKimatsu1_2.Location = New System.Drawing.Point(340, 284)
        Me.lblKanbenKeisanKimatsu1_2.Name = "lblKanbenKeisanKimatsu1_2"
        Me.lblKanbenKeisanKimatsu1_2.Size = New System.Drawing.Size(83, 15)
        Me.lblKanbenKeisanKimatsu1_2.TabIndex = 2981
        Me.lblKanbenKeisanKimatsu1_2.Text = "計算期末の"
        '
        'lblKanbenShotoku1
        '
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblKanbenShotoku1.Appearance = Appearance88
        Me.lblKanbenShotoku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenShotoku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenShotoku1.JustifyFull = True
        Me.lblKanbenShotoku1.JustifyPaddingLeft = 2
        Me.lblKanbenShotoku1.JustifyPaddingRight = 2
        Me.lblKanbenShotoku1.Location = New System.Drawing.Point(256, 280)
        Me.lblKanbenShotoku1.Name = "lblKanbenShotoku1"
        Me.lblKanbenShotoku1.Size = New System.Drawing.Size(82, 24)
        Me.lblKanbenShotoku1.TabIndex = 2980
        Me.lblKanbenShotoku1.Text = "所得税額"
        '
        'lblKanbenShunyu1
        '
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblKanbenShunyu1.Appearance = Appearance89
        Me.lblKanbenShunyu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenShunyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenShunyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenShunyu1.JustifyFull = True
        Me.lblKanbenShunyu1.JustifyPaddingLeft = 4
        Me.lblKanbenShunyu1.JustifyPaddingRight = 4
        Me.lblKanbenShunyu1.Location = New System.Drawing.Point(172, 282)
        Me.lblKanbenShunyu1.Name = "lblKanbenShunyu1"
        Me.lblKanbenShunyu1.Size = New System.Drawing.Size(82, 20)
        Me.lblKanbenShunyu1.TabIndex = 2979
        Me.lblKanbenShunyu1.Text = "収入金額"
        '
        'lblKanbenMeigara1
        '
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblKanbenMeigara1.Appearance = Appearance98
        Me.lblKanbenMeigara1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenMeigara1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenMeigara1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenMeigara1.JustifyFull = True
        Me.lblKanbenMeigara1.JustifyPaddingLeft = 22
        Me.lblKanbenMeigara1.JustifyPaddingRight = 22
        Me.lblKanbenMeigara1.Location = New System.Drawing.Point(24, 264)
        Me.lblKanbenMeigara1.Name = "lblKanbenMeigara1"
        Me.lblKanbenMeigara1.Size = New System.Drawing.Size(144, 74)
        Me.lblKanbenMeigara1.TabIndex = 2978
        Me.lblKanbenMeigara1.Text = "銘柄"
        '
        'lblKanbenho1
        '
        Appearance122.TextVAlignAsString = "Middle"
        Me.lblKanbenho1.Appearance = Appearance122
        Me.lblKanbenho1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanbenho1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanbenho1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanbenho1.Location = New System.Drawing.Point(2, 266)
        Me.lblKanbenho1.Name = "lblKanbenho1"
        Me.lblKanbenho1.Size = New System.Drawing.Size(22, 372)
        Me.lblKanbenho1.TabIndex = 2977
        Me.lblKanbenho1.Text = "銘" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "柄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "簡" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "便" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "法" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "よ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "場" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "合"
    End Sub

End Class
#End Region
