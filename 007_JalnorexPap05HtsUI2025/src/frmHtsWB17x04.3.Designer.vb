Partial Class frmHtsWB17x04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.txtM2_No07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No07.HighlightText = True
        Me.txtM2_No07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No07.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtM2_No07.IsScaleChanging = False
        Me.txtM2_No07.Location = New System.Drawing.Point(484, 289)
        Me.txtM2_No07.MaxLength = 12
        Me.txtM2_No07.MaxRow = 2
        Me.txtM2_No07.Name = "txtM2_No07"
        Me.txtM2_No07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No07.Size = New System.Drawing.Size(76, 28)
        Me.txtM2_No07.TabIndex = 66
        Me.txtM2_No07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM3_No07
        '
        Me.txtM3_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No07.HighlightText = True
        Me.txtM3_No07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No07.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
        Me.txtM3_No07.IsScaleChanging = False
        Me.txtM3_No07.Location = New System.Drawing.Point(631, 289)
        Me.txtM3_No07.MaxLength = 12
        Me.txtM3_No07.MaxRow = 2
        Me.txtM3_No07.Name = "txtM3_No07"
        Me.txtM3_No07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No07.Size = New System.Drawing.Size(76, 28)
        Me.txtM3_No07.TabIndex = 123
        Me.txtM3_No07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM1_No08_Under
        '
        Me.txtM1_No08_Under.BackColor = System.Drawing.Color.White
        Me.txtM1_No08_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No08_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM1_No08_Under.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM1_No08_Under.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM1_No08_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM1_No08_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No08_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No08_Under.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM1_No08_Under.Location = New System.Drawing.Point(377, 333)
        Me.txtM1_No08_Under.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM1_No08_Under.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM1_No08_Under.Name = "txtM1_No08_Under"
        Me.txtM1_No08_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No08_Under.Size = New System.Drawing.Size(58, 14)
        Me.txtM1_No08_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No08_Under.TabIndex = 11
        Me.txtM1_No08_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No08_Under.Value = Nothing
        '
        'txtM2_No08_Under
        '
        Me.txtM2_No08_Under.BackColor = System.Drawing.Color.White
        Me.txtM2_No08_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No08_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM2_No08_Under.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM2_No08_Under.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM2_No08_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM2_No08_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No08_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No08_Under.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM2_No08_Under.Location = New System.Drawing.Point(526, 333)
        Me.txtM2_No08_Under.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM2_No08_Under.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM2_No08_Under.Name = "txtM2_No08_Under"
        Me.txtM2_No08_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No08_Under.Size = New System.Drawing.Size(58, 14)
        Me.txtM2_No08_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No08_Under.TabIndex = 68
        Me.txtM2_No08_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No08_Under.Value = Nothing
        '
        'txtM3_No08_Under
        '
        Me.txtM3_No08_Under.BackColor = System.Drawing.Color.White
        Me.txtM3_No08_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No08_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM3_No08_Under.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM3_No08_Under.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM3_No08_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM3_No08_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No08_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No08_Under.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM3_No08_Under.Location = New System.Drawing.Point(674, 333)
        Me.txtM3_No08_Under.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM3_No08_Under.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM3_No08_Under.Name = "txtM3_No08_Under"
        Me.txtM3_No08_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No08_Under.Size = New System.Drawing.Size(58, 14)
        Me.txtM3_No08_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No08_Under.TabIndex = 125
        Me.txtM3_No08_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No08_Under.Value = Nothing
        '
        'txtM1_No09_Under
        '
        Me.txtM1_No09_Under.BackColor = System.Drawing.Color.White
        Me.txtM1_No09_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No09_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM1_No09_Under.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM1_No09_Under.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM1_No09_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM1_No09_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No09_Under.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM1_No09_Under.Location = New System.Drawing.Point(377, 363)
        Me.txtM1_No09_Under.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM1_No09_Under.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM1_No09_Under.Name = "txtM1_No09_Under"
        Me.txtM1_No09_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No09_Under.Size = New System.Drawing.Size(58, 14)
        Me.txtM1_No09_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09_Under.TabIndex = 13
        Me.txtM1_No09_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No09_Under.Value = Nothing
        '
        'txtM2_No09_Under
        '
        Me.txtM2_No09_Under.BackColor = System.Drawing.Color.White
        Me.txtM2_No09_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No09_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM2_No09_Under.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM2_No09_Under.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM2_No09_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM2_No09_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No09_Under.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM2_No09_Under.Location = New System.Drawing.Point(526, 363)
        Me.txtM2_No09_Under.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM2_No09_Under.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM2_No09_Under.Name = "txtM2_No09_Under"
        Me.txtM2_No09_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No09_Under.Size = New System.Drawing.Size(58, 14)
        Me.txtM2_No09_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09_Under.TabIndex = 70
        Me.txtM2_No09_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No09_Under.Value = Nothing
        '
        'txtM3_No09_Under
        '
        Me.txtM3_No09_Under.BackColor = System.Drawing.Color.White
        Me.txtM3_No09_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No09_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM3_No09_Under.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM3_No09_Under.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM3_No09_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM3_No09_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No09_Under.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM3_No09_Under.Location = New System.Drawing.Point(674, 363)
        Me.txtM3_No09_Under.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM3_No09_Under.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM3_No09_Under.Name = "txtM3_No09_Under"
        Me.txtM3_No09_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No09_Under.Size = New System.Drawing.Size(58, 14)
        Me.txtM3_No09_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09_Under.TabIndex = 127
        Me.txtM3_No09_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No09_Under.Value = Nothing
        '
        'txtM1_No10_Under
        '
        Me.txtM1_No10_Under.BackColor = System.Drawing.Color.White
        Me.txtM1_No10_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No10_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM1_No10_Under.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM1_No10_Under.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM1_No10_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM1_No10_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No10_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No10_Under.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM1_No10_Under.Location = New System.Drawing.Point(377, 393)
        Me.txtM1_No10_Under.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM1_No10_Under.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM1_No10_Under.Name = "txtM1_No10_Under"
        Me.txtM1_No10_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No10_Under.Size = New System.Drawing.Size(58, 14)
        Me.txtM1_No10_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No10_Under.TabIndex = 15
        Me.txtM1_No10_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No10_Under.Value = Nothing
        '
        'txtM2_No10_Under
        '
        Me.txtM2_No10_Under.BackColor = System.Drawing.Color.White
        Me.txtM2_No10_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No10_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM2_No10_Under.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM2_No10_Under.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM2_No10_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM2_No10_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No10_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No10_Under.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM2_No10_Under.Location = New System.Drawing.Point(526, 393)
        Me.txtM2_No10_Under.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM2_No10_Under.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM2_No10_Under.Name = "txtM2_No10_Under"
        Me.txtM2_No10_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No10_Under.Size = New System.Drawing.Size(58, 14)
        Me.txtM2_No10_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No10_Under.TabIndex = 72
        Me.txtM2_No10_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No10_Under.Value = Nothing
        '
        'txtM3_No10_Under
        '
        Me.txtM3_No10_Under.BackColor = System.Drawing.Color.White
        Me.txtM3_No10_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No10_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM3_No10_Under.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM3_No10_Under.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM3_No10_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM3_No10_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No10_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No10_Under.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM3_No10_Under.Location = New System.Drawing.Point(674, 393)
        Me.txtM3_No10_Under.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM3_No10_Under.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM3_No10_Under.Name = "txtM3_No10_Under"
        Me.txtM3_No10_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No10_Under.Size = New System.Drawing.Size(58, 14)
        Me.txtM3_No10_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No10_Under.TabIndex = 129
        Me.txtM3_No10_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No10_Under.Value = Nothing
        '
        'txtM1_No12_Over
        '
        Me.txtM1_No12_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No12_Over.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM1_No12_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No12_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No12_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No12_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No12_Over.Location = New System.Drawing.Point(325, 443)
        Me.txtM1_No12_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No12_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No12_Over.Name = "txtM1_No12_Over"
        Me.txtM1_No12_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No12_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM1_No12_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No12_Over.TabIndex = 18
        Me.txtM1_No12_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No12_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No12_Over.Value = Nothing
        '
        'txtM1_No12_Under
        '
        Me.txtM1_No12_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No12_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM1_No12_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No12_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No12_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No12_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No12_Under.Location = New System.Drawing.Point(311, 456)
        Me.txtM1_No12_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No12_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No12_Under.Name = "txtM1_No12_Under"
        Me.txtM1_No12_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No12_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM1_No12_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No12_Under.TabIndex = 19
        Me.txtM1_No12_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No12_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No12_Under.Value = Nothing
        '
        'txtM2_No12_Under
        '
        Me.txtM2_No12_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No12_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM2_No12_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No12_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No12_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No12_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No12_Under.Location = New System.Drawing.Point(460, 456)
        Me.txtM2_No12_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No12_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No12_Under.Name = "txtM2_No12_Under"
        Me.txtM2_No12_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No12_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM2_No12_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No12_Under.TabIndex = 76
        Me.txtM2_No12_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No12_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No12_Under.Value = Nothing
        '
        'txtM2_No12_Over
        '
        Me.txtM2_No12_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No12_Over.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM2_No12_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No12_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No12_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No12_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No12_Over.Location = New System.Drawing.Point(473, 443)
        Me.txtM2_No12_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No12_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No12_Over.Name = "txtM2_No12_Over"
        Me.txtM2_No12_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No12_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM2_No12_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No12_Over.TabIndex = 75
        Me.txtM2_No12_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No12_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No12_Over.Value = Nothing
        '
        'txtM3_No12_Under
        '
        Me.txtM3_No12_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No12_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM3_No12_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No12_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No12_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No12_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No12_Under.Location = New System.Drawing.Point(608, 456)
        Me.txtM3_No12_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No12_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No12_Under.Name = "txtM3_No12_Under"
        Me.txtM3_No12_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No12_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM3_No12_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No12_Under.TabIndex = 133
        Me.txtM3_No12_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No12_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No12_Under.Value = Nothing
        '
        'txtM3_No12_Over
        '
        Me.txtM3_No12_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No12_Over.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtM3_No12_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
    End Sub

End Class
