Imports Jalnorex.Pap05.Framework.UI

Partial Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
		Me.txtHeadZenKimatsuShihonKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtHeadZenKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtHeadZenKimatsuShihonKingaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtHeadZenKimatsuShihonKingaku2.Location = New System.Drawing.Point(208, 36)
		Me.txtHeadZenKimatsuShihonKingaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtHeadZenKimatsuShihonKingaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtHeadZenKimatsuShihonKingaku2.Name = "txtHeadZenKimatsuShihonKingaku2"
		Me.txtHeadZenKimatsuShihonKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtHeadZenKimatsuShihonKingaku2.Size = New System.Drawing.Size(137, 21)
		Me.txtHeadZenKimatsuShihonKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtHeadZenKimatsuShihonKingaku2.TabIndex = 17
		Me.txtHeadZenKimatsuShihonKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtHeadZenKimatsuShihonKingaku2.Value = Nothing
		'
		'pnlHeadOld
		'
		Me.pnlHeadOld.Controls.Add(Me.JalnorexLine89)
		Me.pnlHeadOld.Controls.Add(Me.JalnorexLine88)
		Me.pnlHeadOld.Controls.Add(Me.JalnorexLine87)
		Me.pnlHeadOld.Controls.Add(Me.JalnorexLine86)
		Me.pnlHeadOld.Controls.Add(Me.JalnorexLine85)
		Me.pnlHeadOld.Controls.Add(Me.JalnorexLine19)
		Me.pnlHeadOld.Controls.Add(Me.JalnorexLine18)
		Me.pnlHeadOld.Controls.Add(Me.lblKimatsuShihonKingaku1)
		Me.pnlHeadOld.Controls.Add(Me.lblKimatsuShihonKingaku2)
		Me.pnlHeadOld.Controls.Add(Me.lblShihonShutsushiKingaku1)
		Me.pnlHeadOld.Controls.Add(Me.lblShihonShutsushiKingaku2)
		Me.pnlHeadOld.Controls.Add(Me.lblShihonTsumitateKingaku1)
		Me.pnlHeadOld.Controls.Add(Me.lblKimatsuShihonGokei)
		Me.pnlHeadOld.Controls.Add(Me.txtShihonShutsushiKingaku1)
		Me.pnlHeadOld.Controls.Add(Me.txtShihonShutsushiKingaku2)
		Me.pnlHeadOld.Controls.Add(Me.txtShihonTsumitateKingaku)
		Me.pnlHeadOld.Controls.Add(Me.txtKimatsuShihonGokei)
		Me.pnlHeadOld.Location = New System.Drawing.Point(452, 95)
		Me.pnlHeadOld.Name = "pnlHeadOld"
		Me.pnlHeadOld.Size = New System.Drawing.Size(372, 112)
		Me.pnlHeadOld.TabIndex = 13
		Me.pnlHeadOld.TabStop = True
		'
		'JalnorexLine89
		'
		Me.JalnorexLine89.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
		Me.JalnorexLine89.Location = New System.Drawing.Point(29, 83)
		Me.JalnorexLine89.Name = "JalnorexLine89"
		Me.JalnorexLine89.Size = New System.Drawing.Size(343, 1)
		Me.JalnorexLine89.TabIndex = 1929
		Me.JalnorexLine89.TabStop = False
		'
		'JalnorexLine88
		'
		Me.JalnorexLine88.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
		Me.JalnorexLine88.Location = New System.Drawing.Point(0, 111)
		Me.JalnorexLine88.Name = "JalnorexLine88"
		Me.JalnorexLine88.Size = New System.Drawing.Size(372, 1)
		Me.JalnorexLine88.TabIndex = 1928
		Me.JalnorexLine88.TabStop = False
		'
		'JalnorexLine87
		'
		Me.JalnorexLine87.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
		Me.JalnorexLine87.Location = New System.Drawing.Point(0, 0)
		Me.JalnorexLine87.Name = "JalnorexLine87"
		Me.JalnorexLine87.Size = New System.Drawing.Size(372, 1)
		Me.JalnorexLine87.TabIndex = 1927
		Me.JalnorexLine87.TabStop = False
		'
		'JalnorexLine86
		'
		Me.JalnorexLine86.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
		Me.JalnorexLine86.Location = New System.Drawing.Point(29, 55)
		Me.JalnorexLine86.Name = "JalnorexLine86"
		Me.JalnorexLine86.Size = New System.Drawing.Size(343, 1)
		Me.JalnorexLine86.TabIndex = 1926
		Me.JalnorexLine86.TabStop = False
		'
		'JalnorexLine85
		'
		Me.JalnorexLine85.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine85.Location = New System.Drawing.Point(188, 0)
		Me.JalnorexLine85.Name = "JalnorexLine85"
		Me.JalnorexLine85.Size = New System.Drawing.Size(1, 112)
		Me.JalnorexLine85.TabIndex = 1924
		Me.JalnorexLine85.TabStop = False
		'
		'JalnorexLine19
		'
		Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine19.Location = New System.Drawing.Point(28, 0)
		Me.JalnorexLine19.Name = "JalnorexLine19"
		Me.JalnorexLine19.Size = New System.Drawing.Size(1, 112)
		Me.JalnorexLine19.TabIndex = 1923
		Me.JalnorexLine19.TabStop = False
		'
		'JalnorexLine18
		'
		Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine18.Location = New System.Drawing.Point(0, 0)
		Me.JalnorexLine18.Name = "JalnorexLine18"
		Me.JalnorexLine18.Size = New System.Drawing.Size(1, 112)
		Me.JalnorexLine18.TabIndex = 1922
		Me.JalnorexLine18.TabStop = False
		'
		'lblKimatsuShihonKingaku1
		'
		Me.lblKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKimatsuShihonKingaku1.Location = New System.Drawing.Point(0, 16)
		Me.lblKimatsuShihonKingaku1.Name = "lblKimatsuShihonKingaku1"
		Me.lblKimatsuShihonKingaku1.Size = New System.Drawing.Size(13, 72)
		Me.lblKimatsuShihonKingaku1.TabIndex = 1922
		Me.lblKimatsuShihonKingaku1.Text = "前期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "末" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "在" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の"
		'
		'lblKimatsuShihonKingaku2
		'
		Me.lblKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKimatsuShihonKingaku2.Location = New System.Drawing.Point(14, 17)
		Me.lblKimatsuShihonKingaku2.Name = "lblKimatsuShihonKingaku2"
		Me.lblKimatsuShihonKingaku2.Size = New System.Drawing.Size(13, 72)
		Me.lblKimatsuShihonKingaku2.TabIndex = 1923
		Me.lblKimatsuShihonKingaku2.Text = "資" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
		'
		'lblShihonShutsushiKingaku1
		'
		Appearance1.TextVAlignAsString = "Middle"
		Me.lblShihonShutsushiKingaku1.Appearance = Appearance1
		Me.lblShihonShutsushiKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShihonShutsushiKingaku1.JustifyFull = True
		Me.lblShihonShutsushiKingaku1.JustifyPaddingLeft = 10
		Me.lblShihonShutsushiKingaku1.JustifyPaddingRight = 10
		Me.lblShihonShutsushiKingaku1.Location = New System.Drawing.Point(27, 10)
		Me.lblShihonShutsushiKingaku1.Name = "lblShihonShutsushiKingaku1"
		Me.lblShihonShutsushiKingaku1.Size = New System.Drawing.Size(159, 12)
		Me.lblShihonShutsushiKingaku1.TabIndex = 1920
		Me.lblShihonShutsushiKingaku1.Text = "資本の金額"
		'
		'lblShihonShutsushiKingaku2
		'
		Appearance2.TextVAlignAsString = "Middle"
		Me.lblShihonShutsushiKingaku2.Appearance = Appearance2
		Me.lblShihonShutsushiKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShihonShutsushiKingaku2.JustifyFull = True
		Me.lblShihonShutsushiKingaku2.JustifyPaddingLeft = 10
		Me.lblShihonShutsushiKingaku2.JustifyPaddingRight = 10
		Me.lblShihonShutsushiKingaku2.Location = New System.Drawing.Point(27, 34)
		Me.lblShihonShutsushiKingaku2.Name = "lblShihonShutsushiKingaku2"
		Me.lblShihonShutsushiKingaku2.Size = New System.Drawing.Size(159, 12)
		Me.lblShihonShutsushiKingaku2.TabIndex = 1927
		Me.lblShihonShutsushiKingaku2.Text = "又は出資金額"
		'
		'lblShihonTsumitateKingaku1
		'
		Appearance3.TextVAlignAsString = "Middle"
		Me.lblShihonTsumitateKingaku1.Appearance = Appearance3
		Me.lblShihonTsumitateKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShihonTsumitateKingaku1.JustifyFull = True
		Me.lblShihonTsumitateKingaku1.JustifyPaddingLeft = 10
		Me.lblShihonTsumitateKingaku1.JustifyPaddingRight = 10
		Me.lblShihonTsumitateKingaku1.Location = New System.Drawing.Point(27, 63)
		Me.lblShihonTsumitateKingaku1.Name = "lblShihonTsumitateKingaku1"
		Me.lblShihonTsumitateKingaku1.Size = New System.Drawing.Size(159, 12)
		Me.lblShihonTsumitateKingaku1.TabIndex = 1928
		Me.lblShihonTsumitateKingaku1.Text = "資本積立金額"
		'
		'lblKimatsuShihonGokei
		'
		Appearance4.TextVAlignAsString = "Middle"
		Me.lblKimatsuShihonGokei.Appearance = Appearance4
		Me.lblKimatsuShihonGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKimatsuShihonGokei.JustifyFull = True
		Me.lblKimatsuShihonGokei.JustifyPaddingLeft = 10
		Me.lblKimatsuShihonGokei.JustifyPaddingRight = 10
		Me.lblKimatsuShihonGokei.Location = New System.Drawing.Point(29, 84)
		Me.lblKimatsuShihonGokei.Name = "lblKimatsuShihonGokei"
		Me.lblKimatsuShihonGokei.Size = New System.Drawing.Size(159, 23)
		Me.lblKimatsuShihonGokei.TabIndex = 1931
		Me.lblKimatsuShihonGokei.Text = "合計額"
		'
		'txtShihonShutsushiKingaku1
		'
		Me.txtShihonShutsushiKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
		Me.txtShihonShutsushiKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtShihonShutsushiKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNothing
		Me.txtShihonShutsushiKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtShihonShutsushiKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtShihonShutsushiKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtShihonShutsushiKingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtShihonShutsushiKingaku1.Location = New System.Drawing.Point(208, 6)
		Me.txtShihonShutsushiKingaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtShihonShutsushiKingaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtShihonShutsushiKingaku1.Name = "txtShihonShutsushiKingaku1"
		Me.txtShihonShutsushiKingaku1.ReadOnly = True
		Me.txtShihonShutsushiKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtShihonShutsushiKingaku1.Size = New System.Drawing.Size(136, 20)
		Me.txtShihonShutsushiKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtShihonShutsushiKingaku1.TabIndex = 1
		Me.txtShihonShutsushiKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtShihonShutsushiKingaku1.Value = Nothing
		'
		'txtShihonShutsushiKingaku2
		'
		Me.txtShihonShutsushiKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtShihonShutsushiKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNothing
		Me.txtShihonShutsushiKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtShihonShutsushiKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtShihonShutsushiKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtShihonShutsushiKingaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtShihonShutsushiKingaku2.Location = New System.Drawing.Point(208, 30)
		Me.txtShihonShutsushiKingaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtShihonShutsushiKingaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtShihonShutsushiKingaku2.Name = "txtShihonShutsushiKingaku2"
		Me.txtShihonShutsushiKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtShihonShutsushiKingaku2.Size = New System.Drawing.Size(137, 21)
		Me.txtShihonShutsushiKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtShihonShutsushiKingaku2.TabIndex = 2
		Me.txtShihonShutsushiKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtShihonShutsushiKingaku2.Value = Nothing
		'
		'txtShihonTsumitateKingaku
		'
		Me.txtShihonTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtShihonTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNothing
		Me.txtShihonTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtShihonTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtShihonTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtShihonTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
		Me.txtShihonTsumitateKingaku.Location = New System.Drawing.Point(208, 59)
		Me.txtShihonTsumitateKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtShihonTsumitateKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtShihonTsumitateKingaku.Name = "txtShihonTsumitateKingaku"
		Me.txtShihonTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtShihonTsumitateKingaku.Size = New System.Drawing.Size(137, 21)
		Me.txtShihonTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtShihonTsumitateKingaku.TabIndex = 3
		Me.txtShihonTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtShihonTsumitateKingaku.Value = Nothing
		'
		'txtKimatsuShihonGokei
		'
		Me.txtKimatsuShihonGokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKimatsuShihonGokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKimatsuShihonGokei.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNothing
		Me.txtKimatsuShihonGokei.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtKimatsuShihonGokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKimatsuShihonGokei.DisabledForeColor = System.Drawing.Color.Black
		Me.txtKimatsuShihonGokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
		Me.txtKimatsuShihonGokei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtKimatsuShihonGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKimatsuShihonGokei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
		Me.txtKimatsuShihonGokei.Location = New System.Drawing.Point(208, 87)
		Me.txtKimatsuShihonGokei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtKimatsuShihonGokei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtKimatsuShihonGokei.Name = "txtKimatsuShihonGokei"
		Me.txtKimatsuShihonGokei.ReadOnly = True
		Me.txtKimatsuShihonGokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtKimatsuShihonGokei.Size = New System.Drawing.Size(137, 21)
		Me.txtKimatsuShihonGokei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtKimatsuShihonGokei.TabIndex = 2500
		Me.txtKimatsuShihonGokei.TabStop = False
		Me.txtKimatsuShihonGokei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtKimatsuShihonGokei.Value = Nothing
		'
		'txtShozaichi1
		'
		Me.txtShozaichi1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtShozaichi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtShozaichi1.HighlightText = True
		Me.txtShozaichi1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtShozaichi1.Location = New System.Drawing.Point(56, 68)
		Me.txtShozaichi1.MaxLength = 48
		Me.txtShozaichi1.Name = "txtShozaichi1"
		Me.txtShozaichi1.ReadOnly = True
		Me.txtShozaichi1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtShozaichi1.Size = New System.Drawing.Size(392, 21)
		Me.txtShozaichi1.TabIndex = 7
		Me.txtShozaichi1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'
		'lblYen1
		'
		Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblYen1.Location = New System.Drawing.Point(803, 101)
		Me.lblYen1.Name = "lblYen1"
		Me.lblYen1.Size = New System.Drawing.Size(16, 16)
		Me.lblYen1.TabIndex = 2027
		Me.lblYen1.Text = "円"
		'
		'txtShozaichi2
		'
		Me.txtShozaichi2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtShozaichi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtShozaichi2.HighlightText = True
		Me.txtShozaichi2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtShozaichi2.Location = New System.Drawing.Point(56, 92)
		Me.txtShozaichi2.MaxLength = 48
		Me.txtShozaichi2.Name = "txtShozaichi2"
		Me.txtShozaichi2.ReadOnly = True
		Me.txtShozaichi2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtShozaichi2.Size = New System.Drawing.Size(392, 21)
		Me.txtShozaichi2.TabIndex = 8
		Me.txtShozaichi2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'
		'JalnorexLine141
		'
		Me.JalnorexLine141.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
		Me.JalnorexLine141.Location = New System.Drawing.Point(480, 179)
		Me.JalnorexLine141.Name = "JalnorexLine141"
		Me.JalnorexLine141.Size = New System.Drawing.Size(344, 1)
		Me.JalnorexLine141.TabIndex = 1926
		Me.JalnorexLine141.TabStop = False
		'
		'JalnorexLine140
		'
		Me.JalnorexLine140.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
		Me.JalnorexLine140.Location = New System.Drawing.Point(481, 151)
		Me.JalnorexLine140.Name = "JalnorexLine140"
		Me.JalnorexLine140.Size = New System.Drawing.Size(343, 1)
		Me.JalnorexLine140.TabIndex = 1925
		Me.JalnorexLine140.TabStop = False
		'
		'JalnorexLine139
		'
		Me.JalnorexLine139.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine139.Location = New System.Drawing.Point(640, 96)
		Me.JalnorexLine139.Name = "JalnorexLine139"
		Me.JalnorexLine139.Size = New System.Drawing.Size(1, 112)
		Me.JalnorexLine139.TabIndex = 1924
		Me.JalnorexLine139.TabStop = False
		'
		'JalnorexLine138
		'
		Me.JalnorexLine138.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine138.Location = New System.Drawing.Point(480, 96)
		Me.JalnorexLine138.Name = "JalnorexLine138"
		Me.JalnorexLine138.Size = New System.Drawing.Size(1, 112)
		Me.JalnorexLine138.TabIndex = 1921
		Me.JalnorexLine138.TabStop = False
		'
		'txtJugyoShumoku
		'
		Me.txtJugyoShumoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtJugyoShumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtJugyoShumoku.HighlightText = True
		Me.txtJugyoShumoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtJugyoShumoku.Location = New System.Drawing.Point(590, 68)
		Me.txtJugyoShumoku.MaxLength = 32
		Me.txtJugyoShumoku.Name = "txtJugyoShumoku"
		Me.txtJugyoShumoku.ReadOnly = True
		Me.txtJugyoShumoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtJugyoShumoku.Size = New System.Drawing.Size(229, 21)
		Me.txtJugyoShumoku.TabIndex = 16
		Me.txtJugyoShumoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'
		'lblJugyoShumoku
		'
		Appearance5.TextHAlignAsString = "Center"
		Appearance5.TextVAlignAsString = "Bottom"
		Me.lblJugyoShumoku.Appearance = Appearance5
		Me.lblJugyoShumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblJugyoShumoku.JustifyFull = True
		Me.lblJugyoShumoku.JustifyPaddingLeft = 1
		Me.lblJugyoShumoku.JustifyPaddingRight = 1
		Me.lblJugyoShumoku.Location = New System.Drawing.Point(452, 72)
		Me.lblJugyoShumoku.Name = "lblJugyoShumoku"
		Me.lblJugyoShumoku.Size = New System.Drawing.Size(132, 16)
		Me.lblJugyoShumoku.TabIndex = 1915
		Me.lblJugyoShumoku.Text = "事業種目"
		'
		'JalnorexLine135
		'
		Me.JalnorexLine135.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine135.Location = New System.Drawing.Point(587, 59)
		Me.JalnorexLine135.Name = "JalnorexLine135"
		Me.JalnorexLine135.Size = New System.Drawing.Size(1, 36)
		Me.JalnorexLine135.TabIndex = 1910
		Me.JalnorexLine135.TabStop = False
		'
		'JalnorexLine134
		'
		Me.JalnorexLine134.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
		Me.JalnorexLine134.Location = New System.Drawing.Point(601, 1)
		Me.JalnorexLine134.Name = "JalnorexLine134"
		Me.JalnorexLine134.Size = New System.Drawing.Size(1, 58)
		Me.JalnorexLine134.TabIndex = 1907
		Me.JalnorexLine134.TabStop = False
		'
		'lblShinkokuYear
		'
		Appearance6.TextHAlignAsString = "Center"
		Appearance6.TextVAlignAsString = "Middle"
		Me.lblShinkokuYear.Appearance = Appearance6
		Me.lblShinkokuYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShinkokuYear.JustifyPaddingLeft = 10
		Me.lblShinkokuYear.JustifyPaddingRight = 10
		Me.lblShinkokuYear.Location = New System.Drawing.Point(756, 29)
		Me.lblShinkokuYear.Name = "lblShinkokuYear"
		Me.lblShinkokuYear.Size = New System.Drawing.Size(13, 14)
		Me.lblShinkokuYear.TabIndex = 1906
		Me.lblShinkokuYear.Text = "年"
		'
		'lblShinkokuMonth
		'
		Appearance7.TextHAlignAsString = "Center"
		Appearance7.TextVAlignAsString = "Middle"
		Me.lblShinkokuMonth.Appearance = Appearance7
		Me.lblShinkokuMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShinkokuMonth.JustifyPaddingLeft = 10
		Me.lblShinkokuMonth.JustifyPaddingRight = 10
		Me.lblShinkokuMonth.Location = New System.Drawing.Point(784, 29)
		Me.lblShinkokuMonth.Name = "lblShinkokuMonth"
		Me.lblShinkokuMonth.Size = New System.Drawing.Size(13, 14)
		Me.lblShinkokuMonth.TabIndex = 1904
		Me.lblShinkokuMonth.Text = "月"
		'
		'lblShinkokuDay
		'
		Appearance8.TextHAlignAsString = "Center"
		Appearance8.TextVAlignAsString = "Middle"
		Me.lblShinkokuDay.Appearance = Appearance8
		Me.lblShinkokuDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShinkokuDay.JustifyPaddingLeft = 10
		Me.lblShinkokuDay.JustifyPaddingRight = 10
		Me.lblShinkokuDay.Location = New System.Drawing.Point(811, 29)
		Me.lblShinkokuDay.Name = "lblShinkokuDay"
		Me.lblShinkokuDay.Size = New System.Drawing.Size(13, 14)
		Me.lblShinkokuDay.TabIndex = 1902
		Me.lblShinkokuDay.Text = "日"
		'
		'JalnorexLine130
		'
		Me.JalnorexLine130.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
		Me.JalnorexLine130.Location = New System.Drawing.Point(601, 25)
		Me.JalnorexLine130.Name = "JalnorexLine130"
		Me.JalnorexLine130.Size = New System.Drawing.Size(223, 1)
		Me.JalnorexLine130.TabIndex = 1900
		Me.JalnorexLine130.TabStop = False
		'
		'lblShinkokuYMD
		'
		Appearance9.TextHAlignAsString = "Center"
		Appearance9.TextVAlignAsString = "Middle"
		Me.lblShinkokuYMD.Appearance = Appearance9
		Me.lblShinkokuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShinkokuYMD.JustifyFull = True
		Me.lblShinkokuYMD.JustifyPaddingLeft = 5
		Me.lblShinkokuYMD.JustifyPaddingRight = 5
		Me.lblShinkokuYMD.Location = New System.Drawing.Point(747, 8)
		Me.lblShinkokuYMD.Name = "lblShinkokuYMD"
		Me.lblShinkokuYMD.Size = New System.Drawing.Size(74, 14)
		Me.lblShinkokuYMD.TabIndex = 1899
		Me.lblShinkokuYMD.Text = "申告年月日"
		'
		'lblDono
		'
		Appearance10.TextHAlignAsString = "Center"
		Appearance10.TextVAlignAsString = "Middle"
		Me.lblDono.Appearance = Appearance10
		Me.lblDono.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblDono.Location = New System.Drawing.Point(276, 12)
		Me.lblDono.Name = "lblDono"
		Me.lblDono.Size = New System.Drawing.Size(36, 17)
		Me.lblDono.TabIndex = 1823
		Me.lblDono.Text = "殿"
		'
		'txtKeiriSekininshaName
		'
		Me.txtKeiriSekininshaName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
		Me.txtKeiriSekininshaName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKeiriSekininshaName.HighlightText = True
		Me.txtKeiriSekininshaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtKeiriSekininshaName.Location = New System.Drawing.Point(286, 234)
		Me.txtKeiriSekininshaName.MaxLength = 30
		Me.txtKeiriSekininshaName.Name = "txtKeiriSekininshaName"
		Me.txtKeiriSekininshaName.ReadOnly = True
		Me.txtKeiriSekininshaName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
		Me.txtKeiriSekininshaName.Size = New System.Drawing.Size(160, 21)
		Me.txtKeiriSekininshaName.TabIndex = 15
		Me.txtKeiriSekininshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'
		'lblKeiriSekininshaName2
		'
		Appearance11.TextHAlignAsString = "Center"
		Appearance11.TextVAlignAsString = "Middle"
		Me.lblKeiriSekininshaName2.Appearance = Appearance11
		Me.lblKeiriSekininshaName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeiriSekininshaName2.JustifyFull = True
		Me.lblKeiriSekininshaName2.JustifyPaddingLeft = 1
		Me.lblKeiriSekininshaName2.JustifyPaddingRight = 1
		Me.lblKeiriSekininshaName2.Location = New System.Drawing.Point(222, 246)
		Me.lblKeiriSekininshaName2.Name = "lblKeiriSekininshaName2"
		Me.lblKeiriSekininshaName2.Size = New System.Drawing.Size(60, 15)
		Me.lblKeiriSekininshaName2.TabIndex = 1710
		Me.lblKeiriSekininshaName2.Text = "氏名"
		'
		'lblKeiriSekininshaName1
		'
		Appearance12.TextHAlignAsString = "Center"
		Appearance12.TextVAlignAsString = "Middle"
		Me.lblKeiriSekininshaName1.Appearance = Appearance12
		Me.lblKeiriSekininshaName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeiriSekininshaName1.JustifyFull = True
		Me.lblKeiriSekininshaName1.JustifyPaddingLeft = 1
		Me.lblKeiriSekininshaName1.JustifyPaddingRight = 1
		Me.lblKeiriSekininshaName1.Location = New System.Drawing.Point(222, 231)
		Me.lblKeiriSekininshaName1.Name = "lblKeiriSekininshaName1"
		Me.lblKeiriSekininshaName1.Size = New System.Drawing.Size(60, 15)
	End Sub

#End Region

End Class
