Imports Jalnorex.Pap05.Framework.Extensions
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Extensions

Partial Public Class frmHtsC20
	Inherits frmHtsTreePageBase


#Region "自動生成されたコード"
	''' <summary>
	''' Windows フォーム デザイナで必要です。
	''' </summary>
	''' <remarks></remarks>
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart4()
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

		With Me.txtShitoHitokuKingaku1
			.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyNull
			.Cursor = System.Windows.Forms.Cursors.IBeam
			.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.DisabledForeColor = System.Drawing.Color.Black
			.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
			.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
			.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
			.Location = New System.Drawing.Point(471, 50)
			.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
			.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
			.Name = "txtShitoHitokuKingaku1"
			.ReadOnly = True
			.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
			.Size = New System.Drawing.Size(133, 21)
			.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.TabIndex = 0
			.TabStop = False
			.Value = Nothing

		End With

		With Me.txtShinkokuKigenEntyoShobunUmu
			.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
			.HighlightText = True
			.Location = New System.Drawing.Point(763, 1000)
			.MaxLength = 2
			.Name = "txtShinkokuKigenEntyoShobunUmu"
			.ReadOnly = True
			.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
			.Size = New System.Drawing.Size(40, 21)
			.TabIndex = 99
			.TabStop = False
			.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
			.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle

		End With

		With Me.txtHojinShinkokuShurui
			.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
			.HighlightText = True
			.Location = New System.Drawing.Point(759, 893)
			.MaxLength = 4
			.Name = "txtHojinShinkokuShurui"
			.ReadOnly = True
			.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
			.Size = New System.Drawing.Size(48, 21)
			.TabIndex = 93
			.TabStop = False
			.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
			.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle

		End With

		Appearance1.TextHAlignAsString = "Center"
		Appearance1.TextVAlignAsString = "Middle"
		Me.lblHito1.Appearance = Appearance1
		Me.lblHito1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHito1.Location = New System.Drawing.Point(693, 774)
		Me.lblHito1.Name = "lblHito1"
		Me.lblHito1.Size = New System.Drawing.Size(18, 15)
		Me.lblHito1.TabIndex = 2014
		Me.lblHito1.Text = "人"

		Appearance2.TextHAlignAsString = "Center"
		Appearance2.TextVAlignAsString = "Middle"
		Me.lblHito2.Appearance = Appearance2
		Me.lblHito2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHito2.Location = New System.Drawing.Point(804, 774)
		Me.lblHito2.Name = "lblHito2"
		Me.lblHito2.Size = New System.Drawing.Size(18, 15)
		Me.lblHito2.TabIndex = 2013
		Me.lblHito2.Text = "人"

		With Me.txtCalcKikanTo
			.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
			.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.DropDownCalendar.HeaderFormat = "ggg e年 M月"
			.DropDownCalendar.Size = New System.Drawing.Size(186, 189)
			.DropDownCalendar.UseHeaderFormat = True
			.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
			.ImeMode = System.Windows.Forms.ImeMode.Disable
			.Location = New System.Drawing.Point(521, 1016)
			.Name = "txtCalcKikanTo"
			.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
			.ReadOnly = True
			.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
			.Size = New System.Drawing.Size(144, 20)
			.TabIndex = 98
			.TabStop = False
			.Value = Nothing

		End With

		With Me.txtCalcKikanFrom
			.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
			.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.DropDownCalendar.HeaderFormat = "ggg e年 M月"
			.DropDownCalendar.Size = New System.Drawing.Size(186, 189)
			.DropDownCalendar.UseHeaderFormat = True
			.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
			.ImeMode = System.Windows.Forms.ImeMode.Disable
			.Location = New System.Drawing.Point(521, 993)
			.Name = "txtCalcKikanFrom"
			.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
			.ReadOnly = True
			.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
			.Size = New System.Drawing.Size(144, 20)
			.TabIndex = 97
			.TabStop = False
			.Value = Nothing

		End With

		With Me.txtNofuToukiKintoWarigaku1
			.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
			.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyNull
			.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
			.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
			.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
			.Location = New System.Drawing.Point(682, 565)
			.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
			.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
			.Name = "txtNofuToukiKintoWarigaku1"
			.ReadOnly = True
			.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
			.Size = New System.Drawing.Size(137, 18)
			.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.TabIndex = 33
			.TabStop = False
			.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
			.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
			.Value = Nothing

		End With

		With Me.txtNofuToukiHojinzeiWarigaku1
			.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
			.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyNull
			.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
			.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
			.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
			.Location = New System.Drawing.Point(682, 432)
			.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
			.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
			.Name = "txtNofuToukiHojinzeiWarigaku1"
			.ReadOnly = True
			.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
			.Size = New System.Drawing.Size(137, 18)
			.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.TabIndex = 26
			.TabStop = False
			.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
			.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
			.Value = Nothing

		End With

		Appearance3.TextVAlignAsString = "Middle"
		Me.lblKouzaBango.Appearance = Appearance3
		Me.lblKouzaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKouzaBango.JustifyPaddingLeft = 1
		Me.lblKouzaBango.JustifyPaddingRight = 1
		Me.lblKouzaBango.Location = New System.Drawing.Point(488, 1066)
		Me.lblKouzaBango.Name = "lblKouzaBango"
		Me.lblKouzaBango.Size = New System.Drawing.Size(136, 21)
		Me.lblKouzaBango.TabIndex = 2007
		Me.lblKouzaBango.Text = "口座番号( 　　 )"

		Appearance4.TextHAlignAsString = "Center"
		Appearance4.TextVAlignAsString = "Middle"
		Me.lblShiteiToshiShinkokuKeisan1.Appearance = Appearance4
		Me.lblShiteiToshiShinkokuKeisan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShiteiToshiShinkokuKeisan1.Location = New System.Drawing.Point(5, 879)
		Me.lblShiteiToshiShinkokuKeisan1.Name = "lblShiteiToshiShinkokuKeisan1"
		Me.lblShiteiToshiShinkokuKeisan1.Size = New System.Drawing.Size(13, 261)
		Me.lblShiteiToshiShinkokuKeisan1.TabIndex = 1888
		Me.lblShiteiToshiShinkokuKeisan1.Text = "指" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "都" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "市" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "申" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "告" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "す" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)

		With Me.txtTyoshuYuyoZeigaku
			.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
			.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyNull
			.Cursor = System.Windows.Forms.Cursors.IBeam
			.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
			.DisabledForeColor = System.Drawing.Color.Black
			.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
			.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
			.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
			.Location = New System.Drawing.Point(679, 1133)
			.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
			.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
			.Name = "txtTyoshuYuyoZeigaku"
			.ReadOnly = True
			.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
			.Size = New System.Drawing.Size(137, 21)
			.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.TabIndex = 105
			.TabStop = False
			.Value = Nothing

		End With

		Appearance5.TextHAlignAsString = "Center"
		Appearance5.TextVAlignAsString = "Middle"
		Me.lblTyoshuYuyoZeigaku.Appearance = Appearance5
		Me.lblTyoshuYuyoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTyoshuYuyoZeigaku.JustifyFull = True
		Me.lblTyoshuYuyoZeigaku.JustifyPaddingLeft = 1
		Me.lblTyoshuYuyoZeigaku.JustifyPaddingRight = 1
		Me.lblTyoshuYuyoZeigaku.Location = New System.Drawing.Point(379, 1133)
		Me.lblTyoshuYuyoZeigaku.Name = "lblTyoshuYuyoZeigaku"
		Me.lblTyoshuYuyoZeigaku.Size = New System.Drawing.Size(293, 24)
		Me.lblTyoshuYuyoZeigaku.TabIndex = 2003
		Me.lblTyoshuYuyoZeigaku.Text = "法第15条の4の徴収猶予を受けようとする税額"

		Appearance6.TextHAlignAsString = "Center"
		Appearance6.TextVAlignAsString = "Middle"
		Me.lblKanpuSeikyuZeigaku.Appearance = Appearance6
		Me.lblKanpuSeikyuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKanpuSeikyuZeigaku.JustifyFull = True
		Me.lblKanpuSeikyuZeigaku.JustifyPaddingLeft = 50
		Me.lblKanpuSeikyuZeigaku.JustifyPaddingRight = 50
		Me.lblKanpuSeikyuZeigaku.Location = New System.Drawing.Point(379, 1093)
		Me.lblKanpuSeikyuZeigaku.Name = "lblKanpuSeikyuZeigaku"
		Me.lblKanpuSeikyuZeigaku.Size = New System.Drawing.Size(293, 33)
		Me.lblKanpuSeikyuZeigaku.TabIndex = 2002
		Me.lblKanpuSeikyuZeigaku.Text = "還付請求税額"

		Me.JalnorexLine112.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalLine
		Me.JalnorexLine112.Location = New System.Drawing.Point(673, 1088)
		Me.JalnorexLine112.Name = "JalnorexLine112"
		Me.JalnorexLine112.Size = New System.Drawing.Size(1, 70)
		Me.JalnorexLine112.TabIndex = 2001
		Me.JalnorexLine112.TabStop = False

		Appearance7.TextHAlignAsString = "Center"
		Appearance7.TextVAlignAsString = "Middle"
		Me.YenLabel4.Appearance = Appearance7
		Me.YenLabel4.AutoSize = True
		Me.YenLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.YenLabel4.Location = New System.Drawing.Point(807, 1091)
		Me.YenLabel4.Name = "lblEn4"
		Me.YenLabel4.Size = New System.Drawing.Size(17, 14)
		Me.YenLabel4.TabIndex = 2000
		Me.YenLabel4.Text = "円"

		Appearance8.TextVAlignAsString = "Top"
		Me.lblHojinShinkokuShurui2.Appearance = Appearance8
		Me.lblHojinShinkokuShurui2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHojinShinkokuShurui2.JustifyPaddingLeft = 1
		Me.lblHojinShinkokuShurui2.JustifyPaddingRight = 1
		Me.lblHojinShinkokuShurui2.Location = New System.Drawing.Point(668, 905)
		Me.lblHojinShinkokuShurui2.Name = "lblHojinShinkokuShurui2"
		Me.lblHojinShinkokuShurui2.Size = New System.Drawing.Size(77, 15)
		Me.lblHojinShinkokuShurui2.TabIndex = 1999
		Me.lblHojinShinkokuShurui2.Text = "書の種類"

		Appearance9.TextHAlignAsString = "Center"
		Appearance9.TextVAlignAsString = "Bottom"
		Me.lblHojinShinkokuShurui1.Appearance = Appearance9
		Me.lblHojinShinkokuShurui1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHojinShinkokuShurui1.JustifyFull = True
		Me.lblHojinShinkokuShurui1.JustifyPaddingLeft = 1
		Me.lblHojinShinkokuShurui1.JustifyPaddingRight = 1
		Me.lblHojinShinkokuShurui1.Location = New System.Drawing.Point(668, 889)
		Me.lblHojinShinkokuShurui1.Name = "lblHojinShinkokuShurui1"
		Me.lblHojinShinkokuShurui1.Size = New System.Drawing.Size(77, 15)
		Me.lblHojinShinkokuShurui1.TabIndex = 1998
		Me.lblHojinShinkokuShurui1.Text = "法人税の申告"

		Appearance10.TextHAlignAsString = "Center"
		Appearance10.TextVAlignAsString = "Middle"
		Me.lblKanpuKinyukikan3.Appearance = Appearance10
		Me.lblKanpuKinyukikan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKanpuKinyukikan3.JustifyFull = True
		Me.lblKanpuKinyukikan3.JustifyPaddingLeft = 1
		Me.lblKanpuKinyukikan3.JustifyPaddingRight = 1
		Me.lblKanpuKinyukikan3.Location = New System.Drawing.Point(379, 1071)
		Me.lblKanpuKinyukikan3.Name = "lblKanpuKinyukikan3"
		Me.lblKanpuKinyukikan3.Size = New System.Drawing.Size(100, 17)
		Me.lblKanpuKinyukikan3.TabIndex = 1993
		Me.lblKanpuKinyukikan3.Text = "及び支払方法"

		Appearance11.TextHAlignAsString = "Center"
		Appearance11.TextVAlignAsString = "Middle"
		Me.lblKanpuKinyukikan2.Appearance = Appearance11
		Me.lblKanpuKinyukikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKanpuKinyukikan2.JustifyFull = True
		Me.lblKanpuKinyukikan2.JustifyPaddingLeft = 1
		Me.lblKanpuKinyukikan2.JustifyPaddingRight = 1
		Me.lblKanpuKinyukikan2.Location = New System.Drawing.Point(379, 1057)
		Me.lblKanpuKinyukikan2.Name = "lblKanpuKinyukikan2"
		Me.lblKanpuKinyukikan2.Size = New System.Drawing.Size(100, 17)
		Me.lblKanpuKinyukikan2.TabIndex = 1992
		Me.lblKanpuKinyukikan2.Text = "とする金融機関"

		Appearance12.TextHAlignAsString = "Center"
		Appearance12.TextVAlignAsString = "Middle"
		Me.lblKanpuKinyukikan1.Appearance = Appearance12
		Me.lblKanpuKinyukikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKanpuKinyukikan1.JustifyFull = True
		Me.lblKanpuKinyukikan1.JustifyPaddingLeft = 1
		Me.lblKanpuKinyukikan1.JustifyPaddingRight = 1
		Me.lblKanpuKinyukikan1.Location = New System.Drawing.Point(379, 1043)
		Me.lblKanpuKinyukikan1.Name = "lblKanpuKinyukikan1"
		Me.lblKanpuKinyukikan1.Size = New System.Drawing.Size(100, 17)
		Me.lblKanpuKinyukikan1.TabIndex = 1991
		Me.lblKanpuKinyukikan1.Text = "還付を受けよう"

		Me.JalnorexLine111.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonLine
		Me.JalnorexLine111.Location = New System.Drawing.Point(378, 1128)
		Me.JalnorexLine111.Name = "JalnorexLine111"
		Me.JalnorexLine111.Size = New System.Drawing.Size(444, 1)
		Me.JalnorexLine111.TabIndex = 1990
		Me.JalnorexLine111.TabStop = False

		Me.JalnorexLine109.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonLine
		Me.JalnorexLine109.Location = New System.Drawing.Point(378, 1088)
		Me.JalnorexLine109.Name = "JalnorexLine109"
		Me.JalnorexLine109.Size = New System.Drawing.Size(444, 1)
		Me.JalnorexLine109.TabIndex = 1989
		Me.JalnorexLine109.TabStop = False

		Me.JalnorexLine110.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.JalnorexLine110.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonLine
		Me.JalnorexLine110.LineWidth = 2
		Me.JalnorexLine110.Location = New System.Drawing.Point(2, 1157)
		Me.JalnorexLine110.Name = "JalnorexLine110"
		Me.JalnorexLine110.Size = New System.Drawing.Size(822, 2)
		Me.JalnorexLine110.TabIndex = 1988
		Me.JalnorexLine110.TabStop = False

		With Me.txtKintoWarigaku8
			.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
			.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
			.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyNull
			.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
			.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
			.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
			.Location = New System.Drawing.Point(293, 1132)
			.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
			.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
			.Name = "txtKintoWarigaku8"
			.ReadOnly = True
			.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
			.Size = New System.Drawing.Size(78, 21)
			.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.TabIndex = 89
			.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
			.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
			.Value = Nothing

		End With

		With Me.txtJugyoinsu8
			.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
			.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyNull
			.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
			.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
			.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
			.Location = New System.Drawing.Point(194, 1132)
			.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
			.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
			.Name = "txtJugyoinsu8"
			.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
			.Size = New System.Drawing.Size(72, 21)
			.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.TabIndex = 88
			.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
			.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
			.Value = Nothing

		End With

		With Me.txtGetsusu8
			.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
			.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyNull
			.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
			.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
			.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
			.Location = New System.Drawing.Point(159, 1132)
			.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
			.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
			.Name = "txtGetsusu8"
			.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
			.Size = New System.Drawing.Size(21, 21)
			.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.TabIndex = 87
			.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
			.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
			.Value = Nothing

		End With

		With Me.txtKuCode8
			.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
			.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
			.HighlightText = True
			.ImeMode = System.Windows.Forms.ImeMode.Disable
			.Location = New System.Drawing.Point(118, 1132)
			.MaxLength = 2
			.Name = "txtKuCode8"

		End With

	End Sub

#End Region


End Class
