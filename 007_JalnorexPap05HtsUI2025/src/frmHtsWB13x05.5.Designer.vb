Partial Class frmHtsWB13x05
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    '''<summary>
    '''Windows フォーム デザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        'txtM4_No22
        '
        Me.txtM4_No22.Value = Nothing

        'txtM3_No22
        '
        Me.txtM3_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No22.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM3_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No22.Location = New System.Drawing.Point(469, 624)
        Me.txtM3_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No22.Name = "txtM3_No22"
        Me.txtM3_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No22.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No22.TabIndex = 86
        Me.txtM3_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No22.Value = Nothing

        'txtM2_No22
        '
        Me.txtM2_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No22.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM2_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No22.Location = New System.Drawing.Point(377, 624)
        Me.txtM2_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No22.Name = "txtM2_No22"
        Me.txtM2_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No22.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No22.TabIndex = 55
        Me.txtM2_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No22.Value = Nothing

        'txtM1_No22
        '
        Me.txtM1_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No22.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM1_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No22.Location = New System.Drawing.Point(286, 624)
        Me.txtM1_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No22.Name = "txtM1_No22"
        Me.txtM1_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No22.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No22.TabIndex = 23
        Me.txtM1_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No22.Value = Nothing

        'txtM5_No23
        '
        Me.txtM5_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM5_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No23.Location = New System.Drawing.Point(651, 647)
        Me.txtM5_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No23.Name = "txtM5_No23"
        Me.txtM5_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No23.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No23.TabIndex = 138
        Me.txtM5_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM5_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM5_No23.Value = Nothing

        'txtM4_No23
        '
        Me.txtM4_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM4_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No23.Location = New System.Drawing.Point(560, 647)
        Me.txtM4_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No23.Name = "txtM4_No23"
        Me.txtM4_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No23.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No23.TabIndex = 118
        Me.txtM4_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM4_No23.Value = Nothing

        'txtM3_No23
        '
        Me.txtM3_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM3_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No23.Location = New System.Drawing.Point(469, 647)
        Me.txtM3_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No23.Name = "txtM3_No23"
        Me.txtM3_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No23.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No23.TabIndex = 87
        Me.txtM3_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No23.Value = Nothing

        'txtM2_No23
        '
        Me.txtM2_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM2_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No23.Location = New System.Drawing.Point(377, 647)
        Me.txtM2_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No23.Name = "txtM2_No23"
        Me.txtM2_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No23.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No23.TabIndex = 56
        Me.txtM2_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No23.Value = Nothing

        'txtM1_No23
        '
        Me.txtM1_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM1_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No23.Location = New System.Drawing.Point(286, 647)
        Me.txtM1_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No23.Name = "txtM1_No23"
        Me.txtM1_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No23.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No23.TabIndex = 24
        Me.txtM1_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No23.Value = Nothing

        'txtM5_No24
        '
        Me.txtM5_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No24.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM5_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No24.Location = New System.Drawing.Point(651, 672)
        Me.txtM5_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No24.Name = "txtM5_No24"
        Me.txtM5_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No24.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No24.TabIndex = 139
        Me.txtM5_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM5_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM5_No24.Value = Nothing

        'txtM4_No24
        '
        Me.txtM4_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No24.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM4_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No24.Location = New System.Drawing.Point(560, 672)
        Me.txtM4_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No24.Name = "txtM4_No24"
        Me.txtM4_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No24.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No24.TabIndex = 119
        Me.txtM4_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM4_No24.Value = Nothing

        'txtM3_No24
        '
        Me.txtM3_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No24.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM3_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No24.Location = New System.Drawing.Point(469, 672)
        Me.txtM3_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No24.Name = "txtM3_No24"
        Me.txtM3_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No24.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No24.TabIndex = 88
        Me.txtM3_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No24.Value = Nothing

        'txtM2_No24
        '
        Me.txtM2_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No24.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM2_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No24.Location = New System.Drawing.Point(377, 672)
        Me.txtM2_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No24.Name = "txtM2_No24"
        Me.txtM2_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No24.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No24.TabIndex = 57
        Me.txtM2_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No24.Value = Nothing

        'txtM1_No24
        '
        Me.txtM1_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No24.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM1_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No24.Location = New System.Drawing.Point(286, 672)
        Me.txtM1_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No24.Name = "txtM1_No24"
        Me.txtM1_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No24.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No24.TabIndex = 25
        Me.txtM1_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No24.Value = Nothing

        'txtM5_No25
        '
        Me.txtM5_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No25.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM5_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No25.Location = New System.Drawing.Point(651, 696)
        Me.txtM5_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No25.Name = "txtM5_No25"
        Me.txtM5_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No25.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No25.TabIndex = 140
        Me.txtM5_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM5_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM5_No25.Value = Nothing

        'txtM4_No25
        '
        Me.txtM4_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No25.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM4_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No25.Location = New System.Drawing.Point(560, 696)
        Me.txtM4_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No25.Name = "txtM4_No25"
        Me.txtM4_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No25.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No25.TabIndex = 120
        Me.txtM4_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM4_No25.Value = Nothing

        'txtM3_No25
        '
        Me.txtM3_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No25.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM3_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No25.Location = New System.Drawing.Point(469, 696)
        Me.txtM3_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No25.Name = "txtM3_No25"
        Me.txtM3_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No25.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No25.TabIndex = 89
        Me.txtM3_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No25.Value = Nothing

        'txtM2_No25
        '
        Me.txtM2_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No25.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtM2_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")

    End Sub

End Class
