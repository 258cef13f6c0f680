Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsB01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''コンポーネントデザイナで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKyokuShitei
        '
        Me.lblKyokuShitei.Location = New System.Drawing.Point(719, 159)
        Me.lblKyokuShitei.Name = "lblKyokuShitei"
        Me.lblKyokuShitei.Size = New System.Drawing.Size(33, 13)
        Me.lblKyokuShitei.TabIndex = 248
        Me.lblKyokuShitei.Text = "局指定"
        '
        'lblChoShitei
        '
        Me.lblChoShitei.Font = New System.Drawing.Font("MS UI Gothic", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoShitei.JustifyFull = True
        Me.lblChoShitei.Location = New System.Drawing.Point(689, 159)
        Me.lblChoShitei.Name = "lblChoShitei"
        Me.lblChoShitei.Size = New System.Drawing.Size(33, 13)
        Me.lblChoShitei.TabIndex = 244
        Me.lblChoShitei.Text = "庁指定"
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine125.Location = New System.Drawing.Point(653, 173)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine125.TabIndex = 242
        Me.JalnorexLine125.TabStop = False
        '
        'lblShinkokuKbn
        '
        Me.lblShinkokuKbn.Font = New System.Drawing.Font("MS UI Gothic", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKbn.JustifyFull = True
        Me.lblShinkokuKbn.Location = New System.Drawing.Point(652, 159)
        Me.lblShinkokuKbn.Name = "lblShinkokuKbn"
        Me.lblShinkokuKbn.Size = New System.Drawing.Size(40, 13)
        Me.lblShinkokuKbn.TabIndex = 241
        Me.lblShinkokuKbn.Text = "申告区分"
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine124.Location = New System.Drawing.Point(776, 24)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(1, 27)
        Me.JalnorexLine124.TabIndex = 239
        Me.JalnorexLine124.TabStop = False
        '
        'lblIchirenNumber
        '
        Me.lblIchirenNumber.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIchirenNumber.Location = New System.Drawing.Point(721, 32)
        Me.lblIchirenNumber.Name = "lblIchirenNumber"
        Me.lblIchirenNumber.Size = New System.Drawing.Size(60, 15)
        Me.lblIchirenNumber.TabIndex = 240
        Me.lblIchirenNumber.Text = "一連番号"
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine80.Location = New System.Drawing.Point(708, 51)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(1, 101)
        Me.JalnorexLine80.TabIndex = 114
        Me.JalnorexLine80.TabStop = False
        '
        'lblAoiroShinkokuKbn
        '
        Me.lblAoiroShinkokuKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAoiroShinkokuKbn.Location = New System.Drawing.Point(692, 32)
        Me.lblAoiroShinkokuKbn.Name = "lblAoiroShinkokuKbn"
        Me.lblAoiroShinkokuKbn.Size = New System.Drawing.Size(32, 15)
        Me.lblAoiroShinkokuKbn.TabIndex = 138
        Me.lblAoiroShinkokuKbn.Text = "申告"
        '
        'txtZeimushoName
        '
        Me.txtZeimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimushoName.HighlightText = True
        Me.txtZeimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeimushoName.Location = New System.Drawing.Point(137, 37)
        Me.txtZeimushoName.MaxLength = 20
        Me.txtZeimushoName.Name = "txtZeimushoName"
        Me.txtZeimushoName.ReadOnly = True
        Me.txtZeimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeimushoName.Size = New System.Drawing.Size(167, 21)
        Me.txtZeimushoName.TabIndex = 2
        Me.txtZeimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(379, 59)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(261, 1)
        Me.JalnorexLine5.TabIndex = 4
        Me.JalnorexLine5.TabStop = False
        '
        'lblZeiShoriBeppyo
        '
        Appearance136.TextHAlignAsString = "Center"
        Appearance136.TextVAlignAsString = "Middle"
        Me.lblZeiShoriBeppyo.Appearance = Appearance136
        Me.lblZeiShoriBeppyo.Font = New System.Drawing.Font("MS UI Gothic", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiShoriBeppyo.Location = New System.Drawing.Point(600, 27)
        Me.lblZeiShoriBeppyo.Name = "lblZeiShoriBeppyo"
        Me.lblZeiShoriBeppyo.Size = New System.Drawing.Size(11, 34)
        Me.lblZeiShoriBeppyo.TabIndex = 136
        Me.lblZeiShoriBeppyo.Text = "別表等"
        '
        'lblZeiShoriYohi
        '
        Appearance137.TextHAlignAsString = "Center"
        Appearance137.TextVAlignAsString = "Middle"
        Me.lblZeiShoriYohi.Appearance = Appearance137
        Me.lblZeiShoriYohi.Font = New System.Drawing.Font("MS UI Gothic", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiShoriYohi.Location = New System.Drawing.Point(553, 27)
        Me.lblZeiShoriYohi.Name = "lblZeiShoriYohi"
        Me.lblZeiShoriYohi.Size = New System.Drawing.Size(12, 33)
        Me.lblZeiShoriYohi.TabIndex = 135
        Me.lblZeiShoriYohi.Text = "要　否"
        '
        'lblZeiShoriGaikyosho
        '
        Appearance138.TextHAlignAsString = "Center"
        Appearance138.TextVAlignAsString = "Middle"
        Me.lblZeiShoriGaikyosho.Appearance = Appearance138
        Me.lblZeiShoriGaikyosho.Font = New System.Drawing.Font("MS UI Gothic", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiShoriGaikyosho.Location = New System.Drawing.Point(506, 27)
        Me.lblZeiShoriGaikyosho.Name = "lblZeiShoriGaikyosho"
        Me.lblZeiShoriGaikyosho.Size = New System.Drawing.Size(11, 34)
        Me.lblZeiShoriGaikyosho.TabIndex = 134
        Me.lblZeiShoriGaikyosho.Text = "概況書"
        '
        'lblZeiShoriGyoshumoku
        '
        Appearance139.TextHAlignAsString = "Center"
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblZeiShoriGyoshumoku.Appearance = Appearance139
        Me.lblZeiShoriGyoshumoku.Font = New System.Drawing.Font("MS UI Gothic", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiShoriGyoshumoku.Location = New System.Drawing.Point(441, 26)
        Me.lblZeiShoriGyoshumoku.Name = "lblZeiShoriGyoshumoku"
        Me.lblZeiShoriGyoshumoku.Size = New System.Drawing.Size(11, 36)
        Me.lblZeiShoriGyoshumoku.TabIndex = 129
        Me.lblZeiShoriGyoshumoku.Text = "業種目"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(397, 24)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 35)
        Me.JalnorexLine26.TabIndex = 11
        Me.JalnorexLine26.TabStop = False
        '
        'lblZeiShoriShokan
        '
        Appearance141.TextHAlignAsString = "Center"
        Appearance141.TextVAlignAsString = "Middle"
        Me.lblZeiShoriShokan.Appearance = Appearance141
        Me.lblZeiShoriShokan.Font = New System.Drawing.Font("MS UI Gothic", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiShoriShokan.Location = New System.Drawing.Point(384, 27)
        Me.lblZeiShoriShokan.Name = "lblZeiShoriShokan"
        Me.lblZeiShoriShokan.Size = New System.Drawing.Size(12, 33)
        Me.lblZeiShoriShokan.TabIndex = 128
        Me.lblZeiShoriShokan.Text = "所　管"
        '
        'lblOldNozeichi
        '
        Me.lblOldNozeichi.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOldNozeichi.Location = New System.Drawing.Point(383, 213)
        Me.lblOldNozeichi.Name = "lblOldNozeichi"
        Me.lblOldNozeichi.Size = New System.Drawing.Size(54, 32)
        Me.lblOldNozeichi.TabIndex = 127
        Me.lblOldNozeichi.Text = "旧納税地及び旧法人名等"
        '
        'lblJigyoNendoTo_2
        '
        Me.lblJigyoNendoTo_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoTo_2.Location = New System.Drawing.Point(665, 91)
        Me.lblJigyoNendoTo_2.Name = "lblJigyoNendoTo_2"
        Me.lblJigyoNendoTo_2.Size = New System.Drawing.Size(32, 14)
        Me.lblJigyoNendoTo_2.TabIndex = 125
        Me.lblJigyoNendoTo_2.Text = "（至）"
        '
        'lblShinkokuNengappi
        '
        Me.lblShinkokuNengappi.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuNengappi.Location = New System.Drawing.Point(652, 136)
        Me.lblShinkokuNengappi.Name = "lblShinkokuNengappi"
        Me.lblShinkokuNengappi.Size = New System.Drawing.Size(61, 11)
        Me.lblShinkokuNengappi.TabIndex = 124
        Me.lblShinkokuNengappi.Text = "申告年月日"
        '
        'lblJigyoNendoTo_1
        '
        Me.lblJigyoNendoTo_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoTo_1.Location = New System.Drawing.Point(653, 78)
        Me.lblJigyoNendoTo_1.Name = "lblJigyoNendoTo_1"
        Me.lblJigyoNendoTo_1.Size = New System.Drawing.Size(60, 15)
        Me.lblJigyoNendoTo_1.TabIndex = 123
        Me.lblJigyoNendoTo_1.Text = "事業年度"
        '
        'lblSeiriCode
        '
        Me.lblSeiriCode.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiriCode.Location = New System.Drawing.Point(653, 57)
        Me.lblSeiriCode.Name = "lblSeiriCode"
        Me.lblSeiriCode.Size = New System.Drawing.Size(60, 15)
        Me.lblSeiriCode.TabIndex = 122
        Me.lblSeiriCode.Text = "整理番号"
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine86.Location = New System.Drawing.Point(653, 129)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine86.TabIndex = 120
        Me.JalnorexLine86.TabStop = False
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine85.Location = New System.Drawing.Point(653, 105)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine85.TabIndex = 119
        Me.JalnorexLine85.TabStop = False
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine84.Location = New System.Drawing.Point(653, 260)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine84.TabIndex = 118
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine83.Location = New System.Drawing.Point(653, 152)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine83.TabIndex = 117
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine82.Location = New System.Drawing.Point(653, 75)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine82.TabIndex = 116
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine81.Location = New System.Drawing.Point(653, 51)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine81.TabIndex = 115
        Me.JalnorexLine81.TabStop = False
        '
        'lblUriageKingaku
        '
        Me.lblUriageKingaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageKingaku.Location = New System.Drawing.Point(653, 111)
        Me.lblUriageKingaku.Name = "lblUriageKingaku"
        Me.lblUriageKingaku.Size = New System.Drawing.Size(60, 15)
        Me.lblUriageKingaku.TabIndex = 113
        Me.lblUriageKingaku.Text = "売上金額"
        '
        'lblShoriRan1
        '
        Appearance133.TextHAlignAsString = "Center"
        Appearance133.TextVAlignAsString = "Middle"
        Me.lblShoriRan1.Appearance = Appearance133
        Me.lblShoriRan1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoriRan1.Location = New System.Drawing.Point(641, 63)
        Me.lblShoriRan1.Name = "lblShoriRan1"
        Me.lblShoriRan1.Size = New System.Drawing.Size(13, 238)
        Me.lblShoriRan1.TabIndex = 112
        Me.lblShoriRan1.Text = "※　　税　　務　　署　　処　　理　　欄"
        '
        'txtHojinFurigana
        '
        Me.txtHojinFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinFurigana.Format = "H"
        Me.txtHojinFurigana.HighlightText = True
        Me.txtHojinFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHojinFurigana.Location = New System.Drawing.Point(54, 144)
        Me.txtHojinFurigana.MaxLength = 40
        Me.txtHojinFurigana.Name = "txtHojinFurigana"
        Me.txtHojinFurigana.ReadOnly = True
        Me.txtHojinFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinFurigana.Size = New System.Drawing.Size(324, 21)
        Me.txtHojinFurigana.TabIndex = 6
        Me.txtHojinFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(640, 24)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 320)
        Me.JalnorexLine34.TabIndex = 22
        Me.JalnorexLine34.TabStop = False
        '
        'chkTempuJigyoGaikyoKbn
        '
        Me.chkTempuJigyoGaikyoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkTempuJigyoGaikyoKbn.Location = New System.Drawing.Point(439, 325)
        Me.chkTempuJigyoGaikyoKbn.Name = "chkTempuJigyoGaikyoKbn"
        Me.chkTempuJigyoGaikyoKbn.Size = New System.Drawing.Size(14, 16)
        Me.chkTempuJigyoGaikyoKbn.TabIndex = 25
        '
        'lblTempuSonekiCalcKbn
        '
        Me.lblTempuSonekiCalcKbn.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTempuSonekiCalcKbn.Location = New System.Drawing.Point(453, 280)
        Me.lblTempuSonekiCalcKbn.Name = "lblTempuSonekiCalcKbn"
        Me.lblTempuSonekiCalcKbn.Size = New System.Drawing.Size(61, 11)
        Me.lblTempuSonekiCalcKbn.TabIndex = 104
        Me.lblTempuSonekiCalcKbn.Text = "損益計算書"
        '
        'lblTempuKeiyakushoKbn
        '
        Me.lblTempuKeiyakushoKbn.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTempuKeiyakushoKbn.Location = New System.Drawing.Point(537, 276)
        Me.lblTempuKeiyakushoKbn.Name = "lblTempuKeiyakushoKbn"
        Me.lblTempuKeiyakushoKbn.Size = New System.Drawing.Size(90, 22)
        Me.lblTempuKeiyakushoKbn.TabIndex = 103
        Me.lblTempuKeiyakushoKbn.Text = "組織再編成に係る契約書等の写し"
        '
        'lblTempuItenShisanKbn
        '
        Me.lblTempuItenShisanKbn.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTempuItenShisanKbn.Location = New System.Drawing.Point(537, 321)
        Me.lblTempuItenShisanKbn.Name = "lblTempuItenShisanKbn"
        Me.lblTempuItenShisanKbn.Size = New System.Drawing.Size(111, 22)
        Me.lblTempuItenShisanKbn.TabIndex = 101
        Me.lblTempuItenShisanKbn.Text = "組織再編成に係る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "移転資産等の明細書"
        '
        'lblTempuKamouKbn
        '
        Me.lblTempuKamouKbn.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTempuKamouKbn.Location = New System.Drawing.Point(536, 262)
        Me.lblTempuKamouKbn.Name = "lblTempuKamouKbn"
        Me.lblTempuKamouKbn.Size = New System.Drawing.Size(106, 11)
        Me.lblTempuKamouKbn.TabIndex = 100
        Me.lblTempuKamouKbn.Text = "勘定科目内訳明細書"
        '
        'lblTempuTaishakuKbn
        '
        Me.lblTempuTaishakuKbn.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTempuTaishakuKbn.Location = New System.Drawing.Point(453, 262)
        Me.lblTempuTaishakuKbn.Name = "lblTempuTaishakuKbn"
        Me.lblTempuTaishakuKbn.Size = New System.Drawing.Size(61, 11)
        Me.lblTempuTaishakuKbn.TabIndex = 99
        Me.lblTempuTaishakuKbn.Text = "貸借対照表"
        '
        'lblTani1
        '
        Me.lblTani1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani1.Location = New System.Drawing.Point(621, 112)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(15, 14)
        Me.lblTani1.TabIndex = 60
        Me.lblTani1.Text = "円"
        '
        'lblShihonkin
        '
        Appearance140.TextHAlignAsString = "Left"
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblShihonkin.Appearance = Appearance140
        Me.lblShihonkin.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonkin.Location = New System.Drawing.Point(379, 112)
        Me.lblShihonkin.Name = "lblShihonkin"
        Me.lblShihonkin.Size = New System.Drawing.Size(59, 32)
        Me.lblShihonkin.TabIndex = 58
        Me.lblShihonkin.Text = "期末現在の 資本金の額又は出資金の額"
        '
        'lblDaihyoshaAddress
        '
        Me.lblDaihyoshaAddress.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaAddress.Location = New System.Drawing.Point(2, 302)
        Me.lblDaihyoshaAddress.Name = "lblDaihyoshaAddress"
        Me.lblDaihyoshaAddress.Size = New System.Drawing.Size(53, 28)
        Me.lblDaihyoshaAddress.TabIndex = 54
        Me.lblDaihyoshaAddress.Text = "代 表 者住　　所"
        '
        'lblHojinFurigana
        '
        Me.lblHojinFurigana.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinFurigana.Location = New System.Drawing.Point(2, 148)
        Me.lblHojinFurigana.Name = "lblHojinFurigana"
        Me.lblHojinFurigana.Size = New System.Drawing.Size(52, 12)
        Me.lblHojinFurigana.TabIndex = 53
        Me.lblHojinFurigana.Text = "（フリガナ）"
        '
        'lblHojinName
        '
        Me.lblHojinName.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinName.Location = New System.Drawing.Point(2, 176)
        Me.lblHojinName.Name = "lblHojinName"
        Me.lblHojinName.Size = New System.Drawing.Size(53, 14)
        Me.lblHojinName.TabIndex = 52
        Me.lblHojinName.Text = "法 人 名"
        '
        'lblDaihyoshaFurigana
        '
        Me.lblDaihyoshaFurigana.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaFurigana.Location = New System.Drawing.Point(2, 232)
        Me.lblDaihyoshaFurigana.Name = "lblDaihyoshaFurigana"
        Me.lblDaihyoshaFurigana.Size = New System.Drawing.Size(52, 14)
        Me.lblDaihyoshaFurigana.TabIndex = 51
        Me.lblDaihyoshaFurigana.Text = "（フリガナ）"
        '
        'PhoneLabel
        '
        Me.PhoneLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PhoneLabel.Location = New System.Drawing.Point(165, 116)
        Me.PhoneLabel.Name = "lblTel"
        Me.PhoneLabel.Size = New System.Drawing.Size(237, 16)
        Me.PhoneLabel.TabIndex = 50
        Me.PhoneLabel.Text = "電話（　　　　　　　　　　　　）"
        '
        'lblJigyoShumokuName
        '
        Me.lblJigyoShumokuName.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShumokuName.Location = New System.Drawing.Point(381, 93)
        Me.lblJigyoShumokuName.Name = "lblJigyoShumokuName"
        Me.lblJigyoShumokuName.Size = New System.Drawing.Size(58, 15)
        Me.lblJigyoShumokuName.TabIndex = 46
        Me.lblJigyoShumokuName.Text = "事業種目"
        '
        'lblNozeichiAddress
        '
        Me.lblNozeichiAddress.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiAddress.Location = New System.Drawing.Point(2, 91)
        Me.lblNozeichiAddress.Name = "lblNozeichiAddress"
        Me.lblNozeichiAddress.Size = New System.Drawing.Size(53, 13)
        Me.lblNozeichiAddress.TabIndex = 39
        Me.lblNozeichiAddress.Text = "納 税 地"
        '
        'chkTempuItenShisanKbn
        '
        Me.chkTempuItenShisanKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkTempuItenShisanKbn.Location = New System.Drawing.Point(523, 320)
        Me.chkTempuItenShisanKbn.Name = "chkTempuItenShisanKbn"
        Me.chkTempuItenShisanKbn.Size = New System.Drawing.Size(15, 16)
        Me.chkTempuItenShisanKbn.TabIndex = 28
        '
        'chkTempuKeiyakushoKbn
        '
        Me.chkTempuKeiyakushoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkTempuKeiyakushoKbn.Location = New System.Drawing.Point(523, 278)
        Me.chkTempuKeiyakushoKbn.Name = "chkTempuKeiyakushoKbn"
        Me.chkTempuKeiyakushoKbn.Size = New System.Drawing.Size(14, 13)
        Me.chkTempuKeiyakushoKbn.TabIndex = 27
        '
        'chkTempuSonekiCalcKbn
        '
        Me.chkTempuSonekiCalcKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkTempuSonekiCalcKbn.Location = New System.Drawing.Point(439, 278)
        Me.chkTempuSonekiCalcKbn.Name = "chkTempuSonekiCalcKbn"
        Me.chkTempuSonekiCalcKbn.Size = New System.Drawing.Size(16, 16)
        Me.chkTempuSonekiCalcKbn.TabIndex = 23
        '
        'chkTempuKamouKbn
        '
        Me.chkTempuKamouKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkTempuKamouKbn.Location = New System.Drawing.Point(523, 260)
        Me.chkTempuKamouKbn.Name = "chkTempuKamouKbn"
        Me.chkTempuKamouKbn.Size = New System.Drawing.Size(16, 13)
        Me.chkTempuKamouKbn.TabIndex = 26
        '
        'chkTempuTaishakuKbn
        '
        Me.chkTempuTaishakuKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkTempuTaishakuKbn.Location = New System.Drawing.Point(439, 260)
        Me.chkTempuTaishakuKbn.Name = "chkTempuTaishakuKbn"
        Me.chkTempuTaishakuKbn.Size = New System.Drawing.Size(16, 16)
        Me.chkTempuTaishakuKbn.TabIndex = 22
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.Location = New System.Drawing.Point(379, 84)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(261, 1)
        Me.JalnorexLine37.TabIndex = 25
        Me.JalnorexLine37.TabStop = False
        '
        'lblZeimushoName
        '
        Me.lblZeimushoName.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushoName.Location = New System.Drawing.Point(304, 44)
        Me.lblZeimushoName.Name = "lblZeimushoName"
        Me.lblZeimushoName.Size = New System.Drawing.Size(72, 14)
        Me.lblZeimushoName.TabIndex = 24
        Me.lblZeimushoName.Text = "税務署長殿"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine36.Location = New System.Drawing.Point(595, 24)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 35)
        Me.JalnorexLine36.TabIndex = 21
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(613, 24)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 35)
        Me.JalnorexLine35.TabIndex = 20
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(454, 24)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 35)
        Me.JalnorexLine31.TabIndex = 200
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(501, 24)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 35)
        Me.JalnorexLine30.TabIndex = 100
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(519, 24)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 35)
        Me.JalnorexLine29.TabIndex = 14
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(549, 24)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 35)
        Me.JalnorexLine28.TabIndex = 13
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(566, 24)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 35)
        Me.JalnorexLine27.TabIndex = 12
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(1, 24)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(803, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(1, 61)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(378, 1)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(1, 137)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(378, 1)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(1, 223)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(378, 1)
        Me.JalnorexLine6.TabIndex = 5
        Me.JalnorexLine6.TabStop = False
        '
        'lblTempuJigyoGaikyoKbn
        '
        Me.lblTempuJigyoGaikyoKbn.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTempuJigyoGaikyoKbn.Location = New System.Drawing.Point(453, 328)
        Me.lblTempuJigyoGaikyoKbn.Name = "lblTempuJigyoGaikyoKbn"
        Me.lblTempuJigyoGaikyoKbn.Size = New System.Drawing.Size(76, 11)
        Me.lblTempuJigyoGaikyoKbn.TabIndex = 102
        Me.lblTempuJigyoGaikyoKbn.Text = "事業概況書"
        '
        'lblTsushinHiduke
        '
        Me.lblTsushinHiduke.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsushinHiduke.Location = New System.Drawing.Point(653, 268)
        Me.lblTsushinHiduke.Name = "lblTsushinHiduke"
        Me.lblTsushinHiduke.Size = New System.Drawing.Size(61, 13)
        Me.lblTsushinHiduke.TabIndex = 258
        Me.lblTsushinHiduke.Text = "通信日付印"
        '
        'lblHojinNumber
        '
        Me.lblHojinNumber.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNumber.Location = New System.Drawing.Point(2, 205)
        Me.lblHojinNumber.Name = "lblHojinNumber"
        Me.lblHojinNumber.Size = New System.Drawing.Size(54, 14)
        Me.lblHojinNumber.TabIndex = 281
        Me.lblHojinNumber.Text = "法人番号"
        '
        'lblHiChushoHojinKbn_2
        '
        Me.lblHiChushoHojinKbn_2.Font = New System.Drawing.Font("MS UI Gothic", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiChushoHojinKbn_2.Location = New System.Drawing.Point(380, 158)
        Me.lblHiChushoHojinKbn_2.Name = "lblHiChushoHojinKbn_2"
        Me.lblHiChushoHojinKbn_2.Size = New System.Drawing.Size(152, 14)
        Me.lblHiChushoHojinKbn_2.TabIndex = 275
        Me.lblHiChushoHojinKbn_2.Text = "中小法人に該当しないもの"
        '
        'lblHiChushoHojinKbn_1
        '
        Me.lblHiChushoHojinKbn_1.Font = New System.Drawing.Font("MS UI Gothic", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiChushoHojinKbn_1.Location = New System.Drawing.Point(380, 146)
        Me.lblHiChushoHojinKbn_1.Name = "lblHiChushoHojinKbn_1"
        Me.lblHiChushoHojinKbn_1.Size = New System.Drawing.Size(152, 14)
        Me.lblHiChushoHojinKbn_1.TabIndex = 273
        Me.lblHiChushoHojinKbn_1.Text = "中小法人に該当するもの"
    End Sub

End Class
