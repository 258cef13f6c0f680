Partial Class frmHtsWB16x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtM2_No13
        '
        Me.txtM2_No13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No13.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No13.Location = New System.Drawing.Point(434, 529)
        Me.txtM2_No13.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No13.MenuRightEnabled = True
        Me.txtM2_No13.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No13.Name = "txtM2_No13"
        Me.txtM2_No13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No13.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No13.TabIndex = 53
        Me.txtM2_No13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No13.Value = Nothing
        '
        'txtM1_No13
        '
        Me.txtM1_No13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No13.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM1_No13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No13.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No13.Location = New System.Drawing.Point(327, 529)
        Me.txtM1_No13.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No13.MenuRightEnabled = True
        Me.txtM1_No13.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No13.Name = "txtM1_No13"
        Me.txtM1_No13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No13.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No13.TabIndex = 20
        Me.txtM1_No13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No13.Value = Nothing
        '
        'txtM4_No12
        '
        Me.txtM4_No12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No12.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM4_No12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No12.Location = New System.Drawing.Point(647, 490)
        Me.txtM4_No12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No12.MenuRightEnabled = True
        Me.txtM4_No12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No12.Name = "txtM4_No12"
        Me.txtM4_No12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No12.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No12.TabIndex = 110
        Me.txtM4_No12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No12.Value = Nothing
        '
        'txtM3_No12
        '
        Me.txtM3_No12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No12.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM3_No12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No12.Location = New System.Drawing.Point(541, 490)
        Me.txtM3_No12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No12.MenuRightEnabled = True
        Me.txtM3_No12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No12.Name = "txtM3_No12"
        Me.txtM3_No12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No12.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No12.TabIndex = 85
        Me.txtM3_No12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No12.Value = Nothing
        '
        'txtM2_No12
        '
        Me.txtM2_No12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No12.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM2_No12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No12.Location = New System.Drawing.Point(434, 490)
        Me.txtM2_No12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No12.MenuRightEnabled = True
        Me.txtM2_No12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No12.Name = "txtM2_No12"
        Me.txtM2_No12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No12.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No12.TabIndex = 52
        Me.txtM2_No12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No12.Value = Nothing
        '
        'txtM1_No12
        '
        Me.txtM1_No12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No12.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM1_No12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No12.Location = New System.Drawing.Point(327, 490)
        Me.txtM1_No12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No12.MenuRightEnabled = True
        Me.txtM1_No12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No12.Name = "txtM1_No12"
        Me.txtM1_No12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No12.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No12.TabIndex = 19
        Me.txtM1_No12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No12.Value = Nothing
        '
        'txtM4_No11
        '
        Me.txtM4_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No11.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM4_No11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No11.Location = New System.Drawing.Point(647, 456)
        Me.txtM4_No11.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No11.MenuRightEnabled = True
        Me.txtM4_No11.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No11.Name = "txtM4_No11"
        Me.txtM4_No11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No11.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No11.TabIndex = 109
        Me.txtM4_No11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No11.Value = Nothing
        '
        'txtM3_No11
        '
        Me.txtM3_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No11.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM3_No11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No11.Location = New System.Drawing.Point(541, 456)
        Me.txtM3_No11.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No11.MenuRightEnabled = True
        Me.txtM3_No11.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No11.Name = "txtM3_No11"
        Me.txtM3_No11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No11.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No11.TabIndex = 84
        Me.txtM3_No11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No11.Value = Nothing
        '
        'txtM2_No11
        '
        Me.txtM2_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No11.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM2_No11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No11.Location = New System.Drawing.Point(434, 456)
        Me.txtM2_No11.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No11.MenuRightEnabled = True
        Me.txtM2_No11.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No11.Name = "txtM2_No11"
        Me.txtM2_No11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No11.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No11.TabIndex = 51
        Me.txtM2_No11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No11.Value = Nothing
        '
        'txtM1_No11
        '
        Me.txtM1_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No11.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM1_No11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No11.Location = New System.Drawing.Point(327, 456)
        Me.txtM1_No11.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No11.MenuRightEnabled = True
        Me.txtM1_No11.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No11.Name = "txtM1_No11"
        Me.txtM1_No11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No11.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No11.TabIndex = 18
        Me.txtM1_No11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No11.Value = Nothing
        '
        'txtM4_No16
        '
        Me.txtM4_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No16.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM4_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No16.Location = New System.Drawing.Point(647, 635)
        Me.txtM4_No16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No16.MenuRightEnabled = True
        Me.txtM4_No16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No16.Name = "txtM4_No16"
        Me.txtM4_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No16.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No16.TabIndex = 114
        Me.txtM4_No16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No16.Value = Nothing
        '
        'txtM3_No16
        '
        Me.txtM3_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No16.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM3_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No16.Location = New System.Drawing.Point(541, 635)
        Me.txtM3_No16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No16.MenuRightEnabled = True
        Me.txtM3_No16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No16.Name = "txtM3_No16"
        Me.txtM3_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No16.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16.TabIndex = 89
        Me.txtM3_No16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No16.Value = Nothing
        '
        'txtM2_No16
        '
        Me.txtM2_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No16.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM2_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No16.Location = New System.Drawing.Point(434, 635)
        Me.txtM2_No16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No16.MenuRightEnabled = True
        Me.txtM2_No16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No16.Name = "txtM2_No16"
        Me.txtM2_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No16.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16.TabIndex = 56
        Me.txtM2_No16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No16.Value = Nothing
        '
        'txtM1_No16
        '
        Me.txtM1_No16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No16.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM1_No16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No16.Location = New System.Drawing.Point(327, 635)
        Me.txtM1_No16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No16.MenuRightEnabled = True
        Me.txtM1_No16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No16.Name = "txtM1_No16"
        Me.txtM1_No16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No16.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16.TabIndex = 23
        Me.txtM1_No16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No16.Value = Nothing
        '
        'txtM4_No15
        '
        Me.txtM4_No15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No15.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM4_No15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No15.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No15.Location = New System.Drawing.Point(647, 601)
        Me.txtM4_No15.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No15.MenuRightEnabled = True
        Me.txtM4_No15.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No15.Name = "txtM4_No15"
        Me.txtM4_No15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No15.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No15.TabIndex = 113
        Me.txtM4_No15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No15.Value = Nothing
        '
        'txtM3_No15
        '
        Me.txtM3_No15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No15.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM3_No15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No15.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No15.Location = New System.Drawing.Point(541, 601)
        Me.txtM3_No15.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No15.MenuRightEnabled = True
        Me.txtM3_No15.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No15.Name = "txtM3_No15"
        Me.txtM3_No15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No15.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No15.TabIndex = 88
        Me.txtM3_No15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No15.Value = Nothing
        '
        'txtM2_No15
        '
        Me.txtM2_No15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
