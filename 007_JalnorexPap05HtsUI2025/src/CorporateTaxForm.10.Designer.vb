Partial Public Class frmHtsC20
	Inherits Hts.UI2025.frmHtsTreePageBase

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart7()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblJugyoinsu
        '
        Me.lblJugyoinsu.Location = New System.Drawing.Point(191, 879)
        Me.lblJugyoinsu.Name = "lblJugyoinsu"
        Me.lblJugyoinsu.Size = New System.Drawing.Size(78, 24)
        Me.lblJugyoinsu.TabIndex = 1901
        Me.lblJugyoinsu.Text = "従業者数"
        '
        'txtJugyoinsu1
        '
        Me.txtJugyoinsu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoinsu1.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtJugyoinsu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoinsu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoinsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoinsu1.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoinsu1.Location = New System.Drawing.Point(194, 922)
        Me.txtJugyoinsu1.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoinsu1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoinsu1.Name = "txtJugyoinsu1"
        Me.txtJugyoinsu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJugyoinsu1.Size = New System.Drawing.Size(72, 21)
        Me.txtJugyoinsu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoinsu1.TabIndex = 53
        Me.txtJugyoinsu1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtJugyoinsu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoinsu1.Value = Nothing
        '
        'txtGetsusu1
        '
        Me.txtGetsusu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGetsusu1.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtGetsusu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtGetsusu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGetsusu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGetsusu1.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtGetsusu1.Location = New System.Drawing.Point(159, 922)
        Me.txtGetsusu1.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtGetsusu1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGetsusu1.Name = "txtGetsusu1"
        Me.txtGetsusu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGetsusu1.Size = New System.Drawing.Size(21, 21)
        Me.txtGetsusu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGetsusu1.TabIndex = 52
        Me.txtGetsusu1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtGetsusu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGetsusu1.Value = Nothing
        '
        'lblGetsusu
        '
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblGetsusu.Appearance = Appearance96
        Me.lblGetsusu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGetsusu.JustifyFull = True
        Me.lblGetsusu.JustifyPaddingLeft = 1
        Me.lblGetsusu.JustifyPaddingRight = 1
        Me.lblGetsusu.Location = New System.Drawing.Point(150, 879)
        Me.lblGetsusu.Name = "lblGetsusu"
        Me.lblGetsusu.Size = New System.Drawing.Size(40, 24)
        Me.lblGetsusu.TabIndex = 1898
        Me.lblGetsusu.Text = "月数"
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine90.Location = New System.Drawing.Point(149, 878)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(1, 280)
        Me.JalnorexLine90.TabIndex = 1897
        Me.JalnorexLine90.TabStop = False
        '
        'txtKuCode1
        '
        Me.txtKuCode1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuCode1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuCode1.HighlightText = True
        Me.txtKuCode1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKuCode1.Location = New System.Drawing.Point(118, 922)
        Me.txtKuCode1.MaxLength = 2
        Me.txtKuCode1.Name = "txtKuCode1"
        Me.txtKuCode1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuCode1.Size = New System.Drawing.Size(21, 21)
        Me.txtKuCode1.TabIndex = 51
        Me.txtKuCode1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKuCode
        '
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblKuCode.Appearance = Appearance98
        Me.lblKuCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuCode.JustifyPaddingLeft = 10
        Me.lblKuCode.JustifyPaddingRight = 10
        Me.lblKuCode.Location = New System.Drawing.Point(110, 880)
        Me.lblKuCode.Name = "lblKuCode"
        Me.lblKuCode.Size = New System.Drawing.Size(45, 23)
        Me.lblKuCode.TabIndex = 1895
        Me.lblKuCode.Text = "※" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "区ｺｰﾄﾞ"
        '
        'lblKbn
        '
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance114
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.JustifyFull = True
        Me.lblKbn.JustifyPaddingLeft = 10
        Me.lblKbn.JustifyPaddingRight = 10
        Me.lblKbn.Location = New System.Drawing.Point(34, 879)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(75, 24)
        Me.lblKbn.TabIndex = 1892
        Me.lblKbn.Text = "区名"
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine89.Location = New System.Drawing.Point(109, 878)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(1, 280)
        Me.JalnorexLine89.TabIndex = 1894
        Me.JalnorexLine89.TabStop = False
        '
        'txtKbn1
        '
        Me.txtKbn1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKbn1.HighlightText = True
        Me.txtKbn1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKbn1.Location = New System.Drawing.Point(37, 922)
        Me.txtKbn1.MaxLength = 8
        Me.txtKbn1.Name = "txtKbn1"
        Me.txtKbn1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKbn1.Size = New System.Drawing.Size(69, 21)
        Me.txtKbn1.TabIndex = 50
        Me.txtKbn1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblShiteiToshiShinkokuKeisan2
        '
        Appearance129.TextHAlignAsString = "Center"
        Appearance129.TextVAlignAsString = "Middle"
        Me.lblShiteiToshiShinkokuKeisan2.Appearance = Appearance129
        Me.lblShiteiToshiShinkokuKeisan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiteiToshiShinkokuKeisan2.Location = New System.Drawing.Point(18, 880)
        Me.lblShiteiToshiShinkokuKeisan2.Name = "lblShiteiToshiShinkokuKeisan2"
        Me.lblShiteiToshiShinkokuKeisan2.Size = New System.Drawing.Size(13, 261)
        Me.lblShiteiToshiShinkokuKeisan2.TabIndex = 1889
        Me.lblShiteiToshiShinkokuKeisan2.Text = "場" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "合" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & "⑰の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine82.Location = New System.Drawing.Point(153, 743)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(1, 95)
        Me.JalnorexLine82.TabIndex = 1868
        Me.JalnorexLine82.TabStop = False
        '
        'lblGokei
        '
        Appearance131.TextHAlignAsString = "Center"
        Appearance131.TextVAlignAsString = "Middle"
        Me.lblGokei.Appearance = Appearance131
        Me.lblGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei.JustifyFull = True
        Me.lblGokei.JustifyPaddingLeft = 150
        Me.lblGokei.JustifyPaddingRight = 150
        Me.lblGokei.Location = New System.Drawing.Point(3, 840)
        Me.lblGokei.Name = "lblGokei"
        Me.lblGokei.Size = New System.Drawing.Size(485, 38)
        Me.lblGokei.TabIndex = 1887
        Me.lblGokei.Text = "合計"
        '
        'txtTogaiHojinAllJugyoinsuGokei
        '
        Me.txtTogaiHojinAllJugyoinsuGokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTogaiHojinAllJugyoinsuGokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogaiHojinAllJugyoinsuGokei.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTogaiHojinAllJugyoinsuGokei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTogaiHojinAllJugyoinsuGokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTogaiHojinAllJugyoinsuGokei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTogaiHojinAllJugyoinsuGokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtTogaiHojinAllJugyoinsuGokei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTogaiHojinAllJugyoinsuGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTogaiHojinAllJugyoinsuGokei.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtTogaiHojinAllJugyoinsuGokei.Location = New System.Drawing.Point(494, 856)
        Me.txtTogaiHojinAllJugyoinsuGokei.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtTogaiHojinAllJugyoinsuGokei.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtTogaiHojinAllJugyoinsuGokei.Name = "txtTogaiHojinAllJugyoinsuGokei"
        Me.txtTogaiHojinAllJugyoinsuGokei.ReadOnly = True
        Me.txtTogaiHojinAllJugyoinsuGokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTogaiHojinAllJugyoinsuGokei.Size = New System.Drawing.Size(102, 21)
        Me.txtTogaiHojinAllJugyoinsuGokei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTogaiHojinAllJugyoinsuGokei.TabIndex = 47
        Me.txtTogaiHojinAllJugyoinsuGokei.TabStop = False
        Me.txtTogaiHojinAllJugyoinsuGokei.Value = Nothing
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine86.Location = New System.Drawing.Point(2, 878)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine86.TabIndex = 1881
        Me.JalnorexLine86.TabStop = False
        '
        'txtTogaiShityosonJugyoinsuGokei
        '
        Me.txtTogaiShityosonJugyoinsuGokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTogaiShityosonJugyoinsuGokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogaiShityosonJugyoinsuGokei.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTogaiShityosonJugyoinsuGokei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTogaiShityosonJugyoinsuGokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTogaiShityosonJugyoinsuGokei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTogaiShityosonJugyoinsuGokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtTogaiShityosonJugyoinsuGokei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTogaiShityosonJugyoinsuGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTogaiShityosonJugyoinsuGokei.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtTogaiShityosonJugyoinsuGokei.Location = New System.Drawing.Point(605, 856)
        Me.txtTogaiShityosonJugyoinsuGokei.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtTogaiShityosonJugyoinsuGokei.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtTogaiShityosonJugyoinsuGokei.Name = "txtTogaiShityosonJugyoinsuGokei"
        Me.txtTogaiShityosonJugyoinsuGokei.ReadOnly = True
        Me.txtTogaiShityosonJugyoinsuGokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTogaiShityosonJugyoinsuGokei.Size = New System.Drawing.Size(102, 21)
        Me.txtTogaiShityosonJugyoinsuGokei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTogaiShityosonJugyoinsuGokei.TabIndex = 48
        Me.txtTogaiShityosonJugyoinsuGokei.TabStop = False
        Me.txtTogaiShityosonJugyoinsuGokei.Value = Nothing
        '
        'txtZeiritsuTekiyoJugyoinsuGokei
        '
        Me.txtZeiritsuTekiyoJugyoinsuGokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuTekiyoJugyoinsuGokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsuTekiyoJugyoinsuGokei.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtZeiritsuTekiyoJugyoinsuGokei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeiritsuTekiyoJugyoinsuGokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuTekiyoJugyoinsuGokei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeiritsuTekiyoJugyoinsuGokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtZeiritsuTekiyoJugyoinsuGokei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuTekiyoJugyoinsuGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsuTekiyoJugyoinsuGokei.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtZeiritsuTekiyoJugyoinsuGokei.Location = New System.Drawing.Point(715, 856)
        Me.txtZeiritsuTekiyoJugyoinsuGokei.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtZeiritsuTekiyoJugyoinsuGokei.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtZeiritsuTekiyoJugyoinsuGokei.Name = "txtZeiritsuTekiyoJugyoinsuGokei"
        Me.txtZeiritsuTekiyoJugyoinsuGokei.ReadOnly = True
        Me.txtZeiritsuTekiyoJugyoinsuGokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsuTekiyoJugyoinsuGokei.Size = New System.Drawing.Size(103, 21)
        Me.txtZeiritsuTekiyoJugyoinsuGokei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuTekiyoJugyoinsuGokei.TabIndex = 49
        Me.txtZeiritsuTekiyoJugyoinsuGokei.TabStop = False
        Me.txtZeiritsuTekiyoJugyoinsuGokei.Value = Nothing
        '
        'txtJimuJigyoShozaiti2
        '
        Me.txtJimuJigyoShozaiti2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimuJigyoShozaiti2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimuJigyoShozaiti2.HighlightText = True
        Me.txtJimuJigyoShozaiti2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimuJigyoShozaiti2.Location = New System.Drawing.Point(157, 815)
        Me.txtJimuJigyoShozaiti2.MaxLength = 80
        Me.txtJimuJigyoShozaiti2.Name = "txtJimuJigyoShozaiti2"
        Me.txtJimuJigyoShozaiti2.ReadOnly = True
        Me.txtJimuJigyoShozaiti2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimuJigyoShozaiti2.Size = New System.Drawing.Size(328, 21)
        Me.txtJimuJigyoShozaiti2.TabIndex = 44
        Me.txtJimuJigyoShozaiti2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine84.Location = New System.Drawing.Point(2, 838)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine84.TabIndex = 1875
        Me.JalnorexLine84.TabStop = False
        '
        'txtMeisho2
        '
        Me.txtMeisho2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtMeisho2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMeisho2.HighlightText = True
        Me.txtMeisho2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMeisho2.Location = New System.Drawing.Point(6, 815)
        Me.txtMeisho2.MaxLength = 80
        Me.txtMeisho2.Name = "txtMeisho2"
        Me.txtMeisho2.ReadOnly = True
        Me.txtMeisho2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMeisho2.Size = New System.Drawing.Size(144, 21)
        Me.txtMeisho2.TabIndex = 43
        Me.txtMeisho2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTogaiShityosonJugyoinsu2
        '
        Me.txtTogaiShityosonJugyoinsu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTogaiShityosonJugyoinsu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTogaiShityosonJugyoinsu2.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTogaiShityosonJugyoinsu2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTogaiShityosonJugyoinsu2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTogaiShityosonJugyoinsu2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTogaiShityosonJugyoinsu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtTogaiShityosonJugyoinsu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTogaiShityosonJugyoinsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTogaiShityosonJugyoinsu2.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtTogaiShityosonJugyoinsu2.Location = New System.Drawing.Point(605, 815)
        Me.txtTogaiShityosonJugyoinsu2.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtTogaiShityosonJugyoinsu2.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtTogaiShityosonJugyoinsu2.Name = "txtTogaiShityosonJugyoinsu2"
        Me.txtTogaiShityosonJugyoinsu2.ReadOnly = True
        Me.txtTogaiShityosonJugyoinsu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTogaiShityosonJugyoinsu2.Size = New System.Drawing.Size(102, 21)
        Me.txtTogaiShityosonJugyoinsu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTogaiShityosonJugyoinsu2.TabIndex = 45
        Me.txtTogaiShityosonJugyoinsu2.TabStop = False
        Me.txtTogaiShityosonJugyoinsu2.Value = Nothing
        '
        'txtZeiritsuTekiyoJugyoinsu2
        '
        Me.txtZeiritsuTekiyoJugyoinsu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuTekiyoJugyoinsu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsuTekiyoJugyoinsu2.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtZeiritsuTekiyoJugyoinsu2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeiritsuTekiyoJugyoinsu2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeiritsuTekiyoJugyoinsu2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeiritsuTekiyoJugyoinsu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtZeiritsuTekiyoJugyoinsu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuTekiyoJugyoinsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsuTekiyoJugyoinsu2.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtZeiritsuTekiyoJugyoinsu2.Location = New System.Drawing.Point(715, 815)
        Me.txtZeiritsuTekiyoJugyoinsu2.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtZeiritsuTekiyoJugyoinsu2.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtZeiritsuTekiyoJugyoinsu2.Name = "txtZeiritsuTekiyoJugyoinsu2"
        Me.txtZeiritsuTekiyoJugyoinsu2.ReadOnly = True
        Me.txtZeiritsuTekiyoJugyoinsu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiritsuTekiyoJugyoinsu2.Size = New System.Drawing.Size(103, 21)
        Me.txtZeiritsuTekiyoJugyoinsu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsuTekiyoJugyoinsu2.TabIndex = 46
        Me.txtZeiritsuTekiyoJugyoinsu2.TabStop = False
        Me.txtZeiritsuTekiyoJugyoinsu2.Value = Nothing
        '
        'lblHito3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHito3.Appearance = Appearance6
        Me.lblHito3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHito3.Location = New System.Drawing.Point(582, 841)
        Me.lblHito3.Name = "lblHito3"
        Me.lblHito3.Size = New System.Drawing.Size(18, 15)
        Me.lblHito3.TabIndex = 1871
        Me.lblHito3.Text = "人"
        '
        'lblShozaiti
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblShozaiti.Appearance = Appearance7
        Me.lblShozaiti.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozaiti.JustifyFull = True
        Me.lblShozaiti.JustifyPaddingLeft = 40
        Me.lblShozaiti.JustifyPaddingRight = 40
        Me.lblShozaiti.Location = New System.Drawing.Point(154, 744)
        Me.lblShozaiti.Name = "lblShozaiti"
        Me.lblShozaiti.Size = New System.Drawing.Size(334, 26)
        Me.lblShozaiti.TabIndex = 1870
        Me.lblShozaiti.Text = "事務所、事業所又は寮等の所在地"
        '
        'lblMeisho
        '
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblMeisho.Appearance = Appearance119
        Me.lblMeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisho.JustifyFull = True
        Me.lblMeisho.JustifyPaddingLeft = 40
        Me.lblMeisho.JustifyPaddingRight = 40
        Me.lblMeisho.Location = New System.Drawing.Point(3, 744)
        Me.lblMeisho.Name = "lblMeisho"
        Me.lblMeisho.Size = New System.Drawing.Size(150, 26)
        Me.lblMeisho.TabIndex = 1869
        Me.lblMeisho.Text = "名称"
        '
        'txtJimuJigyoShozaiti1
        '
        Me.txtJimuJigyoShozaiti1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimuJigyoShozaiti1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimuJigyoShozaiti1.HighlightText = True
        Me.txtJimuJigyoShozaiti1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimuJigyoShozaiti1.Location = New System.Drawing.Point(157, 789)
        Me.txtJimuJigyoShozaiti1.MaxLength = 80
        Me.txtJimuJigyoShozaiti1.Name = "txtJimuJigyoShozaiti1"
        Me.txtJimuJigyoShozaiti1.ReadOnly = True
        Me.txtJimuJigyoShozaiti1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimuJigyoShozaiti1.Size = New System.Drawing.Size(328, 21)
        Me.txtJimuJigyoShozaiti1.TabIndex = 40
        Me.txtJimuJigyoShozaiti1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine81.Location = New System.Drawing.Point(2, 812)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine81.TabIndex = 1866
        Me.JalnorexLine81.TabStop = False
        '
        'txtMeisho1
        '
        Me.txtMeisho1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtMeisho1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMeisho1.HighlightText = True
        Me.txtMeisho1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMeisho1.Location = New System.Drawing.Point(6, 789)
        Me.txtMeisho1.MaxLength = 80
        Me.txtMeisho1.Name = "txtMeisho1"
        Me.txtMeisho1.ReadOnly = True
        Me.txtMeisho1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMeisho1.Size = New System.Drawing.Size(144, 21)
        Me.txtMeisho1.TabIndex = 39
        Me.txtMeisho1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblTogaiShityosonJimushoJigyosho
        '
        Appearance122.TextHAlignAsString = "Center"
        Appearance122.TextVAlignAsString = "Middle"
        Me.lblTogaiShityosonJimushoJigyosho.Appearance = Appearance122
        Me.lblTogaiShityosonJimushoJigyosho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTogaiShityosonJimushoJigyosho.JustifyPaddingLeft = 40
        Me.lblTogaiShityosonJimushoJigyosho.JustifyPaddingRight = 40
        Me.lblTogaiShityosonJimushoJigyosho.Location = New System.Drawing.Point(3, 723)
        Me.lblTogaiShityosonJimushoJigyosho.Name = "lblTogaiShityosonJimushoJigyosho"
        Me.lblTogaiShityosonJimushoJigyosho.Size = New System.Drawing.Size(485, 20)
        Me.lblTogaiShityosonJimushoJigyosho.TabIndex = 1863
        Me.lblTogaiShityosonJimushoJigyosho.Text = "当該市町村内に所在する事務所、事業所又は寮等"
        '
        'lblTogaiHojinAllJugyoinsu
        '
        Appearance123.TextHAlignAsString = "Center"
        Appearance123.TextVAlignAsString = "Middle"
        Me.lblTogaiHojinAllJugyoinsu.Appearance = Appearance123
        Me.lblTogaiHojinAllJugyoinsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTogaiHojinAllJugyoinsu.JustifyFull = True
    End Sub
End Class
