Partial Public Class frmHtsC07x02
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナによって生成されたコード "
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart6()
		Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		'
		'lblColumnHeader4_3
		'
		Appearance24.TextHAlignAsString = "Center"
		Appearance24.TextVAlignAsString = "Middle"
		Me.lblColumnHeader4_3.Appearance = Appearance24
		Me.lblColumnHeader4_3.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblColumnHeader4_3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblColumnHeader4_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblColumnHeader4_3.JustifyFull = True
		Me.lblColumnHeader4_3.JustifyPaddingLeft = 1
		Me.lblColumnHeader4_3.JustifyPaddingRight = 1
		Me.lblColumnHeader4_3.Location = New System.Drawing.Point(413, 1008)
		Me.lblColumnHeader4_3.Name = "lblColumnHeader4_3"
		Me.lblColumnHeader4_3.Size = New System.Drawing.Size(47, 15)
		Me.lblColumnHeader4_3.TabIndex = 2635
		Me.lblColumnHeader4_3.Text = "後の従業"
		'
		'JalnorexLine69
		'
		Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine69.Location = New System.Drawing.Point(179, 1008)
		Me.JalnorexLine69.Name = "JalnorexLine69"
		Me.JalnorexLine69.Size = New System.Drawing.Size(1, 39)
		Me.JalnorexLine69.TabIndex = 2631
		Me.JalnorexLine69.TabStop = False
		'
		'lblColumnHeader4_4
		'
		Appearance4.TextHAlignAsString = "Center"
		Appearance4.TextVAlignAsString = "Top"
		Me.lblColumnHeader4_4.Appearance = Appearance4
		Me.lblColumnHeader4_4.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblColumnHeader4_4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblColumnHeader4_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblColumnHeader4_4.JustifyFull = True
		Me.lblColumnHeader4_4.JustifyPaddingLeft = 1
		Me.lblColumnHeader4_4.JustifyPaddingRight = 20
		Me.lblColumnHeader4_4.Location = New System.Drawing.Point(413, 1027)
		Me.lblColumnHeader4_4.Name = "lblColumnHeader4_4"
		Me.lblColumnHeader4_4.Size = New System.Drawing.Size(47, 15)
		Me.lblColumnHeader4_4.TabIndex = 2636
		Me.lblColumnHeader4_4.Text = "者数"
		'
		'JalnorexLine73
		'
		Me.JalnorexLine73.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine73.Location = New System.Drawing.Point(2, 1008)
		Me.JalnorexLine73.Name = "JalnorexLine73"
		Me.JalnorexLine73.Size = New System.Drawing.Size(325, 1)
		Me.JalnorexLine73.TabIndex = 2637
		Me.JalnorexLine73.TabStop = False
		'
		'lblColumnHeader1
		'
		Appearance5.TextHAlignAsString = "Center"
		Appearance5.TextVAlignAsString = "Middle"
		Me.lblColumnHeader1.Appearance = Appearance5
		Me.lblColumnHeader1.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblColumnHeader1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblColumnHeader1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblColumnHeader1.JustifyFull = True
		Me.lblColumnHeader1.JustifyPaddingLeft = 30
		Me.lblColumnHeader1.JustifyPaddingRight = 30
		Me.lblColumnHeader1.Location = New System.Drawing.Point(2, 966)
		Me.lblColumnHeader1.Name = "lblColumnHeader1"
		Me.lblColumnHeader1.Size = New System.Drawing.Size(324, 43)
		Me.lblColumnHeader1.TabIndex = 2603
		Me.lblColumnHeader1.Text = "事務所又は事業所"
		'
		'lnMeisaiRight
		'
		Me.lnMeisaiRight.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.lnMeisaiRight.Location = New System.Drawing.Point(807, 965)
		Me.lnMeisaiRight.Name = "lnMeisaiRight"
		Me.lnMeisaiRight.Size = New System.Drawing.Size(1, 544)
		Me.lnMeisaiRight.TabIndex = 2642
		Me.lnMeisaiRight.TabStop = False
		'
		'lblShokeiShichoson
		'
		Appearance8.TextHAlignAsString = "Center"
		Appearance8.TextVAlignAsString = "Middle"
		Me.lblShokeiShichoson.Appearance = Appearance8
		Me.lblShokeiShichoson.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblShokeiShichoson.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblShokeiShichoson.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShokeiShichoson.JustifyPaddingLeft = 40
		Me.lblShokeiShichoson.JustifyPaddingRight = 40
		Me.lblShokeiShichoson.Location = New System.Drawing.Point(327, 1310)
		Me.lblShokeiShichoson.Name = "lblShokeiShichoson"
		Me.lblShokeiShichoson.Size = New System.Drawing.Size(80, 22)
		Me.lblShokeiShichoson.TabIndex = 2610
		Me.lblShokeiShichoson.Text = "市町村"
		'
		'lblColumnHeader3
		'
		Appearance12.TextHAlignAsString = "Center"
		Appearance12.TextVAlignAsString = "Middle"
		Me.lblColumnHeader3.Appearance = Appearance12
		Me.lblColumnHeader3.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblColumnHeader3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblColumnHeader3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblColumnHeader3.JustifyFull = True
		Me.lblColumnHeader3.JustifyPaddingLeft = 5
		Me.lblColumnHeader3.JustifyPaddingRight = 5
		Me.lblColumnHeader3.Location = New System.Drawing.Point(328, 966)
		Me.lblColumnHeader3.Name = "lblColumnHeader3"
		Me.lblColumnHeader3.Padding = New System.Drawing.Size(11, 9)
		Me.lblColumnHeader3.Size = New System.Drawing.Size(78, 79)
		Me.lblColumnHeader3.TabIndex = 2606
		Me.lblColumnHeader3.Text = "区分"
		'
		'lblShokeiTodofuken
		'
		Appearance9.TextHAlignAsString = "Center"
		Appearance9.TextVAlignAsString = "Middle"
		Me.lblShokeiTodofuken.Appearance = Appearance9
		Me.lblShokeiTodofuken.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblShokeiTodofuken.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblShokeiTodofuken.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShokeiTodofuken.JustifyPaddingLeft = 40
		Me.lblShokeiTodofuken.JustifyPaddingRight = 40
		Me.lblShokeiTodofuken.Location = New System.Drawing.Point(327, 1281)
		Me.lblShokeiTodofuken.Name = "lblShokeiTodofuken"
		Me.lblShokeiTodofuken.Size = New System.Drawing.Size(80, 22)
		Me.lblShokeiTodofuken.TabIndex = 2609
		Me.lblShokeiTodofuken.Text = "都道府県"
		'
		'lblTokubetsuku
		'
		Appearance14.TextHAlignAsString = "Center"
		Appearance14.TextVAlignAsString = "Middle"
		Me.lblTokubetsuku.Appearance = Appearance14
		Me.lblTokubetsuku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTokubetsuku.Location = New System.Drawing.Point(2, 1335)
		Me.lblTokubetsuku.Name = "lblTokubetsuku"
		Me.lblTokubetsuku.Size = New System.Drawing.Size(30, 57)
		Me.lblTokubetsuku.TabIndex = 2639
		Me.lblTokubetsuku.Text = "特" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "区" & Global.Microsoft.VisualBasic.ChrW(13)
		'
		'lblTokubetsukuTodofuken
		'
		Appearance22.TextHAlignAsString = "Center"
		Appearance22.TextVAlignAsString = "Middle"
		Me.lblTokubetsukuTodofuken.Appearance = Appearance22
		Me.lblTokubetsukuTodofuken.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblTokubetsukuTodofuken.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblTokubetsukuTodofuken.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTokubetsukuTodofuken.JustifyPaddingLeft = 40
		Me.lblTokubetsukuTodofuken.JustifyPaddingRight = 40
		Me.lblTokubetsukuTodofuken.Location = New System.Drawing.Point(327, 1340)
		Me.lblTokubetsukuTodofuken.Name = "lblTokubetsukuTodofuken"
		Me.lblTokubetsukuTodofuken.Size = New System.Drawing.Size(80, 22)
		Me.lblTokubetsukuTodofuken.TabIndex = 2596
		Me.lblTokubetsukuTodofuken.Text = "都道府県"
		'
		'JalnorexLine82
		'
		Me.JalnorexLine82.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine82.Location = New System.Drawing.Point(179, 1334)
		Me.JalnorexLine82.Name = "JalnorexLine82"
		Me.JalnorexLine82.Size = New System.Drawing.Size(1, 60)
		Me.JalnorexLine82.TabIndex = 2640
		Me.JalnorexLine82.TabStop = False
		'
		'lblSubiTitle2
		'
		Appearance11.TextHAlignAsString = "Center"
		Appearance11.TextVAlignAsString = "Middle"
		Me.lblSubiTitle2.Appearance = Appearance11
		Me.lblSubiTitle2.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblSubiTitle2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblSubiTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSubiTitle2.JustifyFull = True
		Me.lblSubiTitle2.JustifyPaddingLeft = 110
		Me.lblSubiTitle2.JustifyPaddingRight = 110
		Me.lblSubiTitle2.Location = New System.Drawing.Point(4, 935)
		Me.lblSubiTitle2.Name = "lblSubiTitle2"
		Me.lblSubiTitle2.Size = New System.Drawing.Size(820, 32)
		Me.lblSubiTitle2.TabIndex = 2545
		Me.lblSubiTitle2.Text = "各都道府県・市町村ごとに控除する外国税額の明細"
		'
		'lnMiddle
		'
		Me.lnMiddle.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.lnMiddle.LineWidth = 2
		Me.lnMiddle.Location = New System.Drawing.Point(0, 932)
		Me.lnMiddle.Name = "lnMiddle"
		Me.lnMiddle.Size = New System.Drawing.Size(826, 2)
		Me.lnMiddle.TabIndex = 0
		Me.lnMiddle.TabStop = False
		'
		'txtYokukiKurikoshigakuTokiGedan
		'
		Me.txtYokukiKurikoshigakuTokiGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
		Me.txtYokukiKurikoshigakuTokiGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtYokukiKurikoshigakuTokiGedan.ClearAction = GrapeCity.Win.Input.ClearAction.Text
		Me.txtYokukiKurikoshigakuTokiGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtYokukiKurikoshigakuTokiGedan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtYokukiKurikoshigakuTokiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtYokukiKurikoshigakuTokiGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtYokukiKurikoshigakuTokiGedan.Location = New System.Drawing.Point(728, 761)
		Me.txtYokukiKurikoshigakuTokiGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtYokukiKurikoshigakuTokiGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtYokukiKurikoshigakuTokiGedan.Name = "txtYokukiKurikoshigakuTokiGedan"
		Me.txtYokukiKurikoshigakuTokiGedan.ReadOnly = True
		Me.txtYokukiKurikoshigakuTokiGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtYokukiKurikoshigakuTokiGedan.Size = New System.Drawing.Size(96, 21)
		Me.txtYokukiKurikoshigakuTokiGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtYokukiKurikoshigakuTokiGedan.TabIndex = 76
		Me.txtYokukiKurikoshigakuTokiGedan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtYokukiKurikoshigakuTokiGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
		'
		'txtTokiHojinzeiWarigakuGedan
		'
		Me.txtTokiHojinzeiWarigakuGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
		Me.txtTokiHojinzeiWarigakuGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiHojinzeiWarigakuGedan.ClearAction = GrapeCity.Win.Input.ClearAction.Text
		Me.txtTokiHojinzeiWarigakuGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtTokiHojinzeiWarigakuGedan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiHojinzeiWarigakuGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiHojinzeiWarigakuGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtTokiHojinzeiWarigakuGedan.Location = New System.Drawing.Point(313, 842)
		Me.txtTokiHojinzeiWarigakuGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiHojinzeiWarigakuGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiHojinzeiWarigakuGedan.Name = "txtTokiHojinzeiWarigakuGedan"
		Me.txtTokiHojinzeiWarigakuGedan.ReadOnly = True
		Me.txtTokiHojinzeiWarigakuGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiHojinzeiWarigakuGedan.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiHojinzeiWarigakuGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiHojinzeiWarigakuGedan.TabIndex = 20
		Me.txtTokiHojinzeiWarigakuGedan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtTokiHojinzeiWarigakuGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
		'
		'txtYokukiKurikoshigakuTokiJodan
		'
		Me.txtYokukiKurikoshigakuTokiJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
		Me.txtYokukiKurikoshigakuTokiJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtYokukiKurikoshigakuTokiJodan.ClearAction = GrapeCity.Win.Input.ClearAction.Text
		Me.txtYokukiKurikoshigakuTokiJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtYokukiKurikoshigakuTokiJodan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtYokukiKurikoshigakuTokiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtYokukiKurikoshigakuTokiJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtYokukiKurikoshigakuTokiJodan.Location = New System.Drawing.Point(728, 697)
		Me.txtYokukiKurikoshigakuTokiJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtYokukiKurikoshigakuTokiJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtYokukiKurikoshigakuTokiJodan.Name = "txtYokukiKurikoshigakuTokiJodan"
		Me.txtYokukiKurikoshigakuTokiJodan.ReadOnly = True
		Me.txtYokukiKurikoshigakuTokiJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtYokukiKurikoshigakuTokiJodan.Size = New System.Drawing.Size(96, 21)
		Me.txtYokukiKurikoshigakuTokiJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtYokukiKurikoshigakuTokiJodan.TabIndex = 75
		Me.txtYokukiKurikoshigakuTokiJodan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtYokukiKurikoshigakuTokiJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
		'
		'txtTokiHojinzeiWarigakuJodan
		'
		Me.txtTokiHojinzeiWarigakuJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
		Me.txtTokiHojinzeiWarigakuJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiHojinzeiWarigakuJodan.ClearAction = GrapeCity.Win.Input.ClearAction.Text
		Me.txtTokiHojinzeiWarigakuJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtTokiHojinzeiWarigakuJodan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiHojinzeiWarigakuJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiHojinzeiWarigakuJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtTokiHojinzeiWarigakuJodan.Location = New System.Drawing.Point(313, 810)
		Me.txtTokiHojinzeiWarigakuJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiHojinzeiWarigakuJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiHojinzeiWarigakuJodan.Name = "txtTokiHojinzeiWarigakuJodan"
		Me.txtTokiHojinzeiWarigakuJodan.ReadOnly = True
		Me.txtTokiHojinzeiWarigakuJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiHojinzeiWarigakuJodan.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiHojinzeiWarigakuJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiHojinzeiWarigakuJodan.TabIndex = 19
		Me.txtTokiHojinzeiWarigakuJodan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtTokiHojinzeiWarigakuJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
		'
		'txtYokukiKurikoshigakuYokukiKeiGedan
		'
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.ClearAction = GrapeCity.Win.Input.ClearAction.Text
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.Location = New System.Drawing.Point(728, 890)
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.Name = "txtYokukiKurikoshigakuYokukiKeiGedan"
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.ReadOnly = True
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.Size = New System.Drawing.Size(96, 21)
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.TabIndex = 78
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.TabStop = False
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtYokukiKurikoshigakuYokukiKeiGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
		'
		'txtYokukiKurikoshigakuYokukiKeiJodan
		'
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.ClearAction = GrapeCity.Win.Input.ClearAction.Text
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.Location = New System.Drawing.Point(728, 826)
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.Name = "txtYokukiKurikoshigakuYokukiKeiJodan"
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.ReadOnly = True
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.Size = New System.Drawing.Size(96, 21)
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.TabIndex = 77
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.TabStop = False
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtYokukiKurikoshigakuYokukiKeiJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
		'
		'txtYokukiKurikoshigakuKeiGedan
		'
		Me.txtYokukiKurikoshigakuKeiGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtYokukiKurikoshigakuKeiGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtYokukiKurikoshigakuKeiGedan.ClearAction = GrapeCity.Win.Input.ClearAction.Text
		Me.txtYokukiKurikoshigakuKeiGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtYokukiKurikoshigakuKeiGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtYokukiKurikoshigakuKeiGedan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtYokukiKurikoshigakuKeiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtYokukiKurikoshigakuKeiGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtYokukiKurikoshigakuKeiGedan.Location = New System.Drawing.Point(728, 636)
		Me.txtYokukiKurikoshigakuKeiGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtYokukiKurikoshigakuKeiGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtYokukiKurikoshigakuKeiGedan.Name = "txtYokukiKurikoshigakuKeiGedan"
		Me.txtYokukiKurikoshigakuKeiGedan.ReadOnly = True
		Me.txtYokukiKurikoshigakuKeiGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtYokukiKurikoshigakuKeiGedan.Size = New System.Drawing.Size(96, 21)
		Me.txtYokukiKurikoshigakuKeiGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtYokukiKurikoshigakuKeiGedan.TabIndex = 74
		Me.txtYokukiKurikoshigakuKeiGedan.TabStop = False
		Me.txtYokukiKurikoshigakuKeiGedan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtYokukiKurikoshigakuKeiGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
		'
		'txtYokukiKurikoshigakuKeiJodan
		'
		Me.txtYokukiKurikoshigakuKeiJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtYokukiKurikoshigakuKeiJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtYokukiKurikoshigakuKeiJodan.ClearAction = GrapeCity.Win.Input.ClearAction.Text
		Me.txtYokukiKurikoshigakuKeiJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtYokukiKurikoshigakuKeiJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtYokukiKurikoshigakuKeiJodan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtYokukiKurikoshigakuKeiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtYokukiKurikoshigakuKeiJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtYokukiKurikoshigakuKeiJodan.Location = New System.Drawing.Point(728, 580)
		Me.txtYokukiKurikoshigakuKeiJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtYokukiKurikoshigakuKeiJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtYokukiKurikoshigakuKeiJodan.Name = "txtYokukiKurikoshigakuKeiJodan"
		Me.txtYokukiKurikoshigakuKeiJodan.ReadOnly = True
		Me.txtYokukiKurikoshigakuKeiJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtYokukiKurikoshigakuKeiJodan.Size = New System.Drawing.Size(96, 21)
		Me.txtYokukiKurikoshigakuKeiJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtYokukiKurikoshigakuKeiJodan.TabIndex = 71
		Me.txtYokukiKurikoshigakuKeiJodan.TabStop = False
		Me.txtYokukiKurikoshigakuKeiJodan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtYokukiKurikoshigakuKeiJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
		'
		'txtShichosonYokukiKurikoshigaku6
		'
		Me.txtShichosonYokukiKurikoshigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtShichosonYokukiKurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtShichosonYokukiKurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Text
		Me.txtShichosonYokukiKurikoshigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtShichosonYokukiKurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtShichosonYokukiKurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtShichosonYokukiKurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtShichosonYokukiKurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtShichosonYokukiKurikoshigaku6.Location = New System.Drawing.Point(728, 533)
		Me.txtShichosonYokukiKurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtShichosonYokukiKurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtShichosonYokukiKurikoshigaku6.Name = "txtShichosonYokukiKurikoshigaku6"
		Me.txtShichosonYokukiKurikoshigaku6.ReadOnly = True
	End Sub
#End Region

End Class
