Option Strict Off
Option Explicit On

Partial Public Class frmHtsB04Kani
	Inherits frmHtsTreePageBase
	
		
		'NOTE: The following procedure is required by the Windows Form Designer
		'It can be modified using the Windows Form Designer.
		'Do not modify it using the code editor.
		<System.Diagnostics.DebuggerStepThrough()> _
		Private Sub InitializeComponentPart14()
		Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		'
		'lblTsusanKasangaku1
		'
		Appearance74.TextVAlignAsString = "Middle"
		Me.lblTsusanKasangaku1.Appearance = Appearance74
		Me.lblTsusanKasangaku1.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblTsusanKasangaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblTsusanKasangaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTsusanKasangaku1.JustifyFull = True
		Me.lblTsusanKasangaku1.Location = New System.Drawing.Point(36, 254)
		Me.lblTsusanKasangaku1.Name = "lblTsusanKasangaku1"
		Me.lblTsusanKasangaku1.Size = New System.Drawing.Size(288, 26)
		Me.lblTsusanKasangaku1.TabIndex = 1690
		Me.lblTsusanKasangaku1.Text = "通 算 法 人 に 係 る 加 算 額 "
		'
		'lblKasanShokei1
		'
		Appearance13.TextHAlignAsString = "Center"
		Appearance13.TextVAlignAsString = "Middle"
		Me.lblKasanShokei1.Appearance = Appearance13
		Me.lblKasanShokei1.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblKasanShokei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblKasanShokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKasanShokei1.Location = New System.Drawing.Point(36, 523)
		Me.lblKasanShokei1.Name = "lblKasanShokei1"
		Me.lblKasanShokei1.Size = New System.Drawing.Size(288, 46)
		Me.lblKasanShokei1.TabIndex = 134
		Me.lblKasanShokei1.Text = "小　　　　計"
		'
		'lblSashihikiKei1
		'
		Appearance14.TextHAlignAsString = "Center"
		Appearance14.TextVAlignAsString = "Middle"
		Me.lblSashihikiKei1.Appearance = Appearance14
		Me.lblSashihikiKei1.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblSashihikiKei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblSashihikiKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSashihikiKei1.Location = New System.Drawing.Point(4, 1603)
		Me.lblSashihikiKei1.Name = "lblSashihikiKei1"
		Me.lblSashihikiKei1.Size = New System.Drawing.Size(316, 20)
		Me.lblSashihikiKei1.TabIndex = 222
		Me.lblSashihikiKei1.Text = "差　　　　　　引　　　　　　　計"
		'
		'JalnorexLine90
		'
		Me.JalnorexLine90.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.WHITE
		Me.JalnorexLine90.Location = New System.Drawing.Point(484, 1555)
		Me.JalnorexLine90.Name = "JalnorexLine90"
		Me.JalnorexLine90.Size = New System.Drawing.Size(140, 33)
		Me.JalnorexLine90.TabIndex = 219
		Me.JalnorexLine90.TabStop = False
		'
		'JalnorexLine68
		'
		Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.WHITE
		Me.JalnorexLine68.Location = New System.Drawing.Point(481, 1285)
		Me.JalnorexLine68.Name = "JalnorexLine68"
		Me.JalnorexLine68.Size = New System.Drawing.Size(143, 37)
		Me.JalnorexLine68.TabIndex = 179
		Me.JalnorexLine68.TabStop = False
		'
		'JalnorexLine46
		'
		Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.WHITE
		Me.JalnorexLine46.Location = New System.Drawing.Point(619, 568)
		Me.JalnorexLine46.Name = "JalnorexLine46"
		Me.JalnorexLine46.Size = New System.Drawing.Size(76, 30)
		Me.JalnorexLine46.TabIndex = 141
		Me.JalnorexLine46.TabStop = False
		'
		'JalnorexLine56
		'
		Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.WHITE
		Me.JalnorexLine56.Location = New System.Drawing.Point(690, 568)
		Me.JalnorexLine56.Name = "JalnorexLine56"
		Me.JalnorexLine56.Size = New System.Drawing.Size(139, 30)
		Me.JalnorexLine56.TabIndex = 142
		Me.JalnorexLine56.TabStop = False
		'
		'JalnorexLine92
		'
		Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.WHITE
		Me.JalnorexLine92.Location = New System.Drawing.Point(693, 1862)
		Me.JalnorexLine92.Name = "JalnorexLine92"
		Me.JalnorexLine92.Size = New System.Drawing.Size(135, 33)
		Me.JalnorexLine92.TabIndex = 1486
		Me.JalnorexLine92.TabStop = False
		'
		'JalnorexLine80
		'
		Me.JalnorexLine80.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.WHITE
		Me.JalnorexLine80.Location = New System.Drawing.Point(620, 1444)
		Me.JalnorexLine80.Name = "JalnorexLine80"
		Me.JalnorexLine80.Size = New System.Drawing.Size(76, 30)
		Me.JalnorexLine80.TabIndex = 1705
		Me.JalnorexLine80.TabStop = False
		'
		'JalnorexLine81
		'
		Me.JalnorexLine81.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.WHITE
		Me.JalnorexLine81.Location = New System.Drawing.Point(692, 1444)
		Me.JalnorexLine81.Name = "JalnorexLine81"
		Me.JalnorexLine81.Size = New System.Drawing.Size(138, 30)
		Me.JalnorexLine81.TabIndex = 1706
		Me.JalnorexLine81.TabStop = False
		'
		'JalnorexLine1
		'
		Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKThinLine
		Me.JalnorexLine1.LineWidth = 2
		Me.JalnorexLine1.Location = New System.Drawing.Point(4, 96)
		Me.JalnorexLine1.Name = "JalnorexLine1"
		Me.JalnorexLine1.Size = New System.Drawing.Size(829, 2)
		Me.JalnorexLine1.TabIndex = 19
		Me.JalnorexLine1.TabStop = False
		'
		'JalnorexLine11
		'
		Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKVerticalLine
		Me.JalnorexLine11.LineWidth = 2
		Me.JalnorexLine11.Location = New System.Drawing.Point(4, 96)
		Me.JalnorexLine11.Name = "JalnorexLine11"
		Me.JalnorexLine11.Size = New System.Drawing.Size(2, 82)
		Me.JalnorexLine11.TabIndex = 18
		Me.JalnorexLine11.TabStop = False
		'
		'JalnorexLine12
		'
		Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKVerticalLine
		Me.JalnorexLine12.LineWidth = 2
		Me.JalnorexLine12.Location = New System.Drawing.Point(832, 96)
		Me.JalnorexLine12.Name = "JalnorexLine12"
		Me.JalnorexLine12.Size = New System.Drawing.Size(2, 82)
		Me.JalnorexLine12.TabIndex = 25
		Me.JalnorexLine12.TabStop = False
		'
		'JalnorexLine27
		'
		Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKVerticalLine
		Me.JalnorexLine27.Location = New System.Drawing.Point(490, 96)
		Me.JalnorexLine27.Name = "JalnorexLine27"
		Me.JalnorexLine27.Size = New System.Drawing.Size(1, 82)
		Me.JalnorexLine27.TabIndex = 23
		Me.JalnorexLine27.TabStop = False
		'
		'JalnorexLine28
		'
		Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKVerticalLine
		Me.JalnorexLine28.Location = New System.Drawing.Point(626, 126)
		Me.JalnorexLine28.Name = "JalnorexLine28"
		Me.JalnorexLine28.Size = New System.Drawing.Size(1, 52)
		Me.JalnorexLine28.TabIndex = 27
		Me.JalnorexLine28.TabStop = False
		'
		'lblKbnNum3
		'
		Appearance31.TextHAlignAsString = "Center"
		Appearance31.TextVAlignAsString = "Middle"
		Me.lblKbnNum3.Appearance = Appearance31
		Me.lblKbnNum3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKbnNum3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblKbnNum3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKbnNum3.Location = New System.Drawing.Point(624, 152)
		Me.lblKbnNum3.Name = "lblKbnNum3"
		Me.lblKbnNum3.Size = New System.Drawing.Size(208, 26)
		Me.lblKbnNum3.TabIndex = 31
		Me.lblKbnNum3.Text = "③"
		'
		'lblKbnNum2
		'
		Appearance32.TextHAlignAsString = "Center"
		Appearance32.TextVAlignAsString = "Middle"
		Me.lblKbnNum2.Appearance = Appearance32
		Me.lblKbnNum2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKbnNum2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblKbnNum2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKbnNum2.Location = New System.Drawing.Point(488, 152)
		Me.lblKbnNum2.Name = "lblKbnNum2"
		Me.lblKbnNum2.Size = New System.Drawing.Size(136, 26)
		Me.lblKbnNum2.TabIndex = 30
		Me.lblKbnNum2.Text = "②"
		'
		'lblKbnNum1
		'
		Appearance33.TextHAlignAsString = "Center"
		Appearance33.TextVAlignAsString = "Middle"
		Me.lblKbnNum1.Appearance = Appearance33
		Me.lblKbnNum1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKbnNum1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblKbnNum1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKbnNum1.Location = New System.Drawing.Point(353, 152)
		Me.lblKbnNum1.Name = "lblKbnNum1"
		Me.lblKbnNum1.Size = New System.Drawing.Size(137, 27)
		Me.lblKbnNum1.TabIndex = 29
		Me.lblKbnNum1.Text = "①"
		'
		'lblShagaiRyushutsu
		'
		Appearance34.TextHAlignAsString = "Center"
		Appearance34.TextVAlignAsString = "Middle"
		Me.lblShagaiRyushutsu.Appearance = Appearance34
		Me.lblShagaiRyushutsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblShagaiRyushutsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblShagaiRyushutsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShagaiRyushutsu.Location = New System.Drawing.Point(624, 126)
		Me.lblShagaiRyushutsu.Name = "lblShagaiRyushutsu"
		Me.lblShagaiRyushutsu.Size = New System.Drawing.Size(208, 26)
		Me.lblShagaiRyushutsu.TabIndex = 14
		Me.lblShagaiRyushutsu.Text = "社　　外　　流　　出"
		'
		'lblRyuho
		'
		Appearance35.TextHAlignAsString = "Center"
		Appearance35.TextVAlignAsString = "Middle"
		Me.lblRyuho.Appearance = Appearance35
		Me.lblRyuho.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblRyuho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblRyuho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblRyuho.Location = New System.Drawing.Point(488, 126)
		Me.lblRyuho.Name = "lblRyuho"
		Me.lblRyuho.Size = New System.Drawing.Size(136, 26)
		Me.lblRyuho.TabIndex = 26
		Me.lblRyuho.Text = "留　　　　　保"
		'
		'lblShobun
		'
		Appearance36.TextHAlignAsString = "Center"
		Appearance36.TextVAlignAsString = "Middle"
		Me.lblShobun.Appearance = Appearance36
		Me.lblShobun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblShobun.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblShobun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShobun.Location = New System.Drawing.Point(488, 98)
		Me.lblShobun.Name = "lblShobun"
		Me.lblShobun.Size = New System.Drawing.Size(344, 28)
		Me.lblShobun.TabIndex = 24
		Me.lblShobun.Text = "処　　　　　　　　　分"
		'
		'lblKbn
		'
		Appearance73.TextHAlignAsString = "Center"
		Appearance73.TextVAlignAsString = "Middle"
		Me.lblKbn.Appearance = Appearance73
		Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKbn.Location = New System.Drawing.Point(6, 98)
		Me.lblKbn.Name = "lblKbn"
		Me.lblKbn.Size = New System.Drawing.Size(348, 80)
		Me.lblKbn.TabIndex = 20
		Me.lblKbn.Text = "区　　　　　　　　　　分"
		'
		'lblSogaku
		'
		Appearance87.TextHAlignAsString = "Center"
		Appearance87.TextVAlignAsString = "Middle"
		Me.lblSogaku.Appearance = Appearance87
		Me.lblSogaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblSogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSogaku.Location = New System.Drawing.Point(354, 98)
		Me.lblSogaku.Name = "lblSogaku"
		Me.lblSogaku.Size = New System.Drawing.Size(137, 56)
		Me.lblSogaku.TabIndex = 21
		Me.lblSogaku.Text = "総　　　　　額"
		'
		'JalnorexLine30
		'
		Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKThinLine
		Me.JalnorexLine30.Location = New System.Drawing.Point(354, 152)
		Me.JalnorexLine30.Name = "JalnorexLine30"
		Me.JalnorexLine30.Size = New System.Drawing.Size(478, 1)
		Me.JalnorexLine30.TabIndex = 32
		Me.JalnorexLine30.TabStop = False
		'
		'JalnorexLine31
		'
		Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKThinLine
		Me.JalnorexLine31.Location = New System.Drawing.Point(490, 126)
		Me.JalnorexLine31.Name = "JalnorexLine31"
		Me.JalnorexLine31.Size = New System.Drawing.Size(343, 1)
		Me.JalnorexLine31.TabIndex = 28
		Me.JalnorexLine31.TabStop = False
		'
		'JalnorexLine58
		'
		Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKThinLine
		Me.JalnorexLine58.Location = New System.Drawing.Point(4, 56)
		Me.JalnorexLine58.Name = "JalnorexLine58"
		Me.JalnorexLine58.Size = New System.Drawing.Size(485, 1)
		Me.JalnorexLine58.TabIndex = 9
		Me.JalnorexLine58.TabStop = False
		'
		'JalnorexLine63
		'
		Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKVerticalLine
		Me.JalnorexLine63.Location = New System.Drawing.Point(354, 57)
		Me.JalnorexLine63.Name = "JalnorexLine63"
		Me.JalnorexLine63.Size = New System.Drawing.Size(1, 25)
		Me.JalnorexLine63.TabIndex = 11
		Me.JalnorexLine63.TabStop = False
		'
		'JalnorexLine69
		'
		Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKVerticalLine
		Me.JalnorexLine69.LineWidth = 2
		Me.JalnorexLine69.Location = New System.Drawing.Point(487, 32)
		Me.JalnorexLine69.Name = "JalnorexLine69"
		Me.JalnorexLine69.Size = New System.Drawing.Size(2, 51)
		Me.JalnorexLine69.TabIndex = 14
		Me.JalnorexLine69.TabStop = False
		'
		'JalnorexLine82
		'
		Me.JalnorexLine82.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKVerticalLine
		Me.JalnorexLine82.LineWidth = 2
		Me.JalnorexLine82.Location = New System.Drawing.Point(4, 32)
		Me.JalnorexLine82.Name = "JalnorexLine82"
		Me.JalnorexLine82.Size = New System.Drawing.Size(2, 50)
		Me.JalnorexLine82.TabIndex = 10
		Me.JalnorexLine82.TabStop = False
		'
		'lblNozeiJutoKin2
		'
		Appearance8.TextVAlignAsString = "Middle"
		Me.lblNozeiJutoKin2.Appearance = Appearance8
		Me.lblNozeiJutoKin2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblNozeiJutoKin2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblNozeiJutoKin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNozeiJutoKin2.Location = New System.Drawing.Point(7, 57)
		Me.lblNozeiJutoKin2.Name = "lblNozeiJutoKin2"
		Me.lblNozeiJutoKin2.Size = New System.Drawing.Size(340, 24)
		Me.lblNozeiJutoKin2.TabIndex = 5
		Me.lblNozeiJutoKin2.Text = "納税充当金も含めた当期利益又は欠損金"
		'
		'lblNozeiJutoKin1
		'
		Appearance19.TextVAlignAsString = "Middle"
		Me.lblNozeiJutoKin1.Appearance = Appearance19
		Me.lblNozeiJutoKin1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblNozeiJutoKin1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblNozeiJutoKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNozeiJutoKin1.Location = New System.Drawing.Point(7, 32)
		Me.lblNozeiJutoKin1.Name = "lblNozeiJutoKin1"
		Me.lblNozeiJutoKin1.Size = New System.Drawing.Size(480, 24)
		Me.lblNozeiJutoKin1.TabIndex = 4
		Me.lblNozeiJutoKin1.Text = "納税充当金の当期繰越額の自動繰り入れをおこなう場合に入力してください。"
		'
		'JalnorexLine83
		'
		Me.JalnorexLine83.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKThinLine
		Me.JalnorexLine83.LineWidth = 2
		Me.JalnorexLine83.Location = New System.Drawing.Point(4, 82)
		Me.JalnorexLine83.Name = "JalnorexLine83"
		Me.JalnorexLine83.Size = New System.Drawing.Size(485, 2)
		Me.JalnorexLine83.TabIndex = 17
		Me.JalnorexLine83.TabStop = False
		'
		'JalnorexLine84
		'
		Me.JalnorexLine84.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKThinLine
		Me.JalnorexLine84.LineWidth = 2
		Me.JalnorexLine84.Location = New System.Drawing.Point(4, 31)
		Me.JalnorexLine84.Name = "JalnorexLine84"
		Me.JalnorexLine84.Size = New System.Drawing.Size(485, 2)
		Me.JalnorexLine84.TabIndex = 8
		Me.JalnorexLine84.TabStop = False
		'
		'txtNozeiJutoKin
		'
		Me.txtNozeiJutoKin.BackColor = System.Drawing.Color.White
		Me.txtNozeiJutoKin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtNozeiJutoKin.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
		Me.txtNozeiJutoKin.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNozeiJutoKin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtNozeiJutoKin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNozeiJutoKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtNozeiJutoKin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtNozeiJutoKin.Location = New System.Drawing.Point(357, 59)
		Me.txtNozeiJutoKin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtNozeiJutoKin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtNozeiJutoKin.Name = "txtNozeiJutoKin"
		Me.txtNozeiJutoKin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownToday, GrapeCity.Win.Input.KeyActions.DropDownToday, GrapeCity.Win.Input.KeyActions.DropDownToday, GrapeCity.Win.Input.KeyActions.DropDownToday, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtNozeiJutoKin.Size = New System.Drawing.Size(128, 20)
		Me.txtNozeiJutoKin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtNozeiJutoKin.TabIndex = 0
		Me.txtNozeiJutoKin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtNozeiJutoKin.Value = Nothing
		'
		'lblNozeiJutoKin
		'
		Appearance20.TextVAlignAsString = "Middle"
		Me.lblNozeiJutoKin.Appearance = Appearance20
		Me.lblNozeiJutoKin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblNozeiJutoKin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblNozeiJutoKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNozeiJutoKin.Location = New System.Drawing.Point(303, 57)
		Me.lblNozeiJutoKin.Name = "lblNozeiJutoKin"
		Me.lblNozeiJutoKin.Size = New System.Drawing.Size(180, 24)
		Me.lblNozeiJutoKin.TabIndex = 1
		'
		'JalnorexLine23
		'
		Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKThinLine
		Me.JalnorexLine23.Location = New System.Drawing.Point(4, 178)
		Me.JalnorexLine23.Name = "JalnorexLine23"
		Me.JalnorexLine23.Size = New System.Drawing.Size(828, 1)
		Me.JalnorexLine23.TabIndex = 33
		Me.JalnorexLine23.TabStop = False
		'
		'guiKomoku9
		'
		Me.guiKomoku9.GridNameWidth = 168
		Me.guiKomoku9.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.BTM_LFT
		Me.guiKomoku9.GuideSize = New System.Drawing.Size(280, 336)
		Me.guiKomoku9.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
		Me.guiKomoku9.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
		Me.guiKomoku9.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
		Me.guiKomoku9.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
		'
		'guiKomoku10
		'
		Me.guiKomoku10.GridNameWidth = 168
		Me.guiKomoku10.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.BTM_LFT
		Me.guiKomoku10.GuideSize = New System.Drawing.Size(280, 336)
		Me.guiKomoku10.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
		Me.guiKomoku10.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
		Me.guiKomoku10.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
		Me.guiKomoku10.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
		'
		'JalnorexLine13
		'
		Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BLACKVerticalLine
		Me.JalnorexLine13.Location = New System.Drawing.Point(354, 97)
		Me.JalnorexLine13.Name = "JalnorexLine13"
		Me.JalnorexLine13.Size = New System.Drawing.Size(1, 82)
		Me.JalnorexLine13.TabIndex = 34
		Me.JalnorexLine13.TabStop = False
		'
		'btnReCalc
		'
		Me.btnReCalc.BackColorInternal = System.Drawing.SystemColors.ControlLight
		Me.btnReCalc.ExecuteEnterClick = False
		Me.btnReCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnReCalc.Location = New System.Drawing.Point(685, 58)
		Me.btnReCalc.MoveShiftEnter = True
		Me.btnReCalc.Name = "btnReCalc"
		Me.btnReCalc.Size = New System.Drawing.Size(150, 26)
		Me.btnReCalc.TabIndex = 1
		Me.btnReCalc.TabStop = False
		Me.btnReCalc.Text = "再計算・再表示"
		Me.btnReCalc.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
		'
		'frmHtsB04Kani
		'
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
		Me.Controls.Add(Me.btnReCalc)
		Me.Controls.Add(Me.JalnorexLine23)
		Me.Controls.Add(Me.JalnorexLine30)
		Me.Controls.Add(Me.JalnorexLine13)
		Me.Controls.Add(Me.lblKbn)
		Me.Controls.Add(Me.JalnorexLine84)
		Me.Controls.Add(Me.JalnorexLine58)
		Me.Controls.Add(Me.JalnorexLine63)
		Me.Controls.Add(Me.JalnorexLine11)
		Me.Controls.Add(Me.JalnorexLine31)
		Me.Controls.Add(Me.JalnorexLine28)
		Me.Controls.Add(Me.JalnorexLine27)
		Me.Controls.Add(Me.JalnorexLine69)
		Me.Controls.Add(Me.JalnorexLine82)
		Me.Controls.Add(Me.lblNozeiJutoKin2)
		Me.Controls.Add(Me.lblNozeiJutoKin1)
		Me.Controls.Add(Me.JalnorexLine83)
		Me.Controls.Add(Me.txtNozeiJutoKin)
		Me.Controls.Add(Me.lblKbnNum3)
		Me.Controls.Add(Me.lblKbnNum2)
		Me.Controls.Add(Me.lblShagaiRyushutsu)
		Me.Controls.Add(Me.lblRyuho)
		Me.Controls.Add(Me.lblShobun)
		Me.Controls.Add(Me.lblSogaku)
		Me.Controls.Add(Me.JalnorexLine12)
		Me.Controls.Add(Me.lblFrmTitle1)
		Me.Controls.Add(Me.grpKoteiGuide)
		Me.Controls.Add(Me.JalnorexLine1)
		Me.Controls.Add(Me.lblNozeiJutoKin)
		Me.Controls.Add(Me.lblKbnNum1)
		Me.Controls.Add(Me.pnlHojinShotokuCalcKani)
		Me.Name = "frmHtsB04Kani"
		Me.ReportClassName = New String() {"HtsB04EditControl"}
		Me.Size = New System.Drawing.Size(851, 595)
		Me.Controls.SetChildIndex(Me.pnlHojinShotokuCalcKani, 0)
		Me.Controls.SetChildIndex(Me.lblKbnNum1, 0)
		Me.Controls.SetChildIndex(Me.lblNozeiJutoKin, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine1, 0)
		Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
		Me.Controls.SetChildIndex(Me.lblFrmTitle1, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine12, 0)
		Me.Controls.SetChildIndex(Me.lblSogaku, 0)
		Me.Controls.SetChildIndex(Me.lblShobun, 0)
		Me.Controls.SetChildIndex(Me.lblRyuho, 0)
		Me.Controls.SetChildIndex(Me.lblShagaiRyushutsu, 0)
		Me.Controls.SetChildIndex(Me.lblKbnNum2, 0)
		Me.Controls.SetChildIndex(Me.lblKbnNum3, 0)
		Me.Controls.SetChildIndex(Me.txtNozeiJutoKin, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine83, 0)
		Me.Controls.SetChildIndex(Me.lblNozeiJutoKin1, 0)
		Me.Controls.SetChildIndex(Me.lblNozeiJutoKin2, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine82, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine69, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine27, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine28, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine31, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine11, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine63, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine58, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine84, 0)
		Me.Controls.SetChildIndex(Me.lblKbn, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine13, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine30, 0)
		Me.Controls.SetChildIndex(Me.JalnorexLine23, 0)
		Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
		Me.Controls.SetChildIndex(Me.btnReCalc, 0)
		CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpKoteiGuide.ResumeLayout(False)
		Me.pnlHojinShotokuCalcKani.ResumeLayout(False)
		CType(Me.txtSonkinSannyuKumiaiSonshitsugakuRyuho, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSonkinSannyuKumiaiSonshitsugakuSogaku, System.ComponentModel.ISupportInitialize).EndInit()
		Me.dgdGensan.ResumeLayout(False)
		CType(Me.shtGensan, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKessonKinSonkinSannyugakuShagaiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKessonKinSonkinSannyugaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKessonKinSashihikiTotalShagaiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKKessonKinSashihikiTotalRyuho, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKessonKinSashihikiTotalSogaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtForeignShotokuZeiShagaiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtForeignShotokuZeiSogaku1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGaikokuHojinZei3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKanrenshaShiharaiRishiSonkinFusannyu3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKanrenshaShiharaiRishiSonkinFusannyu1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtChokaRishiSonkinSannyu3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtChokaRishiSonkinSannyu1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKariTotal232, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKariTotal231, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKariTotal22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKariTotal21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKojoShotokuZei3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtShotokuKessonGaku32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtShotokuKessonGaku31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSashihikiKei32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSashihikiKei3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtYakuinKyuyoFusannyugaku3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtZanyoZaisan2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtZanyoZaisan1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanTekikakuGenbutsu1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanTekikakuGenbutsu3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanJuzo3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanJuzo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanForeign3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanForeign1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTokiRiekiKessonHaito, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanFusannyugaku3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanFutaiZei3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.dgdKasan.ResumeLayout(False)
		CType(Me.shtKasan, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKifuFusannyugaku3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanKurimodoshiKanpuKin3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanFusannyugaku2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTokiRiekiKessonGaku1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtItenShisanJoto3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtShotokuKessonGaku2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtShotokuKessonGaku1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTokiKojoGaku3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTokiKojoGaku1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSashihikiKei2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSashihikiKei1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtItenShisanJoto1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSokei32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSokei31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSokei2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSokei1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGokei32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGokei31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGokei2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGokei1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGaikokuHojinZei1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKojoShotokuZei1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKifuFusannyugaku1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKariKei31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKariKei32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKariKei2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKariKei1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanKagonoKanpuKin2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanShokei31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanShokei32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanShokei2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanShokei1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanJigyoZeigaku1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanJigyoZeigaku2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanKurimodoshiKanpuKin1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanKagonoKanpuKin1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanFusannyugaku1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanNinyoGaku1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtGensanNinyoGaku2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanShokei31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanShokei32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanShokyakuChokagaku1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanShokyakuChokagaku2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanShokei2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanShokei1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanFusannyugaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanShichosonZei1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanShichosonZei2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanFutaiZei1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanNozeiJutoKin1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanNozeiJutoKin2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanHojinZei1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKasanHojinZei2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTokiRiekiKessonOther, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTokiRiekiKessonGaku2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtYakuinKyuyoFusannyugaku1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNozeiJutoKin, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

		End Sub
End Class
