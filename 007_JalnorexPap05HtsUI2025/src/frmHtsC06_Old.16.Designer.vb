Option Strict Off
Option Explicit On

Partial Public Class frmHtsC06_Old
	Inherits frmHtsTreePageBase
	
	'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
	'変更するには、
    'Windows フォーム デザイナーを使用してください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
		Dim BIZM_List_INFO_Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim BIZM_List_INFO_Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim BIZM_List_INFO_Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim BIZM_List_INFO_Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim BIZM_List_INFO_Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim BIZM_List_INFO_Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim BIZM_List_INFO_Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim BIZM_List_INFO_Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim BIZM_List_INFO_Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim BIZM_List_INFO_Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim BIZM_List_INFO_Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim BIZM_List_INFO_Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		'
		'JalnorexLine102
		'
		Me.JalnorexLine102.Name = "JalnorexLine102"
		Me.JalnorexLine102.Size = New System.Drawing.Size(503, 1)
		Me.JalnorexLine102.TabIndex = 2484
		Me.JalnorexLine102.TabStop = False
		'
		'JalnorexLine101
		'
		Me.JalnorexLine101.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine101.Location = New System.Drawing.Point(1, 817)
		Me.JalnorexLine101.Name = "JalnorexLine101"
		Me.JalnorexLine101.Size = New System.Drawing.Size(504, 1)
		Me.JalnorexLine101.TabIndex = 2483
		Me.JalnorexLine101.TabStop = False
		'
		'JalnorexLine100
		'
		Me.JalnorexLine100.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine100.Location = New System.Drawing.Point(1, 884)
		Me.JalnorexLine100.Name = "JalnorexLine100"
		Me.JalnorexLine100.Size = New System.Drawing.Size(503, 1)
		Me.JalnorexLine100.TabIndex = 2482
		Me.JalnorexLine100.TabStop = False
		'
		'lblChukanShunyuGaku
		'
		BIZM_List_INFO_Appearance94.TextVAlignAsString = "Middle"
		Me.lblChukanShunyuGaku.Appearance = BIZM_List_INFO_Appearance94
		Me.lblChukanShunyuGaku.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblChukanShunyuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblChukanShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblChukanShunyuGaku.JustifyFull = True
		Me.lblChukanShunyuGaku.Location = New System.Drawing.Point(254, 917)
		Me.lblChukanShunyuGaku.Name = "lblChukanShunyuGaku"
		Me.lblChukanShunyuGaku.Size = New System.Drawing.Size(130, 24)
		Me.lblChukanShunyuGaku.TabIndex = 2478
		Me.lblChukanShunyuGaku.Text = "収入割"
		'
		'lblChukanShihonGaku
		'
		BIZM_List_INFO_Appearance95.TextVAlignAsString = "Middle"
		Me.lblChukanShihonGaku.Appearance = BIZM_List_INFO_Appearance95
		Me.lblChukanShihonGaku.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblChukanShihonGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblChukanShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblChukanShihonGaku.JustifyFull = True
		Me.lblChukanShihonGaku.Location = New System.Drawing.Point(23, 917)
		Me.lblChukanShihonGaku.Name = "lblChukanShihonGaku"
		Me.lblChukanShihonGaku.Size = New System.Drawing.Size(109, 24)
		Me.lblChukanShihonGaku.TabIndex = 2477
		Me.lblChukanShihonGaku.Text = "資本割"
		'
		'lblKingaku47Chukan
		'
		Me.lblKingaku47Chukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKingaku47Chukan.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblKingaku47Chukan.IsEllipse = True
		Me.lblKingaku47Chukan.Location = New System.Drawing.Point(3, 889)
		Me.lblKingaku47Chukan.Name = "lblKingaku47Chukan"
		Me.lblKingaku47Chukan.Size = New System.Drawing.Size(16, 16)
		Me.lblKingaku47Chukan.TabIndex = 2476
		Me.lblKingaku47Chukan.TabStop = False
		Me.lblKingaku47Chukan.Text = "44"
		Me.lblKingaku47Chukan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblChukan
		'
		BIZM_List_INFO_Appearance96.TextHAlignAsString = "Center"
		BIZM_List_INFO_Appearance96.TextVAlignAsString = "Middle"
		Me.lblChukan.Appearance = BIZM_List_INFO_Appearance96
		Me.lblChukan.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblChukan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
		Me.lblChukan.Location = New System.Drawing.Point(3, 906)
		Me.lblChukan.Name = "lblChukan"
		Me.lblChukan.Size = New System.Drawing.Size(16, 34)
		Me.lblChukan.TabIndex = 2475
		Me.lblChukan.Text = "の内訳"
		'
		'lblChukanShotokuwariGaku
		'
		BIZM_List_INFO_Appearance97.TextVAlignAsString = "Middle"
		Me.lblChukanShotokuwariGaku.Appearance = BIZM_List_INFO_Appearance97
		Me.lblChukanShotokuwariGaku.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblChukanShotokuwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblChukanShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblChukanShotokuwariGaku.JustifyFull = True
		Me.lblChukanShotokuwariGaku.Location = New System.Drawing.Point(23, 887)
		Me.lblChukanShotokuwariGaku.Name = "lblChukanShotokuwariGaku"
		Me.lblChukanShotokuwariGaku.Size = New System.Drawing.Size(109, 24)
		Me.lblChukanShotokuwariGaku.TabIndex = 2474
		Me.lblChukanShotokuwariGaku.Text = "所得割"
		'
		'lblChukanFukakachiGaku
		'
		BIZM_List_INFO_Appearance98.TextVAlignAsString = "Middle"
		Me.lblChukanFukakachiGaku.Appearance = BIZM_List_INFO_Appearance98
		Me.lblChukanFukakachiGaku.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblChukanFukakachiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblChukanFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblChukanFukakachiGaku.JustifyFull = True
		Me.lblChukanFukakachiGaku.Location = New System.Drawing.Point(254, 887)
		Me.lblChukanFukakachiGaku.Name = "lblChukanFukakachiGaku"
		Me.lblChukanFukakachiGaku.Size = New System.Drawing.Size(130, 24)
		Me.lblChukanFukakachiGaku.TabIndex = 2473
		Me.lblChukanFukakachiGaku.Text = "付加価値割"
		'
		'JalnorexLine99
		'
		Me.JalnorexLine99.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine99.Location = New System.Drawing.Point(1, 945)
		Me.JalnorexLine99.Name = "JalnorexLine99"
		Me.JalnorexLine99.Size = New System.Drawing.Size(503, 1)
		Me.JalnorexLine99.TabIndex = 2470
		Me.JalnorexLine99.TabStop = False
		'
		'JalnorexLine98
		'
		Me.JalnorexLine98.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine98.Location = New System.Drawing.Point(1, 977)
		Me.JalnorexLine98.Name = "JalnorexLine98"
		Me.JalnorexLine98.Size = New System.Drawing.Size(503, 1)
		Me.JalnorexLine98.TabIndex = 2469
		Me.JalnorexLine98.TabStop = False
		'
		'JalnorexLine97
		'
		Me.JalnorexLine97.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine97.Location = New System.Drawing.Point(21, 1009)
		Me.JalnorexLine97.Name = "JalnorexLine97"
		Me.JalnorexLine97.Size = New System.Drawing.Size(483, 1)
		Me.JalnorexLine97.TabIndex = 2468
		Me.JalnorexLine97.TabStop = False
		'
		'JalnorexLine94
		'
		Me.JalnorexLine94.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine94.Location = New System.Drawing.Point(509, 1105)
		Me.JalnorexLine94.Name = "JalnorexLine94"
		Me.JalnorexLine94.Size = New System.Drawing.Size(316, 1)
		Me.JalnorexLine94.TabIndex = 2467
		Me.JalnorexLine94.TabStop = False
		'
		'JalnorexLine93
		'
		Me.JalnorexLine93.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine93.Location = New System.Drawing.Point(508, 1073)
		Me.JalnorexLine93.Name = "JalnorexLine93"
		Me.JalnorexLine93.Size = New System.Drawing.Size(316, 1)
		Me.JalnorexLine93.TabIndex = 2466
		Me.JalnorexLine93.TabStop = False
		'
		'JalnorexLine91
		'
		Me.JalnorexLine91.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine91.Location = New System.Drawing.Point(2, 1137)
		Me.JalnorexLine91.Name = "JalnorexLine91"
		Me.JalnorexLine91.Size = New System.Drawing.Size(503, 1)
		Me.JalnorexLine91.TabIndex = 2465
		Me.JalnorexLine91.TabStop = False
		'
		'txtMikomiNofuGaku
		'
		Me.txtMikomiNofuGaku.BackColor = System.Drawing.Color.White
		Me.txtMikomiNofuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtMikomiNofuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearWithDelete
		Me.txtMikomiNofuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMikomiNofuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.txtMikomiNofuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtMikomiNofuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtMikomiNofuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtMikomiNofuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtMikomiNofuGaku.Location = New System.Drawing.Point(392, 1278)
		Me.txtMikomiNofuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtMikomiNofuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtMikomiNofuGaku.Name = "txtMikomiNofuGaku"
		Me.txtMikomiNofuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtMikomiNofuGaku.Size = New System.Drawing.Size(108, 20)
		Me.txtMikomiNofuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtMikomiNofuGaku.TabIndex = 64
		Me.txtMikomiNofuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtMikomiNofuGaku.Value = Nothing
		'
		'txtSozeiJoyakuKoujogaku
		'
		Me.txtSozeiJoyakuKoujogaku.BackColor = System.Drawing.Color.White
		Me.txtSozeiJoyakuKoujogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtSozeiJoyakuKoujogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearWithDelete
		Me.txtSozeiJoyakuKoujogaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSozeiJoyakuKoujogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.txtSozeiJoyakuKoujogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtSozeiJoyakuKoujogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtSozeiJoyakuKoujogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtSozeiJoyakuKoujogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtSozeiJoyakuKoujogaku.Location = New System.Drawing.Point(392, 1243)
		Me.txtSozeiJoyakuKoujogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtSozeiJoyakuKoujogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtSozeiJoyakuKoujogaku.Name = "txtSozeiJoyakuKoujogaku"
		Me.txtSozeiJoyakuKoujogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSozeiJoyakuKoujogaku.Size = New System.Drawing.Size(108, 20)
		Me.txtSozeiJoyakuKoujogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtSozeiJoyakuKoujogaku.TabIndex = 63
		Me.txtSozeiJoyakuKoujogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSozeiJoyakuKoujogaku.Value = Nothing
		'
		'txtKasoukeiriKojogaku
		'
		Me.txtKasoukeiriKojogaku.BackColor = System.Drawing.Color.White
		Me.txtKasoukeiriKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKasoukeiriKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearWithDelete
		Me.txtKasoukeiriKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtKasoukeiriKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.txtKasoukeiriKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtKasoukeiriKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtKasoukeiriKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKasoukeiriKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtKasoukeiriKojogaku.Location = New System.Drawing.Point(140, 1209)
		Me.txtKasoukeiriKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtKasoukeiriKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtKasoukeiriKojogaku.Name = "txtKasoukeiriKojogaku"
		Me.txtKasoukeiriKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtKasoukeiriKojogaku.Size = New System.Drawing.Size(108, 20)
		Me.txtKasoukeiriKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtKasoukeiriKojogaku.TabIndex = 60
		Me.txtKasoukeiriKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtKasoukeiriKojogaku.Value = Nothing
		'
		'lblSashihikiNo
		'
		Me.lblSashihikiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSashihikiNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblSashihikiNo.IsEllipse = True
		Me.lblSashihikiNo.Location = New System.Drawing.Point(112, 1310)
		Me.lblSashihikiNo.Name = "lblSashihikiNo"
		Me.lblSashihikiNo.Size = New System.Drawing.Size(20, 20)
		Me.lblSashihikiNo.TabIndex = 2457
		Me.lblSashihikiNo.TabStop = False
		Me.lblSashihikiNo.Text = "62"
		Me.lblSashihikiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblMikomiNofuGakuNo
		'
		Me.lblMikomiNofuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblMikomiNofuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblMikomiNofuGakuNo.IsEllipse = True
		Me.lblMikomiNofuGakuNo.Location = New System.Drawing.Point(364, 1278)
		Me.lblMikomiNofuGakuNo.Name = "lblMikomiNofuGakuNo"
		Me.lblMikomiNofuGakuNo.Size = New System.Drawing.Size(20, 20)
		Me.lblMikomiNofuGakuNo.TabIndex = 2456
		Me.lblMikomiNofuGakuNo.TabStop = False
		Me.lblMikomiNofuGakuNo.Text = "61"
		Me.lblMikomiNofuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblNofusubekiTokubetsuzeigakuNo
		'
		Me.lblNofusubekiTokubetsuzeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNofusubekiTokubetsuzeigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNofusubekiTokubetsuzeigakuNo.IsEllipse = True
		Me.lblNofusubekiTokubetsuzeigakuNo.Location = New System.Drawing.Point(112, 1278)
		Me.lblNofusubekiTokubetsuzeigakuNo.Name = "lblNofusubekiTokubetsuzeigakuNo"
		Me.lblNofusubekiTokubetsuzeigakuNo.Size = New System.Drawing.Size(20, 20)
		Me.lblNofusubekiTokubetsuzeigakuNo.TabIndex = 2455
		Me.lblNofusubekiTokubetsuzeigakuNo.TabStop = False
		Me.lblNofusubekiTokubetsuzeigakuNo.Text = "60"
		Me.lblNofusubekiTokubetsuzeigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSozeiJoyakuKoujogakuNo
		'
		Me.lblSozeiJoyakuKoujogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSozeiJoyakuKoujogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblSozeiJoyakuKoujogakuNo.IsEllipse = True
		Me.lblSozeiJoyakuKoujogakuNo.Location = New System.Drawing.Point(364, 1243)
		Me.lblSozeiJoyakuKoujogakuNo.Name = "lblSozeiJoyakuKoujogakuNo"
		Me.lblSozeiJoyakuKoujogakuNo.Size = New System.Drawing.Size(20, 20)
		Me.lblSozeiJoyakuKoujogakuNo.TabIndex = 2454
		Me.lblSozeiJoyakuKoujogakuNo.TabStop = False
		Me.lblSozeiJoyakuKoujogakuNo.Text = "59"
		Me.lblSozeiJoyakuKoujogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblToukiChihohoujinNo
		'
		Me.lblToukiChihohoujinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblToukiChihohoujinNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblToukiChihohoujinNo.IsEllipse = True
		Me.lblToukiChihohoujinNo.Location = New System.Drawing.Point(112, 1243)
		Me.lblToukiChihohoujinNo.Name = "lblToukiChihohoujinNo"
		Me.lblToukiChihohoujinNo.Size = New System.Drawing.Size(20, 20)
		Me.lblToukiChihohoujinNo.TabIndex = 2453
		Me.lblToukiChihohoujinNo.TabStop = False
		Me.lblToukiChihohoujinNo.Text = "58"
		Me.lblToukiChihohoujinNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblKasoukeiriKojogakuNo
		'
		Me.lblKasoukeiriKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKasoukeiriKojogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblKasoukeiriKojogakuNo.IsEllipse = True
		Me.lblKasoukeiriKojogakuNo.Location = New System.Drawing.Point(112, 1209)
		Me.lblKasoukeiriKojogakuNo.Name = "lblKasoukeiriKojogakuNo"
		Me.lblKasoukeiriKojogakuNo.Size = New System.Drawing.Size(20, 20)
		Me.lblKasoukeiriKojogakuNo.TabIndex = 2452
		Me.lblKasoukeiriKojogakuNo.TabStop = False
		Me.lblKasoukeiriKojogakuNo.Text = "56"
		Me.lblKasoukeiriKojogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSashihikiCalc3
		'
		Me.lblSashihikiCalc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
		Me.lblSashihikiCalc3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblSashihikiCalc3.IsEllipse = True
		Me.lblSashihikiCalc3.Location = New System.Drawing.Point(56, 1319)
		Me.lblSashihikiCalc3.Name = "lblSashihikiCalc3"
		Me.lblSashihikiCalc3.Size = New System.Drawing.Size(12, 12)
		Me.lblSashihikiCalc3.TabIndex = 2451
		Me.lblSashihikiCalc3.TabStop = False
		Me.lblSashihikiCalc3.Text = "61"
		Me.lblSashihikiCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSashihikiCalc2
		'
		BIZM_List_INFO_Appearance99.TextHAlignAsString = "Center"
		BIZM_List_INFO_Appearance99.TextVAlignAsString = "Middle"
		Me.lblSashihikiCalc2.Appearance = BIZM_List_INFO_Appearance99
		Me.lblSashihikiCalc2.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblSashihikiCalc2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblSashihikiCalc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
		Me.lblSashihikiCalc2.Location = New System.Drawing.Point(44, 1319)
		Me.lblSashihikiCalc2.Name = "lblSashihikiCalc2"
		Me.lblSashihikiCalc2.Size = New System.Drawing.Size(12, 10)
		Me.lblSashihikiCalc2.TabIndex = 2450
		Me.lblSashihikiCalc2.Text = "－"
		'
		'lblSashihikiCalc1
		'
		Me.lblSashihikiCalc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
		Me.lblSashihikiCalc1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblSashihikiCalc1.IsEllipse = True
		Me.lblSashihikiCalc1.Location = New System.Drawing.Point(32, 1319)
		Me.lblSashihikiCalc1.Name = "lblSashihikiCalc1"
		Me.lblSashihikiCalc1.Size = New System.Drawing.Size(12, 12)
		Me.lblSashihikiCalc1.TabIndex = 2449
		Me.lblSashihikiCalc1.TabStop = False
		Me.lblSashihikiCalc1.Text = "60"
		Me.lblSashihikiCalc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSashihiki
		'
		BIZM_List_INFO_Appearance100.TextVAlignAsString = "Middle"
		Me.lblSashihiki.Appearance = BIZM_List_INFO_Appearance100
		Me.lblSashihiki.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblSashihiki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblSashihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSashihiki.JustifyFull = True
		Me.lblSashihiki.Location = New System.Drawing.Point(22, 1307)
		Me.lblSashihiki.Name = "lblSashihiki"
		Me.lblSashihiki.Size = New System.Drawing.Size(58, 12)
		Me.lblSashihiki.TabIndex = 2448
		Me.lblSashihiki.Text = "差　引"
		'
		'lblKingaku63Calc62
		'
		Me.lblKingaku63Calc62.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
		Me.lblKingaku63Calc62.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblKingaku63Calc62.IsEllipse = True
		Me.lblKingaku63Calc62.Location = New System.Drawing.Point(255, 1280)
		Me.lblKingaku63Calc62.Name = "lblKingaku63Calc62"
		Me.lblKingaku63Calc62.Size = New System.Drawing.Size(16, 16)
		Me.lblKingaku63Calc62.TabIndex = 2447
		Me.lblKingaku63Calc62.TabStop = False
		Me.lblKingaku63Calc62.Text = "60"
		Me.lblKingaku63Calc62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblMikomiNofuGaku
		'
		BIZM_List_INFO_Appearance101.TextVAlignAsString = "Middle"
		Me.lblMikomiNofuGaku.Appearance = BIZM_List_INFO_Appearance101
		Me.lblMikomiNofuGaku.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblMikomiNofuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblMikomiNofuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
		Me.lblMikomiNofuGaku.Location = New System.Drawing.Point(274, 1279)
		Me.lblMikomiNofuGaku.Name = "lblMikomiNofuGaku"
		Me.lblMikomiNofuGaku.Size = New System.Drawing.Size(84, 16)
		Me.lblMikomiNofuGaku.TabIndex = 2446
		Me.lblMikomiNofuGaku.Text = "のうち見込納付額"
		'
		'lblNofusubekiTokubetsuzeigakuCalc7
		'
		Me.lblNofusubekiTokubetsuzeigakuCalc7.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
		Me.lblNofusubekiTokubetsuzeigakuCalc7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNofusubekiTokubetsuzeigakuCalc7.IsEllipse = True
		Me.lblNofusubekiTokubetsuzeigakuCalc7.Location = New System.Drawing.Point(93, 1290)
		Me.lblNofusubekiTokubetsuzeigakuCalc7.Name = "lblNofusubekiTokubetsuzeigakuCalc7"
		Me.lblNofusubekiTokubetsuzeigakuCalc7.Size = New System.Drawing.Size(12, 12)
		Me.lblNofusubekiTokubetsuzeigakuCalc7.TabIndex = 2445
		Me.lblNofusubekiTokubetsuzeigakuCalc7.TabStop = False
		Me.lblNofusubekiTokubetsuzeigakuCalc7.Text = "59"
		Me.lblNofusubekiTokubetsuzeigakuCalc7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblNofusubekiTokubetsuzeigakuCalc5
		'
		Me.lblNofusubekiTokubetsuzeigakuCalc5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
		Me.lblNofusubekiTokubetsuzeigakuCalc5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNofusubekiTokubetsuzeigakuCalc5.IsEllipse = True
		Me.lblNofusubekiTokubetsuzeigakuCalc5.Location = New System.Drawing.Point(72, 1290)
		Me.lblNofusubekiTokubetsuzeigakuCalc5.Name = "lblNofusubekiTokubetsuzeigakuCalc5"
		Me.lblNofusubekiTokubetsuzeigakuCalc5.Size = New System.Drawing.Size(12, 12)
		Me.lblNofusubekiTokubetsuzeigakuCalc5.TabIndex = 2444
		Me.lblNofusubekiTokubetsuzeigakuCalc5.TabStop = False
		Me.lblNofusubekiTokubetsuzeigakuCalc5.Text = "58"
		Me.lblNofusubekiTokubetsuzeigakuCalc5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblNofusubekiTokubetsuzeigakuCalc6
		'
		BIZM_List_INFO_Appearance102.TextHAlignAsString = "Center"
		BIZM_List_INFO_Appearance102.TextVAlignAsString = "Middle"
		Me.lblNofusubekiTokubetsuzeigakuCalc6.Appearance = BIZM_List_INFO_Appearance102
		Me.lblNofusubekiTokubetsuzeigakuCalc6.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblNofusubekiTokubetsuzeigakuCalc6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
		Me.lblNofusubekiTokubetsuzeigakuCalc6.Font = New System.Drawing.Font("ＭＳ ゴシック", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblNofusubekiTokubetsuzeigakuCalc6.Location = New System.Drawing.Point(86, 1292)
		Me.lblNofusubekiTokubetsuzeigakuCalc6.Name = "lblNofusubekiTokubetsuzeigakuCalc6"
		Me.lblNofusubekiTokubetsuzeigakuCalc6.Size = New System.Drawing.Size(4, 10)
		Me.lblNofusubekiTokubetsuzeigakuCalc6.TabIndex = 2443
		Me.lblNofusubekiTokubetsuzeigakuCalc6.Text = "－"
		'
		'lblNofusubekiTokubetsuzeigakuCalc3
		'
		Me.lblNofusubekiTokubetsuzeigakuCalc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
		Me.lblNofusubekiTokubetsuzeigakuCalc3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblNofusubekiTokubetsuzeigakuCalc3.IsEllipse = True
		Me.lblNofusubekiTokubetsuzeigakuCalc3.Location = New System.Drawing.Point(52, 1290)
		Me.lblNofusubekiTokubetsuzeigakuCalc3.Name = "lblNofusubekiTokubetsuzeigakuCalc3"
		Me.lblNofusubekiTokubetsuzeigakuCalc3.Size = New System.Drawing.Size(12, 12)
		Me.lblNofusubekiTokubetsuzeigakuCalc3.TabIndex = 2440
		Me.lblNofusubekiTokubetsuzeigakuCalc3.TabStop = False
		Me.lblNofusubekiTokubetsuzeigakuCalc3.Text = "57"
		Me.lblNofusubekiTokubetsuzeigakuCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblToukiChihohoujin
		'
		BIZM_List_INFO_Appearance103.TextVAlignAsString = "Middle"
		Me.lblToukiChihohoujin.Appearance = BIZM_List_INFO_Appearance103
		Me.lblToukiChihohoujin.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblToukiChihohoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
		Me.lblToukiChihohoujin.JustifyFull = True
		Me.lblToukiChihohoujin.Location = New System.Drawing.Point(4, 1247)
		Me.lblToukiChihohoujin.Name = "lblToukiChihohoujin"
		Me.lblToukiChihohoujin.Size = New System.Drawing.Size(104, 12)
		Me.lblToukiChihohoujin.TabIndex = 2437
		Me.lblToukiChihohoujin.Text = "既に納付の確定した"
		'
		'lblSozeiJoyakuKoujogaku
		'
		BIZM_List_INFO_Appearance104.TextVAlignAsString = "Middle"
		Me.lblSozeiJoyakuKoujogaku.Appearance = BIZM_List_INFO_Appearance104
		Me.lblSozeiJoyakuKoujogaku.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblSozeiJoyakuKoujogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
		Me.lblSozeiJoyakuKoujogaku.JustifyFull = True
		Me.lblSozeiJoyakuKoujogaku.Location = New System.Drawing.Point(254, 1240)
		Me.lblSozeiJoyakuKoujogaku.Name = "lblSozeiJoyakuKoujogaku"
		Me.lblSozeiJoyakuKoujogaku.Size = New System.Drawing.Size(104, 14)
		Me.lblSozeiJoyakuKoujogaku.TabIndex = 2436
		Me.lblSozeiJoyakuKoujogaku.Text = "租税条約の実施に係る"
		'
		'lblKasoukeiriKojogaku
		'
		BIZM_List_INFO_Appearance105.TextVAlignAsString = "Middle"
		Me.lblKasoukeiriKojogaku.Appearance = BIZM_List_INFO_Appearance105
		Me.lblKasoukeiriKojogaku.BackColorInternal = System.Drawing.Color.Transparent
		Me.lblKasoukeiriKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
		Me.lblKasoukeiriKojogaku.JustifyFull = True
		Me.lblKasoukeiriKojogaku.Location = New System.Drawing.Point(4, 1205)
		Me.lblKasoukeiriKojogaku.Name = "lblKasoukeiriKojogaku"
		Me.lblKasoukeiriKojogaku.Size = New System.Drawing.Size(104, 14)
		Me.lblKasoukeiriKojogaku.TabIndex = 2435
		Me.lblKasoukeiriKojogaku.Text = "仮装経理に基づく特別"
		'
		'JalnorexLine89
		'
		Me.JalnorexLine89.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine89.Location = New System.Drawing.Point(136, 1201)
		Me.JalnorexLine89.Name = "JalnorexLine89"
		Me.JalnorexLine89.Size = New System.Drawing.Size(1, 135)
		Me.JalnorexLine89.TabIndex = 2433
		Me.JalnorexLine89.TabStop = False
		'
		'JalnorexLine83
		'
		Me.JalnorexLine83.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine83.Location = New System.Drawing.Point(108, 1201)
		Me.JalnorexLine83.Name = "JalnorexLine83"
		Me.JalnorexLine83.Size = New System.Drawing.Size(1, 135)
		Me.JalnorexLine83.TabIndex = 2432
		Me.JalnorexLine83.TabStop = False
		'
		'lblSashihikiTokubetsuZeiGakuNo
		'
		Me.lblSashihikiTokubetsuZeiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSashihikiTokubetsuZeiGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblSashihikiTokubetsuZeiGakuNo.IsEllipse = True
		Me.lblSashihikiTokubetsuZeiGakuNo.Location = New System.Drawing.Point(364, 1209)
		Me.lblSashihikiTokubetsuZeiGakuNo.Name = "lblSashihikiTokubetsuZeiGakuNo"
		Me.lblSashihikiTokubetsuZeiGakuNo.Size = New System.Drawing.Size(20, 20)
		Me.lblSashihikiTokubetsuZeiGakuNo.TabIndex = 2430
		Me.lblSashihikiTokubetsuZeiGakuNo.TabStop = False
		Me.lblSashihikiTokubetsuZeiGakuNo.Text = "57"
		Me.lblSashihikiTokubetsuZeiGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblTotalChihohoujinNo
		'
		Me.lblTotalChihohoujinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTotalChihohoujinNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblTotalChihohoujinNo.IsEllipse = True
		Me.lblTotalChihohoujinNo.Location = New System.Drawing.Point(364, 1176)
		Me.lblTotalChihohoujinNo.Name = "lblTotalChihohoujinNo"
		Me.lblTotalChihohoujinNo.Size = New System.Drawing.Size(20, 20)
		Me.lblTotalChihohoujinNo.TabIndex = 2430
		Me.lblTotalChihohoujinNo.TabStop = False
		Me.lblTotalChihohoujinNo.Text = "55"
		Me.lblTotalChihohoujinNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'txtShunyuwariZeiritsu
		'
		Me.txtShunyuwariZeiritsu.BackColor = System.Drawing.Color.White
		Me.txtShunyuwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtShunyuwariZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearWithDelete
		Me.txtShunyuwariZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtShunyuwariZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
		Me.txtShunyuwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "", "", "", "")
		Me.txtShunyuwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtShunyuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtShunyuwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "", "", "", "")
		Me.txtShunyuwariZeiritsu.Location = New System.Drawing.Point(322, 1143)
		Me.txtShunyuwariZeiritsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
		Me.txtShunyuwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtShunyuwariZeiritsu.Name = "txtShunyuwariZeiritsu"
		Me.txtShunyuwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtShunyuwariZeiritsu.Size = New System.Drawing.Size(43, 20)
		Me.txtShunyuwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtShunyuwariZeiritsu.TabIndex = 59
		Me.txtShunyuwariZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtShunyuwariZeiritsu.Value = Nothing
		'
		'lblShunyuwariNo
		'
		Me.lblShunyuwariNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShunyuwariNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblShunyuwariNo.IsEllipse = True
	End Sub

End Class
