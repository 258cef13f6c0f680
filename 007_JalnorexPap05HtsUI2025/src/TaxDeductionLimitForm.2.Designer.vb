Partial Class frmHtsB06x12
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
'Windows フォーム デザイナを使用して変更できます。  
'コード エディタを使って変更しないでください。
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart2()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lnBottom
        '
        Me.lnBottom.TabIndex = 455
        Me.lnBottom.TabStop = False
        '
        'lblSpecialShikenKenkyuhiGakuDai1GoTotal2
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal2.Appearance = Appearance29
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal2.Location = New System.Drawing.Point(136, 318)
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal2.Name = "lblSpecialShikenKenkyuhiGakuDai1GoTotal2"
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal2.Size = New System.Drawing.Size(41, 42)
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal2.TabIndex = 2105
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal2.Text = "(12)"
        '
        'lnMiddleY4
        '
        Me.lnMiddleY4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.lnMiddleY4.Location = New System.Drawing.Point(673, 314)
        Me.lnMiddleY4.Name = "lnMiddleY4"
        Me.lnMiddleY4.Size = New System.Drawing.Size(1, 93)
        Me.lnMiddleY4.TabIndex = 2104
        Me.lnMiddleY4.TabStop = False
        '
        'lnMiddleY3
        '
        Me.lnMiddleY3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.lnMiddleY3.Location = New System.Drawing.Point(698, 25)
        Me.lnMiddleY3.Name = "lnMiddleY3"
        Me.lnMiddleY3.Size = New System.Drawing.Size(1, 115)
        Me.lnMiddleY3.TabIndex = 2103
        Me.lnMiddleY3.TabStop = False
        '
        'lblSpecialShikenKenkyuhiGakuDai1GoTotal3
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal3.Appearance = Appearance9
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal3.JustifyFull = True
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal3.Location = New System.Drawing.Point(176, 318)
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal3.Name = "lblSpecialShikenKenkyuhiGakuDai1GoTotal3"
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal3.Size = New System.Drawing.Size(496, 42)
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal3.TabIndex = 2101
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal3.Text = "が第１号である試験研究に係る特別試験研究費の額"
        '
        'lblSpecialShikenKenkyuhiGakuDai1GoTotal1
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal1.Appearance = Appearance7
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal1.JustifyFull = True
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal1.Location = New System.Drawing.Point(2, 318)
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal1.Name = "lblSpecialShikenKenkyuhiGakuDai1GoTotal1"
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal1.Size = New System.Drawing.Size(133, 42)
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal1.TabIndex = 2101
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotal1.Text = "(14の計)のうち"
        '
        'txtSpecialShikenKenkyuhiGakuDai1GoTotal
        '
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.ClearAction = GrapeCity.Win.Input.ClearAction.DeleteText
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.Location = New System.Drawing.Point(704, 329)
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.Name = "txtSpecialShikenKenkyuhiGakuDai1GoTotal"
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.ReadOnly = True
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.Size = New System.Drawing.Size(123, 20)
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.TabIndex = 2
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.TabStop = False
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal.Value = Nothing
        '
        'lnMiddleX5
        '
        Me.lnMiddleX5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.lnMiddleX5.Location = New System.Drawing.Point(0, 0)
        Me.lnMiddleX5.Name = "lnMiddleX5"
        Me.lnMiddleX5.Size = New System.Drawing.Size(835, 1)
        Me.lnMiddleX5.TabIndex = 2098
        Me.lnMiddleX5.TabStop = False
        '
        'lblSpecialShikenKenkyuhiGakuDai1GoTotalNo
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotalNo.Appearance = Appearance30
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotalNo.Location = New System.Drawing.Point(675, 318)
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotalNo.Name = "lblSpecialShikenKenkyuhiGakuDai1GoTotalNo"
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotalNo.Size = New System.Drawing.Size(21, 42)
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotalNo.TabIndex = 2099
        Me.lblSpecialShikenKenkyuhiGakuDai1GoTotalNo.Text = "15"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 25)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(835, 1)
        Me.JalnorexLine24.TabIndex = 2097
        Me.JalnorexLine24.TabStop = False
        '
        'lblSpecialShikenKenkyuhiGakuMeisai
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenKenkyuhiGakuMeisai.Appearance = Appearance36
        Me.lblSpecialShikenKenkyuhiGakuMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenKenkyuhiGakuMeisai.JustifyFull = True
        Me.lblSpecialShikenKenkyuhiGakuMeisai.JustifyPaddingLeft = 50
        Me.lblSpecialShikenKenkyuhiGakuMeisai.JustifyPaddingRight = 50
        Me.lblSpecialShikenKenkyuhiGakuMeisai.Location = New System.Drawing.Point(4, 3)
        Me.lblSpecialShikenKenkyuhiGakuMeisai.Name = "lblSpecialShikenKenkyuhiGakuMeisai"
        Me.lblSpecialShikenKenkyuhiGakuMeisai.Size = New System.Drawing.Size(828, 20)
        Me.lblSpecialShikenKenkyuhiGakuMeisai.TabIndex = 2094
        Me.lblSpecialShikenKenkyuhiGakuMeisai.Text = "特別試験研究費の額の明細"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine9.LineWidth = 2
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(835, 2)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        '
        'pnlLeft
        '
        Me.pnlLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGakuGendoGaku10)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGakuGendoGaku4)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine15)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGakuGendoGaku9)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGakuGendoGaku8)
        Me.pnlLeft.Controls.Add(Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per)
        Me.pnlLeft.Controls.Add(Me.lblKojoRateSpecialShikenKenkyuhiGaku25PerNo)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine8)
        Me.pnlLeft.Controls.Add(Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per3)
        Me.pnlLeft.Controls.Add(Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per2)
        Me.pnlLeft.Controls.Add(Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per1)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine1)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine2)
        Me.pnlLeft.Controls.Add(Me.txtSpecialKenkyuGakuGendoGaku)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine20)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGakuGendoGaku7)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGakuGendoGaku6)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGakuGendoGaku3)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine21)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGakuGendoGaku1)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGakuGendoGaku2)
        Me.pnlLeft.Controls.Add(Me.txtKojoRateSpecialShikenKenkyuhiGaku)
        Me.pnlLeft.Controls.Add(Me.lblKojoRateSpecialShikenKenkyuhiGaku3)
        Me.pnlLeft.Controls.Add(Me.lblKojoRateSpecialShikenKenkyuhiGaku2)
        Me.pnlLeft.Controls.Add(Me.lblKojoRateSpecialShikenKenkyuhiGaku1)
        Me.pnlLeft.Controls.Add(Me.txtSashihikiSpecialShikenKenkyuhiGaku)
        Me.pnlLeft.Controls.Add(Me.lblSashihikiSpecialShikenKenkyuhiGaku1)
        Me.pnlLeft.Controls.Add(Me.lblSashihikiSpecialShikenKenkyuhiGaku2)
        Me.pnlLeft.Controls.Add(Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku2)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku1)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine7)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine16)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine14)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine13)
        Me.pnlLeft.Controls.Add(Me.txtSpecialKenkyuGaku)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGaku1)
        Me.pnlLeft.Controls.Add(Me.lblKojoRateSpecialShikenKenkyuhiGakuNo)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGaku2)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGakuNo)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGakuNo)
        Me.pnlLeft.Controls.Add(Me.lblSashihikiSpecialShikenKenkyuhiGakuNo)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGakuGendoGaku5)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine28)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine12)
        Me.pnlLeft.Controls.Add(Me.lblYen1)
        Me.pnlLeft.Controls.Add(Me.lblSpecialKenkyuGakuGendoGakuNo)
        Me.pnlLeft.Location = New System.Drawing.Point(0, 66)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(426, 350)
        Me.pnlLeft.TabIndex = 1
        '
        'lblSpecialKenkyuGakuGendoGaku10
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSpecialKenkyuGakuGendoGaku10.Appearance = Appearance6
        Me.lblSpecialKenkyuGakuGendoGaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.75!)
        Me.lblSpecialKenkyuGakuGendoGaku10.Location = New System.Drawing.Point(98, 325)
        Me.lblSpecialKenkyuGakuGendoGaku10.Name = "lblSpecialKenkyuGakuGendoGaku10"
        Me.lblSpecialKenkyuGakuGendoGaku10.Size = New System.Drawing.Size(27, 18)
        Me.lblSpecialKenkyuGakuGendoGaku10.TabIndex = 2155
        Me.lblSpecialKenkyuGakuGendoGaku10.Text = "100"
        '
        'lblSpecialKenkyuGakuGendoGaku4
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblSpecialKenkyuGakuGendoGaku4.Appearance = Appearance35
        Me.lblSpecialKenkyuGakuGendoGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.75!)
        Me.lblSpecialKenkyuGakuGendoGaku4.Location = New System.Drawing.Point(33, 325)
        Me.lblSpecialKenkyuGakuGendoGaku4.Name = "lblSpecialKenkyuGakuGendoGaku4"
        Me.lblSpecialKenkyuGakuGendoGaku4.Size = New System.Drawing.Size(27, 18)
        Me.lblSpecialKenkyuGakuGendoGaku4.TabIndex = 2154
        Me.lblSpecialKenkyuGakuGendoGaku4.Text = "100"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine15.Location = New System.Drawing.Point(99, 324)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(24, 1)
        Me.JalnorexLine15.TabIndex = 2153
        Me.JalnorexLine15.TabStop = False
        '
        'lblSpecialKenkyuGakuGendoGaku9
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Bottom"
        Me.lblSpecialKenkyuGakuGendoGaku9.Appearance = Appearance39
        Me.lblSpecialKenkyuGakuGendoGaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.75!)
        Me.lblSpecialKenkyuGakuGendoGaku9.Location = New System.Drawing.Point(99, 304)
        Me.lblSpecialKenkyuGakuGendoGaku9.Name = "lblSpecialKenkyuGakuGendoGaku9"
        Me.lblSpecialKenkyuGakuGendoGaku9.Size = New System.Drawing.Size(27, 18)
        Me.lblSpecialKenkyuGakuGendoGaku9.TabIndex = 2150
        Me.lblSpecialKenkyuGakuGendoGaku9.Text = "25"
        '
        'lblSpecialKenkyuGakuGendoGaku8
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblSpecialKenkyuGakuGendoGaku8.Appearance = Appearance18
        Me.lblSpecialKenkyuGakuGendoGaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.75!)
        Me.lblSpecialKenkyuGakuGendoGaku8.Location = New System.Drawing.Point(58, 315)
        Me.lblSpecialKenkyuGakuGendoGaku8.Name = "lblSpecialKenkyuGakuGendoGaku8"
        Me.lblSpecialKenkyuGakuGendoGaku8.Size = New System.Drawing.Size(43, 20)
        Me.lblSpecialKenkyuGakuGendoGaku8.TabIndex = 2152
        Me.lblSpecialKenkyuGakuGendoGaku8.Text = "＋(5)×"
        '
        'txtKojoRateSpecialShikenKenkyuhiGaku25Per
        '
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.ClearAction = GrapeCity.Win.Input.ClearAction.DeleteText
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.Location = New System.Drawing.Point(293, 241)
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.Name = "txtKojoRateSpecialShikenKenkyuhiGaku25Per"
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.ReadOnly = True
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.Size = New System.Drawing.Size(123, 20)
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.TabIndex = 2149
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.TabStop = False
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per.Value = Nothing
        '
        'lblKojoRateSpecialShikenKenkyuhiGaku25PerNo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25PerNo.Appearance = Appearance10
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25PerNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25PerNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25PerNo.Location = New System.Drawing.Point(263, 225)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25PerNo.Name = "lblKojoRateSpecialShikenKenkyuhiGaku25PerNo"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25PerNo.Size = New System.Drawing.Size(21, 53)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25PerNo.TabIndex = 2148
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25PerNo.Text = "5"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine8.Location = New System.Drawing.Point(0, 222)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(426, 1)
        Me.JalnorexLine8.TabIndex = 2147
        Me.JalnorexLine8.TabStop = False
        '
        'lblKojoRateSpecialShikenKenkyuhiGaku25Per3
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per3.Appearance = Appearance14
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per3.Location = New System.Drawing.Point(3, 262)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per3.Name = "lblKojoRateSpecialShikenKenkyuhiGaku25Per3"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per3.Size = New System.Drawing.Size(255, 18)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per3.TabIndex = 2146
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per3.Text = "(((3)－(4))と(16)のうち少ない金額)"
        '
        'lblKojoRateSpecialShikenKenkyuhiGaku25Per2
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per2.Appearance = Appearance5
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per2.JustifyFull = True
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per2.Location = New System.Drawing.Point(3, 243)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per2.Name = "lblKojoRateSpecialShikenKenkyuhiGaku25Per2"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per2.Size = New System.Drawing.Size(255, 18)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per2.TabIndex = 2145
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per2.Text = "試験研究に係る特別試験研究費の額"
        '
        'lblKojoRateSpecialShikenKenkyuhiGaku25Per1
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per1.Appearance = Appearance11
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per1.JustifyFull = True
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per1.Location = New System.Drawing.Point(3, 224)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per1.Name = "lblKojoRateSpecialShikenKenkyuhiGaku25Per1"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per1.Size = New System.Drawing.Size(255, 18)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per1.TabIndex = 2144
        Me.lblKojoRateSpecialShikenKenkyuhiGaku25Per1.Text = "(3)のうち税額控除割合が25%である"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine1.Location = New System.Drawing.Point(262, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 470)
        Me.JalnorexLine1.TabIndex = 2142
        Me.JalnorexLine1.TabStop = False
        Me.JalnorexLine1.Text = "　　　　　"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine2.Location = New System.Drawing.Point(286, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 470)
        Me.JalnorexLine2.TabIndex = 2143
        Me.JalnorexLine2.TabStop = False
        Me.JalnorexLine2.Text = "　　　　　"
        '
        'txtSpecialKenkyuGakuGendoGaku
        '
        Me.txtSpecialKenkyuGakuGendoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialKenkyuGakuGendoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialKenkyuGakuGendoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.DeleteText
        Me.txtSpecialKenkyuGakuGendoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialKenkyuGakuGendoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialKenkyuGakuGendoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialKenkyuGakuGendoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialKenkyuGakuGendoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKenkyuGakuGendoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialKenkyuGakuGendoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialKenkyuGakuGendoGaku.Location = New System.Drawing.Point(293, 305)
        Me.txtSpecialKenkyuGakuGendoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialKenkyuGakuGendoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialKenkyuGakuGendoGaku.Name = "txtSpecialKenkyuGakuGendoGaku"
        Me.txtSpecialKenkyuGakuGendoGaku.ReadOnly = True
        Me.txtSpecialKenkyuGakuGendoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialKenkyuGakuGendoGaku.Size = New System.Drawing.Size(123, 20)
        Me.txtSpecialKenkyuGakuGendoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKenkyuGakuGendoGaku.TabIndex = 4
        Me.txtSpecialKenkyuGakuGendoGaku.TabStop = False
        Me.txtSpecialKenkyuGakuGendoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialKenkyuGakuGendoGaku.Value = Nothing
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine20.Location = New System.Drawing.Point(227, 324)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(24, 1)
        Me.JalnorexLine20.TabIndex = 2141
        Me.JalnorexLine20.TabStop = False
        '
        'lblSpecialKenkyuGakuGendoGaku7
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblSpecialKenkyuGakuGendoGaku7.Appearance = Appearance21
        Me.lblSpecialKenkyuGakuGendoGaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.75!)
        Me.lblSpecialKenkyuGakuGendoGaku7.Location = New System.Drawing.Point(225, 325)
        Me.lblSpecialKenkyuGakuGendoGaku7.Name = "lblSpecialKenkyuGakuGendoGaku7"
        Me.lblSpecialKenkyuGakuGendoGaku7.Size = New System.Drawing.Size(27, 18)
        Me.lblSpecialKenkyuGakuGendoGaku7.TabIndex = 2140
        Me.lblSpecialKenkyuGakuGendoGaku7.Text = "100"
        '
        'lblSpecialKenkyuGakuGendoGaku6
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblSpecialKenkyuGakuGendoGaku6.Appearance = Appearance17
        Me.lblSpecialKenkyuGakuGendoGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.75!)
        Me.lblSpecialKenkyuGakuGendoGaku6.Location = New System.Drawing.Point(226, 304)
        Me.lblSpecialKenkyuGakuGendoGaku6.Name = "lblSpecialKenkyuGakuGendoGaku6"
        Me.lblSpecialKenkyuGakuGendoGaku6.Size = New System.Drawing.Size(27, 18)
        Me.lblSpecialKenkyuGakuGendoGaku6.TabIndex = 2139
        Me.lblSpecialKenkyuGakuGendoGaku6.Text = "20"
        '
        'lblSpecialKenkyuGakuGendoGaku3
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Bottom"
        Me.lblSpecialKenkyuGakuGendoGaku3.Appearance = Appearance19
        Me.lblSpecialKenkyuGakuGendoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.75!)
        Me.lblSpecialKenkyuGakuGendoGaku3.Location = New System.Drawing.Point(34, 304)
        Me.lblSpecialKenkyuGakuGendoGaku3.Name = "lblSpecialKenkyuGakuGendoGaku3"
        Me.lblSpecialKenkyuGakuGendoGaku3.Size = New System.Drawing.Size(27, 18)
        Me.lblSpecialKenkyuGakuGendoGaku3.TabIndex = 2134
        Me.lblSpecialKenkyuGakuGendoGaku3.Text = "30"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine21.Location = New System.Drawing.Point(35, 324)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(24, 1)
        Me.JalnorexLine21.TabIndex = 2136
        Me.JalnorexLine21.TabStop = False
        '
        'lblSpecialKenkyuGakuGendoGaku1
        '
        Appearance34.TextVAlignAsString = "Bottom"
        Me.lblSpecialKenkyuGakuGendoGaku1.Appearance = Appearance34
        Me.lblSpecialKenkyuGakuGendoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialKenkyuGakuGendoGaku1.JustifyFull = True
        Me.lblSpecialKenkyuGakuGendoGaku1.Location = New System.Drawing.Point(3, 286)
        Me.lblSpecialKenkyuGakuGendoGaku1.Name = "lblSpecialKenkyuGakuGendoGaku1"
        Me.lblSpecialKenkyuGakuGendoGaku1.Size = New System.Drawing.Size(255, 18)
        Me.lblSpecialKenkyuGakuGendoGaku1.TabIndex = 2133
        Me.lblSpecialKenkyuGakuGendoGaku1.Text = "特別研究税額控除限度額"
        '
        'lblSpecialKenkyuGakuGendoGaku2
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblSpecialKenkyuGakuGendoGaku2.Appearance = Appearance16
        Me.lblSpecialKenkyuGakuGendoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.75!)
        Me.lblSpecialKenkyuGakuGendoGaku2.Location = New System.Drawing.Point(5, 315)
        Me.lblSpecialKenkyuGakuGendoGaku2.Name = "lblSpecialKenkyuGakuGendoGaku2"
        Me.lblSpecialKenkyuGakuGendoGaku2.Size = New System.Drawing.Size(33, 20)
        Me.lblSpecialKenkyuGakuGendoGaku2.TabIndex = 2137
        Me.lblSpecialKenkyuGakuGendoGaku2.Text = "(4)×"
        '
        'txtKojoRateSpecialShikenKenkyuhiGaku
        '
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.DeleteText
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.Location = New System.Drawing.Point(293, 184)
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.Name = "txtKojoRateSpecialShikenKenkyuhiGaku"
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.ReadOnly = True
    End Sub

End Class
