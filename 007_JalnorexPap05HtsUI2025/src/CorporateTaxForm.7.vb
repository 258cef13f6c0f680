Option Strict Off
Option Explicit On
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC20
	Inherits frmHtsTreePageBase
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()

        'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '== labelBase =========================================================================
        Me.lblShitoHitokuKingaku1.JustifyPaddingLeft = 15
        Me.lblShitoHitokuKingaku1.JustifyPaddingRight = 150
        Me.lblShitoHitokuKingaku1.Location = New System.Drawing.Point(3, 37)
        Me.lblShitoHitokuKingaku1.Name = "lblShitoHitokuKingaku1"
        Me.lblShitoHitokuKingaku1.Size = New System.Drawing.Size(442, 30)
        Me.lblShitoHitokuKingaku1.TabIndex = 1662
        Me.lblShitoHitokuKingaku1.Text = "(使途秘匿金税額等)"

        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojun.Appearance = Appearance1
        Me.lblKazeiHyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojun.JustifyFull = True
        Me.lblKazeiHyojun.JustifyPaddingLeft = 20
        Me.lblKazeiHyojun.JustifyPaddingRight = 20
        Me.lblKazeiHyojun.Location = New System.Drawing.Point(469, 3)
        Me.lblKazeiHyojun.Name = "lblKazeiHyojun"
        Me.lblKazeiHyojun.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblKazeiHyojun.Size = New System.Drawing.Size(141, 33)
        Me.lblKazeiHyojun.TabIndex = 1661
        Me.lblKazeiHyojun.Text = "課税標準"

        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = Appearance2
        Me.lblTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.JustifyFull = True
        Me.lblTekiyo.JustifyPaddingLeft = 150
        Me.lblTekiyo.JustifyPaddingRight = 150
        Me.lblTekiyo.Location = New System.Drawing.Point(3, 3)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(461, 33)
        Me.lblTekiyo.TabIndex = 1645
        Me.lblTekiyo.Text = "摘要"

        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblZeigaku.Appearance = Appearance3
        Me.lblZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigaku.JustifyFull = True
        Me.lblZeigaku.JustifyPaddingLeft = 20
        Me.lblZeigaku.JustifyPaddingRight = 20
        Me.lblZeigaku.Location = New System.Drawing.Point(680, 17)
        Me.lblZeigaku.Name = "lblZeigaku"
        Me.lblZeigaku.Size = New System.Drawing.Size(141, 18)
        Me.lblZeigaku.TabIndex = 1660
        Me.lblZeigaku.Text = "税額"

        '== JalnorexLine ========================================================================
        Me.JalnorexLine26.LineType = JalnorexLine.LineTypes.StdSingleLine
        Me.JalnorexLine26.Location = New System.Drawing.Point(2, 36)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine26.TabIndex = 1654
        Me.JalnorexLine26.TabStop = False

        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblDojyoSotogaku1_3.Appearance = Appearance4
        Me.lblDojyoSotogaku1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDojyoSotogaku1_3.JustifyPaddingLeft = 1
        Me.lblDojyoSotogaku1_3.JustifyPaddingRight = 1
        Me.lblDojyoSotogaku1_3.Location = New System.Drawing.Point(651, 24)
        Me.lblDojyoSotogaku1_3.Name = "lblDojyoSotogaku1_3"
        Me.lblDojyoSotogaku1_3.Size = New System.Drawing.Size(24, 14)
        Me.lblDojyoSotogaku1_3.TabIndex = 1659
        Me.lblDojyoSotogaku1_3.Text = "100"

        '== JalnorexLine ========================================================================
        Me.JalnorexLine36.LineType = JalnorexLine.LineTypes.StdSingleLine
        Me.JalnorexLine36.Location = New System.Drawing.Point(652, 22)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(21, 1)
        Me.JalnorexLine36.TabIndex = 1658
        Me.JalnorexLine36.TabStop = False

        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblHojinzeiWarigaku.Appearance = Appearance5
        Me.lblHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiWarigaku.JustifyFull = True
        Me.lblHojinzeiWarigaku.JustifyPaddingLeft = 30
        Me.lblHojinzeiWarigaku.JustifyPaddingRight = 30
        Me.lblHojinzeiWarigaku.Location = New System.Drawing.Point(611, 3)
        Me.lblHojinzeiWarigaku.Name = "lblHojinzeiWarigaku"
        Me.lblHojinzeiWarigaku.Size = New System.Drawing.Size(210, 13)
        Me.lblHojinzeiWarigaku.TabIndex = 1655
        Me.lblHojinzeiWarigaku.Text = "法人税割額"

        '== JalnorexLine ========================================================================
        Me.JalnorexLine19.LineType = JalnorexLine.LineTypes.StdDoubleLine
        Me.JalnorexLine19.Location = New System.Drawing.Point(679, 17)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 701)
        Me.JalnorexLine19.TabIndex = 1649
        Me.JalnorexLine19.TabStop = False

        '== ResultNumericEditor ==============================================================
        Me.CorpTaxStandardAmount1Editor.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.CorpTaxStandardAmount1Editor.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CorpTaxStandardAmount1Editor.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.CorpTaxStandardAmount1Editor.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.000", "", "", "-", "", "", "")
        Me.CorpTaxStandardAmount1Editor.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.CorpTaxStandardAmount1Editor.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CorpTaxStandardAmount1Editor.Format = New GrapeCity.Win.Input.NumberFormat("#0.000", "", "", "-", "", "", "")
        Me.CorpTaxStandardAmount1Editor.Location = New System.Drawing.Point(613, 203)
        Me.CorpTaxStandardAmount1Editor.MaxValue = New Decimal(New Integer() {99999, 0, 0, 196608})
        Me.CorpTaxStandardAmount1Editor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CorpTaxStandardAmount1Editor.Name = "txtKazeiHyojunHojinzeigaku1_2"
        Me.CorpTaxStandardAmount1Editor.ReadOnly = True
        Me.CorpTaxStandardAmount1Editor.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.CorpTaxStandardAmount1Editor.Size = New System.Drawing.Size(64, 21)
        Me.CorpTaxStandardAmount1Editor.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.CorpTaxStandardAmount1Editor.TabIndex = 18
        Me.CorpTaxStandardAmount1Editor.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.CorpTaxStandardAmount1Editor.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.CorpTaxStandardAmount1Editor.Value = Nothing

        '== JalnorexLine ========================================================================
        Me.JalnorexLine22.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine22.LineType = JalnorexLine.LineTypes.StdDoubleLine
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(2, 1159)
        Me.JalnorexLine22.TabIndex = 5
        Me.JalnorexLine22.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine23.LineType = JalnorexLine.LineTypes.StdSingleLine
        Me.JalnorexLine23.LineWidth = 2
        Me.JalnorexLine23.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine23.TabIndex = 4
        Me.JalnorexLine23.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine27.LineType = JalnorexLine.LineTypes.StdSingleLine
        Me.JalnorexLine27.Location = New System.Drawing.Point(611, 16)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(211, 1)
        Me.JalnorexLine27.TabIndex = 1656
        Me.JalnorexLine27.TabStop = False

        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblZeiritsu.Appearance = Appearance6
        Me.lblZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsu.JustifyFull = True
        Me.lblZeiritsu.JustifyPaddingLeft = 1
        Me.lblZeiritsu.JustifyPaddingRight = 1
        Me.lblZeiritsu.Location = New System.Drawing.Point(611, 17)
        Me.lblZeiritsu.Name = "lblZeiritsu"
        Me.lblZeiritsu.Size = New System.Drawing.Size(72, 18)
        Me.lblZeiritsu.TabIndex = 1657
        Me.lblZeiritsu.Text = "税率(    )"

        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKakko1.Appearance = Appearance7
        Me.lblKakko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakko1.Location = New System.Drawing.Point(461, 53)
        Me.lblKakko1.Name = "lblKakko1"
        Me.lblKakko1.Size = New System.Drawing.Size(13, 17)
        Me.lblKakko1.TabIndex = 1669
        Me.lblKakko1.Text = "("

        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKakko2.Appearance = Appearance8
        Me.lblKakko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakko2.Location = New System.Drawing.Point(600, 53)
        Me.lblKakko2.Name = "lblKakko2"
        Me.lblKakko2.Size = New System.Drawing.Size(13, 17)
        Me.lblKakko2.TabIndex = 1670
        Me.lblKakko2.Text = ")"

        '== JalnorexLine ========================================================================
        Me.JalnorexLine31.LineType = JalnorexLine.LineTypes.StdSingleLine
        Me.JalnorexLine31.Location = New System.Drawing.Point(2, 128)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine31.TabIndex = 1673
        Me.JalnorexLine31.TabStop = False

        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblNofuHojinzeiWarigaku2.Appearance = Appearance9
        Me.lblNofuHojinzeiWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuHojinzeiWarigaku2.JustifyFull = True
        Me.lblNofuHojinzeiWarigaku2.JustifyPaddingRight = 10
        Me.lblNofuHojinzeiWarigaku2.Location = New System.Drawing.Point(296, 501)
        Me.lblNofuHojinzeiWarigaku2.Name = "lblNofuHojinzeiWarigaku2"
        Me.lblNofuHojinzeiWarigaku2.Size = New System.Drawing.Size(88, 27)
        Me.lblNofuHojinzeiWarigaku2.TabIndex = 1801
        Me.lblNofuHojinzeiWarigaku2.Text = "⑫-⑬-⑭"

        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblNofuHojinzeiWarigaku1.Appearance = Appearance10
        Me.lblNofuHojinzeiWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuHojinzeiWarigaku1.JustifyFull = True
        Me.lblNofuHojinzeiWarigaku1.JustifyPaddingLeft = 10
        Me.lblNofuHojinzeiWarigaku1.JustifyPaddingRight = 10
        Me.lblNofuHojinzeiWarigaku1.Location = New System.Drawing.Point(3, 501)
        Me.lblNofuHojinzeiWarigaku1.Name = "lblNofuHojinzeiWarigaku1"
        Me.lblNofuHojinzeiWarigaku1.Size = New System.Drawing.Size(293, 27)
        Me.lblNofuHojinzeiWarigaku1.TabIndex = 1797
        Me.lblNofuHojinzeiWarigaku1.Text = "この申告により納付すべき法人税割額"

        '== JalnorexLine ========================================================================
        Me.JalnorexLine66.LineType = JalnorexLine.LineTypes.StdDoubleLine
        Me.JalnorexLine66.Location = New System.Drawing.Point(32, 528)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(1, 106)
        Me.JalnorexLine66.TabIndex = 1805
        Me.JalnorexLine66.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine70.LineType = JalnorexLine.LineTypes.StdDoubleLine
        Me.JalnorexLine70.Location = New System.Drawing.Point(501, 528)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine70.TabIndex = 1815
        Me.JalnorexLine70.TabStop = False

        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblNofuShityosonminzei1.Appearance = Appearance11
        Me.lblNofuShityosonminzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuShityosonminzei1.JustifyFull = True
        Me.lblNofuShityosonminzei1.JustifyPaddingLeft = 10
        Me.lblNofuShityosonminzei1.JustifyPaddingRight = 10
        Me.lblNofuShityosonminzei1.Location = New System.Drawing.Point(3, 635)
        Me.lblNofuShityosonminzei1.Name = "lblNofuShityosonminzei1"
        Me.lblNofuShityosonminzei1.Size = New System.Drawing.Size(373, 27)
        Me.lblNofuShityosonminzei1.TabIndex = 1829
        Me.lblNofuShityosonminzei1.Text = "この申告により納付すべき市町村民税額"

        '== JalnorexLine ========================================================================
        Me.JalnorexLine80.LineType = JalnorexLine.LineTypes.StdDoubleLine
        Me.JalnorexLine80.Location = New System.Drawing.Point(600, 743)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(1, 135)
        Me.JalnorexLine80.TabIndex = 1855
        Me.JalnorexLine80.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine83.LineType = JalnorexLine.LineTypes.StdDoubleLine
        Me.JalnorexLine83.Location = New System.Drawing.Point(488, 721)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(1, 157)
        Me.JalnorexLine83.TabIndex = 1862
        Me.JalnorexLine83.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine87.LineType = JalnorexLine.LineTypes.StdDoubleLine
        Me.JalnorexLine87.Location = New System.Drawing.Point(33, 878)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(1, 280)
        Me.JalnorexLine87.TabIndex = 1890
        Me.JalnorexLine87.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine88.LineType = JalnorexLine.LineTypes.StdSingleLine
        Me.JalnorexLine88.Location = New System.Drawing.Point(33, 903)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(342, 1)
        Me.JalnorexLine88.TabIndex = 1891
        Me.JalnorexLine88.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine91.LineType = JalnorexLine.LineTypes.StdDoubleLine
        Me.JalnorexLine91.Location = New System.Drawing.Point(190, 878)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(1, 280)
        Me.JalnorexLine91.TabIndex = 1900
        Me.JalnorexLine91.TabStop = False

        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblYokukiTyukanShinkokuYohi1.Appearance = Appearance12
        Me.lblYokukiTyukanShinkokuYohi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiTyukanShinkokuYohi1.JustifyFull = True
        Me.lblYokukiTyukanShinkokuYohi1.JustifyPaddingLeft = 1
        Me.lblYokukiTyukanShinkokuYohi1.JustifyPaddingRight = 1
        Me.lblYokukiTyukanShinkokuYohi1.Location = New System.Drawing.Point(668, 937)
        Me.lblYokukiTyukanShinkokuYohi1.Name = "lblYokukiTyukanShinkokuYohi1"
        Me.lblYokukiTyukanShinkokuYohi1.Size = New System.Drawing.Size(78, 19)
        Me.lblYokukiTyukanShinkokuYohi1.TabIndex = 1923
        Me.lblYokukiTyukanShinkokuYohi1.Text = "翌期の中間申"

        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Top"
        Me.lblYokukiTyukanShinkokuYohi2.Appearance = Appearance13
        Me.lblYokukiTyukanShinkokuYohi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiTyukanShinkokuYohi2.JustifyFull = True
        Me.lblYokukiTyukanShinkokuYohi2.JustifyPaddingLeft = 1
        Me.lblYokukiTyukanShinkokuYohi2.JustifyPaddingRight = 1
        Me.lblYokukiTyukanShinkokuYohi2.Location = New System.Drawing.Point(668, 959)
        Me.lblYokukiTyukanShinkokuYohi2.Name = "lblYokukiTyukanShinkokuYohi2"
        Me.lblYokukiTyukanShinkokuYohi2.Size = New System.Drawing.Size(54, 17)
        Me.lblYokukiTyukanShinkokuYohi2.TabIndex = 1924
        Me.lblYokukiTyukanShinkokuYohi2.Text = "告の要否"

        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblShinkokuKigenEntyoShobunUmu1.Appearance = Appearance14
        Me.lblShinkokuKigenEntyoShobunUmu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKigenEntyoShobunUmu1.JustifyFull = True
        Me.lblShinkokuKigenEntyoShobunUmu1.JustifyPaddingLeft = 1
        Me.lblShinkokuKigenEntyoShobunUmu1.JustifyPaddingRight = 1
        Me.lblShinkokuKigenEntyoShobunUmu1.Location = New System.Drawing.Point(668, 985)
        Me.lblShinkokuKigenEntyoShobunUmu1.Name = "lblShinkokuKigenEntyoShobunUmu1"
        Me.lblShinkokuKigenEntyoShobunUmu1.Size = New System.Drawing.Size(77, 19)
        Me.lblShinkokuKigenEntyoShobunUmu1.TabIndex = 1942
        Me.lblShinkokuKigenEntyoShobunUmu1.Text = "法人税の申告"

        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblShinkokuKigenEntyoShobunUmu2.Appearance = Appearance15
        Me.lblShinkokuKigenEntyoShobunUmu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKigenEntyoShobunUmu2.JustifyFull = True
        Me.lblShinkokuKigenEntyoShobunUmu2.JustifyPaddingLeft = 1
        Me.lblShinkokuKigenEntyoShobunUmu2.JustifyPaddingRight = 1
        Me.lblShinkokuKigenEntyoShobunUmu2.Location = New System.Drawing.Point(668, 1002)
        Me.lblShinkokuKigenEntyoShobunUmu2.Name = "lblShinkokuKigenEntyoShobunUmu2"
        Me.lblShinkokuKigenEntyoShobunUmu2.Size = New System.Drawing.Size(77, 19)
        Me.lblShinkokuKigenEntyoShobunUmu2.TabIndex = 1943
        Me.lblShinkokuKigenEntyoShobunUmu2.Text = "期限の延長の"

        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblShinkokuKigenEntyoShobunUmu3.Appearance = Appearance16
        Me.lblShinkokuKigenEntyoShobunUmu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKigenEntyoShobunUmu3.JustifyFull = True
        Me.lblShinkokuKigenEntyoShobunUmu3.JustifyPaddingLeft = 1
        Me.lblShinkokuKigenEntyoShobunUmu3.JustifyPaddingRight = 1
        Me.lblShinkokuKigenEntyoShobunUmu3.Location = New System.Drawing.Point(668, 1019)
        Me.lblShinkokuKigenEntyoShobunUmu3.Name = "lblShinkokuKigenEntyoShobunUmu3"
        Me.lblShinkokuKigenEntyoShobunUmu3.Size = New System.Drawing.Size(77, 19)
        Me.lblShinkokuKigenEntyoShobunUmu3.TabIndex = 1944
        Me.lblShinkokuKigenEntyoShobunUmu3.Text = "処分の有無"

        Appearance17.TextVAlignAsString = "Middle"
        Me.lblGinko.Appearance = Appearance17
        Me.lblGinko.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGinko.JustifyPaddingLeft = 1
        Me.lblGinko.JustifyPaddingRight = 1
        Me.lblGinko.Location = New System.Drawing.Point(623, 1047)
        Me.lblGinko.Name = "lblGinko"
        Me.lblGinko.Size = New System.Drawing.Size(32, 15)
        Me.lblGinko.TabIndex = 1995
        Me.lblGinko.Text = "銀行"

        Appearance18.TextVAlignAsString = "Middle"
        Me.lblShiten.Appearance = Appearance18
        Me.lblShiten.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiten.JustifyPaddingLeft = 1
        Me.lblShiten.JustifyPaddingRight = 1
        Me.lblShiten.Location = New System.Drawing.Point(793, 1047)
        Me.lblShiten.Name = "lblShiten"
        Me.lblShiten.Size = New System.Drawing.Size(32, 15)
        Me.lblShiten.TabIndex = 1997
        Me.lblShiten.Text = "支店"

        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblSashihiki1.Appearance = Appearance19
        Me.lblSashihiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihiki1.JustifyFull = True
        Me.lblSashihiki1.JustifyPaddingLeft = 10
        Me.lblSashihiki1.JustifyPaddingRight = 10
        Me.lblSashihiki1.Location = New System.Drawing.Point(3, 691)
        Me.lblSashihiki1.Name = "lblSashihiki1"
        Me.lblSashihiki1.Size = New System.Drawing.Size(77, 30)
        Me.lblSashihiki1.TabIndex = 1840
        Me.lblSashihiki1.Text = "差引"

        '== JalnorexLine ========================================================================
        Me.JalnorexLine74.LineType = JalnorexLine.LineTypes.StdSingleLine
        Me.JalnorexLine74.Location = New System.Drawing.Point(2, 690)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine74.TabIndex = 1833
        Me.JalnorexLine74.TabStop = False

        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblMikomiNofugaku.Appearance = Appearance20
        Me.lblMikomiNofugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMikomiNofugaku.JustifyFull = True
        Me.lblMikomiNofugaku.JustifyPaddingLeft = 10
        Me.lblMikomiNofugaku.JustifyPaddingRight = 480
        Me.lblMikomiNofugaku.Location = New System.Drawing.Point(3, 663)
        Me.lblMikomiNofugaku.Name = "lblMikomiNofugaku"
        Me.lblMikomiNofugaku.Size = New System.Drawing.Size(653, 27)
        Me.lblMikomiNofugaku.TabIndex = 1834
        Me.lblMikomiNofugaku.Text = "⑳のうち見込納付額"

        '== JalnorexLine ========================================================================
        Me.JalnorexLine73.LineType = JalnorexLine.LineTypes.StdSingleLine
        Me.JalnorexLine73.Location = New System.Drawing.Point(2, 662)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine73.TabIndex = 1828
        Me.JalnorexLine73.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine68.LineType = JalnorexLine.LineTypes.StdSingleLine
        Me.JalnorexLine68.Location = New System.Drawing.Point(2, 634)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine68.TabIndex = 1809
        Me.JalnorexLine68.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine67.LineType = JalnorexLine.LineTypes.StdSingleLine
        Me.JalnorexLine67.Location = New System.Drawing.Point(32, 606)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(790, 1)
        Me.JalnorexLine67.TabIndex = 1807
        Me.JalnorexLine67.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine142.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine142.Location = New System.Drawing.Point(462, 160)
        Me.JalnorexLine142.Name = "JalnorexLine142"
        Me.JalnorexLine142.Size = New System.Drawing.Size(148, 30)
        Me.JalnorexLine142.TabIndex = 2018
        Me.JalnorexLine142.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine29.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine29.Location = New System.Drawing.Point(610, 36)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(69, 61)
        Me.JalnorexLine29.TabIndex = 1667
        Me.JalnorexLine29.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine42.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine42.Location = New System.Drawing.Point(609, 160)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(70, 30)
        Me.JalnorexLine42.TabIndex = 1693
        Me.JalnorexLine42.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine39.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine39.Location = New System.Drawing.Point(609, 129)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(70, 30)
        Me.JalnorexLine39.TabIndex = 1687
        Me.JalnorexLine39.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine32.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine32.Location = New System.Drawing.Point(609, 98)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(70, 30)
        Me.JalnorexLine32.TabIndex = 1675
        Me.JalnorexLine32.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine41.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine41.Location = New System.Drawing.Point(677, 160)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(145, 30)
        Me.JalnorexLine41.TabIndex = 1694
        Me.JalnorexLine41.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine38.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine38.Location = New System.Drawing.Point(677, 129)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(145, 30)
        Me.JalnorexLine38.TabIndex = 1688
        Me.JalnorexLine38.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine33.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine33.Location = New System.Drawing.Point(677, 98)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(145, 30)
        Me.JalnorexLine33.TabIndex = 1676
        Me.JalnorexLine33.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine30.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine30.Location = New System.Drawing.Point(677, 37)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(145, 60)
        Me.JalnorexLine30.TabIndex = 1668
        Me.JalnorexLine30.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine62.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine62.Location = New System.Drawing.Point(461, 501)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(149, 27)
        Me.JalnorexLine62.TabIndex = 1799
        Me.JalnorexLine62.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine59.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine59.Location = New System.Drawing.Point(461, 473)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(149, 27)
        Me.JalnorexLine59.TabIndex = 1793
        Me.JalnorexLine59.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine50.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine50.Location = New System.Drawing.Point(461, 373)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(149, 27)
        Me.JalnorexLine50.TabIndex = 1772
        Me.JalnorexLine50.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine49.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine49.Location = New System.Drawing.Point(461, 345)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(149, 27)
        Me.JalnorexLine49.TabIndex = 1766
        Me.JalnorexLine49.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine63.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine63.Location = New System.Drawing.Point(609, 501)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(70, 27)
        Me.JalnorexLine63.TabIndex = 1798
        Me.JalnorexLine63.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine60.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine60.Location = New System.Drawing.Point(609, 473)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(70, 27)
        Me.JalnorexLine60.TabIndex = 1792
        Me.JalnorexLine60.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine57.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine57.Location = New System.Drawing.Point(610, 428)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(69, 44)
        Me.JalnorexLine57.TabIndex = 1785
        Me.JalnorexLine57.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine54.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine54.Location = New System.Drawing.Point(609, 401)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(70, 27)
        Me.JalnorexLine54.TabIndex = 1777
        Me.JalnorexLine54.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine51.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine51.Location = New System.Drawing.Point(609, 373)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(70, 27)
        Me.JalnorexLine51.TabIndex = 1771
        Me.JalnorexLine51.TabStop = False

        '== JalnorexLine ========================================================================
        Me.JalnorexLine48.LineType = JalnorexLine.LineTypes.StdVertLine
        Me.JalnorexLine48.Location = New System.Drawing.Point(609, 345)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(70, 27)
        Me.JalnorexLine48.TabIndex = 1765
        Me.JalnorexLine48.TabStop = False

    End Sub

#End Region

End Class
