Partial Class frmHtsWB17x04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtM3_No14_Under
        '
        Me.txtM3_No14_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No14_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No14_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No14_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No14_Under.Location = New System.Drawing.Point(608, 517)
        Me.txtM3_No14_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No14_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No14_Under.Name = "txtM3_No14_Under"
        Me.txtM3_No14_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No14_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM3_No14_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No14_Under.TabIndex = 139
        Me.txtM3_No14_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No14_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No14_Under.Value = Nothing
        '
        'txtM3_No14_Over
        '
        Me.txtM3_No14_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No14_Over.ClearAction = GrapeCity.Win.Input.ClearAction.NullSet
        Me.txtM3_No14_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No14_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No14_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No14_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No14_Over.Location = New System.Drawing.Point(620, 504)
        Me.txtM3_No14_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No14_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No14_Over.Name = "txtM3_No14_Over"
        Me.txtM3_No14_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No14_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM3_No14_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No14_Over.TabIndex = 138
        Me.txtM3_No14_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No14_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No14_Over.Value = Nothing
        '
        'txtM1_No15_Under_Tani
        '
        Me.txtM1_No15_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No15_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No15_Under_Tani.HighlightText = True
        Me.txtM1_No15_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No15_Under_Tani.Location = New System.Drawing.Point(419, 547)
        Me.txtM1_No15_Under_Tani.MaxLength = 4
        Me.txtM1_No15_Under_Tani.Name = "txtM1_No15_Under_Tani"
        Me.txtM1_No15_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No15_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM1_No15_Under_Tani.TabIndex = 29
        Me.txtM1_No15_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM1_No15_Under
        '
        Me.txtM1_No15_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No15_Under.ClearAction = GrapeCity.Win.Input.ClearAction.NullSet
        Me.txtM1_No15_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No15_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No15_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No15_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No15_Under.Location = New System.Drawing.Point(311, 547)
        Me.txtM1_No15_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No15_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No15_Under.Name = "txtM1_No15_Under"
        Me.txtM1_No15_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No15_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM1_No15_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No15_Under.TabIndex = 28
        Me.txtM1_No15_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No15_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No15_Under.Value = Nothing
        '
        'txtM1_No15_Over
        '
        Me.txtM1_No15_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No15_Over.ClearAction = GrapeCity.Win.Input.ClearAction.NullSet
        Me.txtM1_No15_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No15_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No15_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No15_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No15_Over.Location = New System.Drawing.Point(325, 534)
        Me.txtM1_No15_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No15_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No15_Over.Name = "txtM1_No15_Over"
        Me.txtM1_No15_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No15_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM1_No15_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No15_Over.TabIndex = 27
        Me.txtM1_No15_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No15_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No15_Over.Value = Nothing
        '
        'txtM2_No15_Under_Tani
        '
        Me.txtM2_No15_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No15_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No15_Under_Tani.HighlightText = True
        Me.txtM2_No15_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No15_Under_Tani.Location = New System.Drawing.Point(568, 547)
        Me.txtM2_No15_Under_Tani.MaxLength = 4
        Me.txtM2_No15_Under_Tani.Name = "txtM2_No15_Under_Tani"
        Me.txtM2_No15_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No15_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM2_No15_Under_Tani.TabIndex = 86
        Me.txtM2_No15_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM2_No15_Under
        '
        Me.txtM2_No15_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No15_Under.ClearAction = GrapeCity.Win.Input.ClearAction.NullSet
        Me.txtM2_No15_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No15_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No15_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No15_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No15_Under.Location = New System.Drawing.Point(460, 547)
        Me.txtM2_No15_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No15_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No15_Under.Name = "txtM2_No15_Under"
        Me.txtM2_No15_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No15_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM2_No15_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No15_Under.TabIndex = 85
        Me.txtM2_No15_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No15_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No15_Under.Value = Nothing
        '
        'txtM2_No15_Over
        '
        Me.txtM2_No15_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No15_Over.ClearAction = GrapeCity.Win.Input.ClearAction.NullSet
        Me.txtM2_No15_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No15_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No15_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No15_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No15_Over.Location = New System.Drawing.Point(473, 534)
        Me.txtM2_No15_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No15_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No15_Over.Name = "txtM2_No15_Over"
        Me.txtM2_No15_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No15_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM2_No15_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No15_Over.TabIndex = 84
        Me.txtM2_No15_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No15_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No15_Over.Value = Nothing
        '
        'txtM3_No15_Under_Tani
        '
        Me.txtM3_No15_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No15_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No15_Under_Tani.HighlightText = True
        Me.txtM3_No15_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No15_Under_Tani.Location = New System.Drawing.Point(716, 547)
        Me.txtM3_No15_Under_Tani.MaxLength = 4
        Me.txtM3_No15_Under_Tani.Name = "txtM3_No15_Under_Tani"
        Me.txtM3_No15_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No15_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM3_No15_Under_Tani.TabIndex = 143
        Me.txtM3_No15_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM3_No15_Under
        '
        Me.txtM3_No15_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No15_Under.ClearAction = GrapeCity.Win.Input.ClearAction.NullSet
        Me.txtM3_No15_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No15_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No15_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No15_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No15_Under.Location = New System.Drawing.Point(608, 547)
        Me.txtM3_No15_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No15_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No15_Under.Name = "txtM3_No15_Under"
        Me.txtM3_No15_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No15_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM3_No15_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No15_Under.TabIndex = 142
        Me.txtM3_No15_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No15_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No15_Under.Value = Nothing
        '
        'txtM3_No15_Over
        '
        Me.txtM3_No15_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No15_Over.ClearAction = GrapeCity.Win.Input.ClearAction.NullSet
        Me.txtM3_No15_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No15_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No15_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No15_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No15_Over.Location = New System.Drawing.Point(620, 534)
        Me.txtM3_No15_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No15_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No15_Over.Name = "txtM3_No15_Over"
        Me.txtM3_No15_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No15_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM3_No15_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No15_Over.TabIndex = 141
        Me.txtM3_No15_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No15_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No15_Over.Value = Nothing
        '
        'txtM1_No16_Under_Tani
        '
        Me.txtM1_No16_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No16_Under_Tani.HighlightText = True
        Me.txtM1_No16_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No16_Under_Tani.Location = New System.Drawing.Point(419, 578)
        Me.txtM1_No16_Under_Tani.MaxLength = 4
        Me.txtM1_No16_Under_Tani.Name = "txtM1_No16_Under_Tani"
        Me.txtM1_No16_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No16_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM1_No16_Under_Tani.TabIndex = 32
        Me.txtM1_No16_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM1_No16_Under
        '
        Me.txtM1_No16_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No16_Under.ClearAction = GrapeCity.Win.Input.ClearAction.NullSet
        Me.txtM1_No16_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No16_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No16_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No16_Under.Location = New System.Drawing.Point(311, 578)
        Me.txtM1_No16_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No16_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No16_Under.Name = "txtM1_No16_Under"
        Me.txtM1_No16_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No16_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM1_No16_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16_Under.TabIndex = 31
        Me.txtM1_No16_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No16_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No16_Under.Value = Nothing
        '
        'txtM1_No16_Over
        '
        Me.txtM1_No16_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No16_Over.ClearAction = GrapeCity.Win.Input.ClearAction.NullSet
        Me.txtM1_No16_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No16_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No16_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No16_Over.Location = New System.Drawing.Point(325, 565)
        Me.txtM1_No16_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No16_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No16_Over.Name = "txtM1_No16_Over"
        Me.txtM1_No16_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No16_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM1_No16_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16_Over.TabIndex = 30
        Me.txtM1_No16_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No16_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No16_Over.Value = Nothing
        '
        'txtM2_No16_Under_Tani
        '
        Me.txtM2_No16_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No16_Under_Tani.HighlightText = True
        Me.txtM2_No16_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No16_Under_Tani.Location = New System.Drawing.Point(568, 578)
        Me.txtM2_No16_Under_Tani.MaxLength = 4
        Me.txtM2_No16_Under_Tani.Name = "txtM2_No16_Under_Tani"
        Me.txtM2_No16_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No16_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM2_No16_Under_Tani.TabIndex = 89
        Me.txtM2_No16_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM2_No16_Under
        '
        Me.txtM2_No16_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No16_Under.ClearAction = GrapeCity.Win.Input.ClearAction.NullSet
        Me.txtM2_No16_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No16_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No16_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No16_Under.Location = New System.Drawing.Point(460, 578)
        Me.txtM2_No16_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No16_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No16_Under.Name = "txtM2_No16_Under"
        Me.txtM2_No16_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No16_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM2_No16_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16_Under.TabIndex = 88
        Me.txtM2_No16_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No16_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No16_Under.Value = Nothing
        '
        'txtM2_No16_Over
        '
        Me.txtM2_No16_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No16_Over.ClearAction = GrapeCity.Win.Input.ClearAction.NullSet
        Me.txtM2_No16_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No16_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No16_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No16_Over.Location = New System.Drawing.Point(473, 565)
        Me.txtM2_No16_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No16_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No16_Over.Name = "txtM2_No16_Over"
        Me.txtM2_No16_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No16_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM2_No16_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16_Over.TabIndex = 87
        Me.txtM2_No16_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No16_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No16_Over.Value = Nothing
        '
        'txtM3_No16_Under_Tani
        '
        Me.txtM3_No16_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No16_Under_Tani.HighlightText = True
        Me.txtM3_No16_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No16_Under_Tani.Location = New System.Drawing.Point(716, 578)
        Me.txtM3_No16_Under_Tani.MaxLength = 4
        Me.txtM3_No16_Under_Tani.Name = "txtM3_No16_Under_Tani"
        Me.txtM3_No16_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No16_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM3_No16_Under_Tani.TabIndex = 146
        Me.txtM3_No16_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM3_No16_Under
        '
        Me.txtM3_No16_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No16_Under.ClearAction = GrapeCity.Win.Input.ClearAction.NullSet
        Me.txtM3_No16_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No16_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No16_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No16_Under.Location = New System.Drawing.Point(608, 578)
        Me.txtM3_No16_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No16_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No16_Under.Name = "txtM3_No16_Under"
    End Sub

End Class
