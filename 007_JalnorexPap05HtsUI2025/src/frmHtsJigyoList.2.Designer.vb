Partial Public Class frmHtsJigyoList
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsNoufuListTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtTodofukenMei
        '
        Me.txtTodofukenMei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom

        '
        'txtKei6
        '
        Me.txtKei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei6.Location = New System.Drawing.Point(711, 190)
        Me.txtKei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei6.Name = "txtKei6"
        Me.txtKei6.ReadOnly = True
        Me.txtKei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei6.Size = New System.Drawing.Size(111, 21)
        Me.txtKei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei6.TabIndex = 39
        Me.txtKei6.TabStop = False
        Me.txtKei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei6.Value = Nothing
        '
        'txtKei5_2
        '
        Me.txtKei5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei5_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei5_2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKei5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei5_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei5_2.Location = New System.Drawing.Point(595, 190)
        Me.txtKei5_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei5_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei5_2.Name = "txtKei5_2"
        Me.txtKei5_2.ReadOnly = True
        Me.txtKei5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei5_2.Size = New System.Drawing.Size(111, 21)
        Me.txtKei5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei5_2.TabIndex = 38
        Me.txtKei5_2.TabStop = False
        Me.txtKei5_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei5_2.Value = Nothing
        '
        'txtKei5_1
        '
        Me.txtKei5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei5_1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKei5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei5_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei5_1.Location = New System.Drawing.Point(595, 166)
        Me.txtKei5_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei5_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei5_1.Name = "txtKei5_1"
        Me.txtKei5_1.ReadOnly = True
        Me.txtKei5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei5_1.Size = New System.Drawing.Size(111, 21)
        Me.txtKei5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei5_1.TabIndex = 37
        Me.txtKei5_1.TabStop = False
        Me.txtKei5_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei5_1.Value = Nothing
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Height
        Me.JalnorexLine28.Location = New System.Drawing.Point(593, 188)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(115, 1)
        Me.JalnorexLine28.TabIndex = 1973
        Me.JalnorexLine28.TabStop = False
        '
        'txtKei4
        '
        Me.txtKei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei4.Location = New System.Drawing.Point(479, 190)
        Me.txtKei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei4.Name = "txtKei4"
        Me.txtKei4.ReadOnly = True
        Me.txtKei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei4.Size = New System.Drawing.Size(111, 21)
        Me.txtKei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei4.TabIndex = 36
        Me.txtKei4.TabStop = False
        Me.txtKei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei4.Value = Nothing
        '
        'txtKei3_2
        '
        Me.txtKei3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei3_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei3_2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKei3_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei3_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei3_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei3_2.Location = New System.Drawing.Point(363, 190)
        Me.txtKei3_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei3_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei3_2.Name = "txtKei3_2"
        Me.txtKei3_2.ReadOnly = True
        Me.txtKei3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei3_2.Size = New System.Drawing.Size(111, 21)
        Me.txtKei3_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei3_2.TabIndex = 35
        Me.txtKei3_2.TabStop = False
        Me.txtKei3_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei3_2.Value = Nothing
        '
        'txtKei3_1
        '
        Me.txtKei3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei3_1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKei3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei3_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei3_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei3_1.Location = New System.Drawing.Point(363, 166)
        Me.txtKei3_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei3_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei3_1.Name = "txtKei3_1"
        Me.txtKei3_1.ReadOnly = True
        Me.txtKei3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei3_1.Size = New System.Drawing.Size(111, 21)
        Me.txtKei3_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei3_1.TabIndex = 34
        Me.txtKei3_1.TabStop = False
        Me.txtKei3_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei3_1.Value = Nothing
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Height
        Me.JalnorexLine29.Location = New System.Drawing.Point(361, 188)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(115, 1)
        Me.JalnorexLine29.TabIndex = 1969
        Me.JalnorexLine29.TabStop = False
        '
        'txtKei1
        '
        Me.txtKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei1.Location = New System.Drawing.Point(131, 190)
        Me.txtKei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei1.Name = "txtKei1"
        Me.txtKei1.ReadOnly = True
        Me.txtKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei1.Size = New System.Drawing.Size(111, 21)
        Me.txtKei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei1.TabIndex = 32
        Me.txtKei1.TabStop = False
        Me.txtKei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei1.Value = Nothing
        '
        'txtKei2
        '
        Me.txtKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKei2.Location = New System.Drawing.Point(247, 190)
        Me.txtKei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei2.Name = "txtKei2"
        Me.txtKei2.ReadOnly = True
        Me.txtKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei2.Size = New System.Drawing.Size(111, 21)
        Me.txtKei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei2.TabIndex = 33
        Me.txtKei2.TabStop = False
        Me.txtKei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei2.Value = Nothing
        '
        'lblKei
        '
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblKei.Appearance = Appearance2
        Me.lblKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei.JustifyFull = True
        Me.lblKei.JustifyPaddingLeft = 105
        Me.lblKei.JustifyPaddingRight = 5
        Me.lblKei.Location = New System.Drawing.Point(3, 164)
        Me.lblKei.Name = "lblKei"
        Me.lblKei.Size = New System.Drawing.Size(125, 47)
        Me.lblKei.TabIndex = 1966
        Me.lblKei.Text = "計"
        '
        'txtTodofukenminzei6
        '
        Me.txtTodofukenminzei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTodofukenminzei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTodofukenminzei6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTodofukenminzei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTodofukenminzei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei6.Location = New System.Drawing.Point(712, 142)
        Me.txtTodofukenminzei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTodofukenminzei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTodofukenminzei6.Name = "txtTodofukenminzei6"
        Me.txtTodofukenminzei6.ReadOnly = True
        Me.txtTodofukenminzei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTodofukenminzei6.Size = New System.Drawing.Size(111, 21)
        Me.txtTodofukenminzei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei6.TabIndex = 31
        Me.txtTodofukenminzei6.TabStop = False
        Me.txtTodofukenminzei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTodofukenminzei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTodofukenminzei6.Value = Nothing
        '
        'txtTodofukenminzei5_2
        '
        Me.txtTodofukenminzei5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTodofukenminzei5_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTodofukenminzei5_2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTodofukenminzei5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTodofukenminzei5_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei5_2.Location = New System.Drawing.Point(595, 142)
        Me.txtTodofukenminzei5_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTodofukenminzei5_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTodofukenminzei5_2.Name = "txtTodofukenminzei5_2"
        Me.txtTodofukenminzei5_2.ReadOnly = True
        Me.txtTodofukenminzei5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTodofukenminzei5_2.Size = New System.Drawing.Size(111, 21)
        Me.txtTodofukenminzei5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei5_2.TabIndex = 30
        Me.txtTodofukenminzei5_2.TabStop = False
        Me.txtTodofukenminzei5_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTodofukenminzei5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTodofukenminzei5_2.Value = Nothing
        '
        'txtTodofukenminzei5_1
        '
        Me.txtTodofukenminzei5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTodofukenminzei5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTodofukenminzei5_1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTodofukenminzei5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTodofukenminzei5_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei5_1.Location = New System.Drawing.Point(595, 118)
        Me.txtTodofukenminzei5_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTodofukenminzei5_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTodofukenminzei5_1.Name = "txtTodofukenminzei5_1"
        Me.txtTodofukenminzei5_1.ReadOnly = True
        Me.txtTodofukenminzei5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTodofukenminzei5_1.Size = New System.Drawing.Size(111, 21)
        Me.txtTodofukenminzei5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei5_1.TabIndex = 29
        Me.txtTodofukenminzei5_1.TabStop = False
        Me.txtTodofukenminzei5_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTodofukenminzei5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTodofukenminzei5_1.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Height
        Me.JalnorexLine26.Location = New System.Drawing.Point(593, 140)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(115, 1)
        Me.JalnorexLine26.TabIndex = 1961
        Me.JalnorexLine26.TabStop = False
        '
        'txtTodofukenminzei4
        '
        Me.txtTodofukenminzei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTodofukenminzei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTodofukenminzei4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTodofukenminzei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTodofukenminzei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei4.Location = New System.Drawing.Point(479, 142)
        Me.txtTodofukenminzei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTodofukenminzei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTodofukenminzei4.Name = "txtTodofukenminzei4"
        Me.txtTodofukenminzei4.ReadOnly = True
        Me.txtTodofukenminzei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTodofukenminzei4.Size = New System.Drawing.Size(111, 21)
        Me.txtTodofukenminzei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei4.TabIndex = 28
        Me.txtTodofukenminzei4.TabStop = False
        Me.txtTodofukenminzei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTodofukenminzei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTodofukenminzei4.Value = Nothing
        '
        'txtTodofukenminzei3_2
        '
        Me.txtTodofukenminzei3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTodofukenminzei3_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTodofukenminzei3_2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTodofukenminzei3_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei3_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTodofukenminzei3_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei3_2.Location = New System.Drawing.Point(363, 142)
        Me.txtTodofukenminzei3_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTodofukenminzei3_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTodofukenminzei3_2.Name = "txtTodofukenminzei3_2"
        Me.txtTodofukenminzei3_2.ReadOnly = True
        Me.txtTodofukenminzei3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTodofukenminzei3_2.Size = New System.Drawing.Size(111, 21)
        Me.txtTodofukenminzei3_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei3_2.TabIndex = 27
        Me.txtTodofukenminzei3_2.TabStop = False
        Me.txtTodofukenminzei3_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTodofukenminzei3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTodofukenminzei3_2.Value = Nothing
        '
        'txtTodofukenminzei3_1
        '
        Me.txtTodofukenminzei3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTodofukenminzei3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTodofukenminzei3_1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTodofukenminzei3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei3_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTodofukenminzei3_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei3_1.Location = New System.Drawing.Point(363, 118)
        Me.txtTodofukenminzei3_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTodofukenminzei3_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTodofukenminzei3_1.Name = "txtTodofukenminzei3_1"
        Me.txtTodofukenminzei3_1.ReadOnly = True
        Me.txtTodofukenminzei3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTodofukenminzei3_1.Size = New System.Drawing.Size(111, 21)
        Me.txtTodofukenminzei3_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei3_1.TabIndex = 26
        Me.txtTodofukenminzei3_1.TabStop = False
        Me.txtTodofukenminzei3_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTodofukenminzei3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTodofukenminzei3_1.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Height
        Me.JalnorexLine25.Location = New System.Drawing.Point(361, 140)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(115, 1)
    End Sub
    End Class
