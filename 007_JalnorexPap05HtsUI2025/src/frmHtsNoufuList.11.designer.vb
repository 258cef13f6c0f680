Partial Public Class frmHtsNoufuList
	Inherits frmHtsNoufuListTreePageBase

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart12()
        Dim appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtGokei3_2
        '
        Me.txtGokei3_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei3_2.TabIndex = 0
        Me.txtGokei3_2.TabStop = False
        Me.txtGokei3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei3_2.Value = Nothing
        '
        'txtGokei2
        '
        Me.txtGokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei2.CalculateValue = CType(0, Short)
        Me.txtGokei2.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceZero
        Me.txtGokei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGokei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei2.Location = New System.Drawing.Point(247, 24)
        Me.txtGokei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei2.Name = "txtGokei2"
        Me.txtGokei2.ReadOnly = True
        Me.txtGokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokei2.Size = New System.Drawing.Size(111, 21)
        Me.txtGokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei2.TabIndex = 0
        Me.txtGokei2.TabStop = False
        Me.txtGokei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei2.Value = Nothing
        '
        'txtGokei4
        '
        Me.txtGokei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei4.CalculateValue = CType(0, Short)
        Me.txtGokei4.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceZero
        Me.txtGokei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGokei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGokei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei4.Location = New System.Drawing.Point(479, 24)
        Me.txtGokei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei4.Name = "txtGokei4"
        Me.txtGokei4.ReadOnly = True
        Me.txtGokei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokei4.Size = New System.Drawing.Size(111, 21)
        Me.txtGokei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei4.TabIndex = 0
        Me.txtGokei4.TabStop = False
        Me.txtGokei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei4.Value = Nothing
        '
        'txtGokei5_1
        '
        Me.txtGokei5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei5_1.CalculateValue = CType(0, Short)
        Me.txtGokei5_1.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceZero
        Me.txtGokei5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGokei5_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei5_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGokei5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei5_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei5_1.Location = New System.Drawing.Point(595, 3)
        Me.txtGokei5_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei5_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei5_1.Name = "txtGokei5_1"
        Me.txtGokei5_1.ReadOnly = True
        Me.txtGokei5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokei5_1.Size = New System.Drawing.Size(111, 21)
        Me.txtGokei5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei5_1.TabIndex = 0
        Me.txtGokei5_1.TabStop = False
        Me.txtGokei5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei5_1.Value = Nothing
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.Location = New System.Drawing.Point(592, 25)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine51.TabIndex = 2141
        Me.JalnorexLine51.TabStop = False
        '
        'txtGokei5_2
        '
        Me.txtGokei5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei5_2.CalculateValue = CType(0, Short)
        Me.txtGokei5_2.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceZero
        Me.txtGokei5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGokei5_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei5_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGokei5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei5_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei5_2.Location = New System.Drawing.Point(595, 27)
        Me.txtGokei5_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei5_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei5_2.Name = "txtGokei5_2"
        Me.txtGokei5_2.ReadOnly = True
        Me.txtGokei5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokei5_2.Size = New System.Drawing.Size(111, 21)
        Me.txtGokei5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei5_2.TabIndex = 0
        Me.txtGokei5_2.TabStop = False
        Me.txtGokei5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei5_2.Value = Nothing
        '
        'txtGokei6
        '
        Me.txtGokei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei6.CalculateValue = CType(0, Short)
        Me.txtGokei6.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceZero
        Me.txtGokei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGokei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGokei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei6.Location = New System.Drawing.Point(711, 24)
        Me.txtGokei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei6.Name = "txtGokei6"
        Me.txtGokei6.ReadOnly = True
        Me.txtGokei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokei6.Size = New System.Drawing.Size(111, 21)
        Me.txtGokei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei6.TabIndex = 0
        Me.txtGokei6.TabStop = False
        Me.txtGokei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei6.Value = Nothing
        '
        'lblRaikiYoteiNofugaku
        '
        appearance113.TextHAlignAsString = "Center"
        appearance113.TextVAlignAsString = "Middle"
        Me.lblRaikiYoteiNofugaku.Appearance = appearance113
        Me.lblRaikiYoteiNofugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRaikiYoteiNofugaku.JustifyFull = True
        Me.lblRaikiYoteiNofugaku.JustifyPaddingLeft = 5
        Me.lblRaikiYoteiNofugaku.JustifyPaddingRight = 5
        Me.lblRaikiYoteiNofugaku.Location = New System.Drawing.Point(709, 3)
        Me.lblRaikiYoteiNofugaku.Name = "lblRaikiYoteiNofugaku"
        Me.lblRaikiYoteiNofugaku.Size = New System.Drawing.Size(115, 25)
        Me.lblRaikiYoteiNofugaku.TabIndex = 1923
        Me.lblRaikiYoteiNofugaku.Text = "来期予定納付額"
        '
        'lblSashihikiNofugaku
        '
        appearance116.TextHAlignAsString = "Center"
        appearance116.TextVAlignAsString = "Middle"
        Me.lblSashihikiNofugaku.Appearance = appearance116
        Me.lblSashihikiNofugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiNofugaku.JustifyFull = True
        Me.lblSashihikiNofugaku.JustifyPaddingLeft = 10
        Me.lblSashihikiNofugaku.JustifyPaddingRight = 10
        Me.lblSashihikiNofugaku.Location = New System.Drawing.Point(593, 3)
        Me.lblSashihikiNofugaku.Name = "lblSashihikiNofugaku"
        Me.lblSashihikiNofugaku.Size = New System.Drawing.Size(115, 25)
        Me.lblSashihikiNofugaku.TabIndex = 1922
        Me.lblSashihikiNofugaku.Text = "差引納付額"
        '
        'lblMikomiNofugaku
        '
        appearance117.TextHAlignAsString = "Center"
        appearance117.TextVAlignAsString = "Middle"
        Me.lblMikomiNofugaku.Appearance = appearance117
        Me.lblMikomiNofugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMikomiNofugaku.JustifyFull = True
        Me.lblMikomiNofugaku.JustifyPaddingLeft = 10
        Me.lblMikomiNofugaku.JustifyPaddingRight = 10
        Me.lblMikomiNofugaku.Location = New System.Drawing.Point(477, 3)
        Me.lblMikomiNofugaku.Name = "lblMikomiNofugaku"
        Me.lblMikomiNofugaku.Size = New System.Drawing.Size(115, 25)
        Me.lblMikomiNofugaku.TabIndex = 1921
        Me.lblMikomiNofugaku.Text = "見込納付額"
        '
        'lblShinkokuNoufugaku
        '
        appearance118.TextHAlignAsString = "Center"
        appearance118.TextVAlignAsString = "Middle"
        Me.lblShinkokuNoufugaku.Appearance = appearance118
        Me.lblShinkokuNoufugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuNoufugaku.JustifyFull = True
        Me.lblShinkokuNoufugaku.JustifyPaddingLeft = 10
        Me.lblShinkokuNoufugaku.JustifyPaddingRight = 10
        Me.lblShinkokuNoufugaku.Location = New System.Drawing.Point(361, 3)
        Me.lblShinkokuNoufugaku.Name = "lblShinkokuNoufugaku"
        Me.lblShinkokuNoufugaku.Size = New System.Drawing.Size(115, 25)
        Me.lblShinkokuNoufugaku.TabIndex = 1920
        Me.lblShinkokuNoufugaku.Text = "申告納付額"
        '
        'lblTyukanNofugaku
        '
        appearance119.TextHAlignAsString = "Center"
        appearance119.TextVAlignAsString = "Middle"
        Me.lblTyukanNofugaku.Appearance = appearance119
        Me.lblTyukanNofugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTyukanNofugaku.JustifyPaddingLeft = 10
        Me.lblTyukanNofugaku.JustifyPaddingRight = 10
        Me.lblTyukanNofugaku.Location = New System.Drawing.Point(245, 3)
        Me.lblTyukanNofugaku.Name = "lblTyukanNofugaku"
        Me.lblTyukanNofugaku.Size = New System.Drawing.Size(115, 25)
        Me.lblTyukanNofugaku.TabIndex = 1919
        Me.lblTyukanNofugaku.Text = "予定中間納付額"
        '
        'lblNenzeigaku
        '
        appearance120.TextHAlignAsString = "Center"
        appearance120.TextVAlignAsString = "Middle"
        Me.lblNenzeigaku.Appearance = appearance120
        Me.lblNenzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNenzeigaku.JustifyFull = True
        Me.lblNenzeigaku.JustifyPaddingLeft = 10
        Me.lblNenzeigaku.JustifyPaddingRight = 10
        Me.lblNenzeigaku.Location = New System.Drawing.Point(129, 3)
        Me.lblNenzeigaku.Name = "lblNenzeigaku"
        Me.lblNenzeigaku.Size = New System.Drawing.Size(115, 25)
        Me.lblNenzeigaku.TabIndex = 1918
        Me.lblNenzeigaku.Text = "年税額"
        '
        'lblZeimoku
        '
        appearance121.TextHAlignAsString = "Center"
        appearance121.TextVAlignAsString = "Middle"
        Me.lblZeimoku.Appearance = appearance121
        Me.lblZeimoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimoku.JustifyFull = True
        Me.lblZeimoku.JustifyPaddingLeft = 10
        Me.lblZeimoku.JustifyPaddingRight = 10
        Me.lblZeimoku.Location = New System.Drawing.Point(3, 3)
        Me.lblZeimoku.Name = "lblZeimoku"
        Me.lblZeimoku.Size = New System.Drawing.Size(125, 25)
        Me.lblZeimoku.TabIndex = 1916
        Me.lblZeimoku.Text = "税目"
        '
        'pnlNofuZeigakuItiran1
        '
        Me.pnlNofuZeigakuItiran1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.JalnorexLine61)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.JalnorexLine60)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.JalnorexLine52)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.lblZeimoku)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.lblNenzeigaku)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.JalnorexLine53)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.JalnorexLine54)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.lblTyukanNofugaku)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.JalnorexLine55)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.JalnorexLine56)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.lblShinkokuNoufugaku)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.JalnorexLine57)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.lblMikomiNofugaku)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.JalnorexLine58)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.lblSashihikiNofugaku)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.JalnorexLine59)
        Me.pnlNofuZeigakuItiran1.Controls.Add(Me.lblRaikiYoteiNofugaku)
        Me.pnlNofuZeigakuItiran1.Location = New System.Drawing.Point(4, 32)
        Me.pnlNofuZeigakuItiran1.Name = "pnlNofuZeigakuItiran1"
        Me.pnlNofuZeigakuItiran1.Size = New System.Drawing.Size(827, 29)
        Me.pnlNofuZeigakuItiran1.TabIndex = 117
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine61.LineWidth = 2
        Me.JalnorexLine61.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(2, 28)
        Me.JalnorexLine61.TabIndex = 2020
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.LineWidth = 2
        Me.JalnorexLine60.Location = New System.Drawing.Point(824, 1)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(2, 28)
        Me.JalnorexLine60.TabIndex = 2019
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.LineWidth = 2
        Me.JalnorexLine52.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine52.TabIndex = 1917
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine53.Location = New System.Drawing.Point(128, 3)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1, 25)
        Me.JalnorexLine53.TabIndex = 2012
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(3, 28)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine54.TabIndex = 2013
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine55.Location = New System.Drawing.Point(244, 3)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(1, 25)
        Me.JalnorexLine55.TabIndex = 2014
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.Location = New System.Drawing.Point(360, 3)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 25)
        Me.JalnorexLine56.TabIndex = 2015
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine57.Location = New System.Drawing.Point(476, 3)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(1, 25)
        Me.JalnorexLine57.TabIndex = 2016
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(592, 3)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 25)
        Me.JalnorexLine58.TabIndex = 2017
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(708, 3)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 25)
        Me.JalnorexLine59.TabIndex = 2018
        Me.JalnorexLine59.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance122.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = appearance122
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 118
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 84
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'pnlNofuZeigakuItiran4
        '
        Me.pnlNofuZeigakuItiran4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.lblNofuOptional)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.txtNofuKaisu2Optional)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.lblNofuKaisu2Optional)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.chkNofuKaisu2OptionalKbn)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.txtShohizeiKigen)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.txtRaikiYoteiShinkokuNofuKigen)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.txtKakuteiShinkokuNofuKigen)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.txtNofuKaisu2)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.txtNofuKaisu4)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.txtNofuKaisu12)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.txtRangai)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.lblNofuKaisu2)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.lblNofuKaisu4)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.lblNofuKaisu12)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.lblShohizeiNofuKaisuSettei)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.lblShohizeiKigen)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.lblRaikiYoteiShinkokuNofuKigen)
        Me.pnlNofuZeigakuItiran4.Controls.Add(Me.lblKakuteiShinkokuNofuKigen)
        Me.pnlNofuZeigakuItiran4.Location = New System.Drawing.Point(4, 343)
        Me.pnlNofuZeigakuItiran4.Name = "pnlNofuZeigakuItiran4"
        Me.pnlNofuZeigakuItiran4.Size = New System.Drawing.Size(845, 167)
        Me.pnlNofuZeigakuItiran4.TabIndex = 119
        '
        'lblNofuOptional
        '
        appearance123.TextVAlignAsString = "Middle"
        Me.lblNofuOptional.Appearance = appearance123
        Me.lblNofuOptional.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblNofuOptional.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuOptional.JustifyPaddingLeft = 5
        Me.lblNofuOptional.JustifyPaddingRight = 5
        Me.lblNofuOptional.Location = New System.Drawing.Point(454, 144)
        Me.lblNofuOptional.Name = "lblNofuOptional"
        Me.lblNofuOptional.Size = New System.Drawing.Size(57, 17)
        Me.lblNofuOptional.TabIndex = 2022
        Me.lblNofuOptional.Text = "[任意]"
        '
        'txtNofuKaisu2Optional
        '
        Me.txtNofuKaisu2Optional.CalculateValue = CType(0, Short)
        Me.txtNofuKaisu2Optional.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceZero
        Me.txtNofuKaisu2Optional.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuKaisu2Optional.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKaisu2Optional.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuKaisu2Optional.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuKaisu2Optional.Location = New System.Drawing.Point(614, 123)
        Me.txtNofuKaisu2Optional.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuKaisu2Optional.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuKaisu2Optional.Name = "txtNofuKaisu2Optional"
        Me.txtNofuKaisu2Optional.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuKaisu2Optional.Size = New System.Drawing.Size(137, 21)
        Me.txtNofuKaisu2Optional.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKaisu2Optional.TabIndex = 22
        Me.txtNofuKaisu2Optional.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofuKaisu2Optional.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuKaisu2Optional.Value = Nothing
        '
        'lblNofuKaisu2Optional
        '
        appearance124.TextVAlignAsString = "Middle"
        Me.lblNofuKaisu2Optional.Appearance = appearance124
        Me.lblNofuKaisu2Optional.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblNofuKaisu2Optional.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKaisu2Optional.JustifyPaddingLeft = 5
        Me.lblNofuKaisu2Optional.JustifyPaddingRight = 5
        Me.lblNofuKaisu2Optional.Location = New System.Drawing.Point(454, 123)
        Me.lblNofuKaisu2Optional.Name = "lblNofuKaisu2Optional"
        Me.lblNofuKaisu2Optional.Size = New System.Drawing.Size(362, 17)
        Me.lblNofuKaisu2Optional.TabIndex = 2021
        Me.lblNofuKaisu2Optional.Text = " 2回：年税額(国税)が　　　　　　　　 　円以下"
        '
        'chkNofuKaisu2OptionalKbn
        '
        Me.chkNofuKaisu2OptionalKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.chkNofuKaisu2OptionalKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.chkNofuKaisu2OptionalKbn.Location = New System.Drawing.Point(436, 123)
        Me.chkNofuKaisu2OptionalKbn.Name = "chkNofuKaisu2OptionalKbn"
        Me.chkNofuKaisu2OptionalKbn.Size = New System.Drawing.Size(16, 16)
        Me.chkNofuKaisu2OptionalKbn.TabIndex = 21
        '
        'txtShohizeiKigen
        '
        Me.txtShohizeiKigen.Day = 0
        Me.txtShohizeiKigen.DefaultValue = New Date(CType(0, Long))
        Me.txtShohizeiKigen.Era = "令和"
        Me.txtShohizeiKigen.EraNumber = 5
        Me.txtShohizeiKigen.EraRangeDate = New Date(CType(0, Long))
        Me.txtShohizeiKigen.EraSetting = True
        Me.txtShohizeiKigen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizeiKigen.Location = New System.Drawing.Point(195, 69)
        Me.txtShohizeiKigen.Month = 0
        Me.txtShohizeiKigen.Name = "txtShohizeiKigen"
        Me.txtShohizeiKigen.Size = New System.Drawing.Size(190, 20)
        Me.txtShohizeiKigen.TabIndex = 17
        Me.txtShohizeiKigen.Value = New Date(CType(0, Long))
        Me.txtShohizeiKigen.Year = 0
        '
        'txtRaikiYoteiShinkokuNofuKigen
        '
        Me.txtRaikiYoteiShinkokuNofuKigen.Day = 0
        Me.txtRaikiYoteiShinkokuNofuKigen.DefaultValue = New Date(CType(0, Long))
        Me.txtRaikiYoteiShinkokuNofuKigen.Era = "令和"
        Me.txtRaikiYoteiShinkokuNofuKigen.EraNumber = 5
        Me.txtRaikiYoteiShinkokuNofuKigen.EraRangeDate = New Date(CType(0, Long))
        Me.txtRaikiYoteiShinkokuNofuKigen.EraSetting = True
        Me.txtRaikiYoteiShinkokuNofuKigen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRaikiYoteiShinkokuNofuKigen.Location = New System.Drawing.Point(195, 48)
        Me.txtRaikiYoteiShinkokuNofuKigen.Month = 0
        Me.txtRaikiYoteiShinkokuNofuKigen.Name = "txtRaikiYoteiShinkokuNofuKigen"
        Me.txtRaikiYoteiShinkokuNofuKigen.Size = New System.Drawing.Size(190, 20)
        Me.txtRaikiYoteiShinkokuNofuKigen.TabIndex = 16
        Me.txtRaikiYoteiShinkokuNofuKigen.Value = New Date(CType(0, Long))
        Me.txtRaikiYoteiShinkokuNofuKigen.Year = 0
        '
        'txtKakuteiShinkokuNofuKigen
        '
        Me.txtKakuteiShinkokuNofuKigen.Day = 0
        Me.txtKakuteiShinkokuNofuKigen.DefaultValue = New Date(CType(0, Long))
        Me.txtKakuteiShinkokuNofuKigen.Era = "令和"
    End Sub
End Class
