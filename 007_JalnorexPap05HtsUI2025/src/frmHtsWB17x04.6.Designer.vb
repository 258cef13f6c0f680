Partial Public Class frmHtsWB17x04
    Inherits frmHtsTreePageBase3

    '''<summary>
    '''InitializeComponent メソッド
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.txtM3_No16_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM3_No16_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM3_No16_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16_Under.TabIndex = 145
        Me.txtM3_No16_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No16_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No16_Under.Value = Nothing
        '
        'txtM3_No16_Over
        '
        Me.txtM3_No16_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No16_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM3_No16_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No16_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No16_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No16_Over.Location = New System.Drawing.Point(620, 565)
        Me.txtM3_No16_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No16_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No16_Over.Name = "txtM3_No16_Over"
        Me.txtM3_No16_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM3_No16_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM3_No16_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16_Over.TabIndex = 144
        Me.txtM3_No16_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No16_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No16_Over.Value = Nothing
        '
        'txtM1_No17_Under_Tani
        '
        Me.txtM1_No17_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No17_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No17_Under_Tani.HighlightText = True
        Me.txtM1_No17_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No17_Under_Tani.Location = New System.Drawing.Point(419, 608)
        Me.txtM1_No17_Under_Tani.MaxLength = 4
        Me.txtM1_No17_Under_Tani.Name = "txtM1_No17_Under_Tani"
        Me.txtM1_No17_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM1_No17_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM1_No17_Under_Tani.TabIndex = 35
        Me.txtM1_No17_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM1_No17_Under
        '
        Me.txtM1_No17_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No17_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM1_No17_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No17_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No17_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No17_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No17_Under.Location = New System.Drawing.Point(311, 608)
        Me.txtM1_No17_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No17_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No17_Under.Name = "txtM1_No17_Under"
        Me.txtM1_No17_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM1_No17_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM1_No17_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No17_Under.TabIndex = 34
        Me.txtM1_No17_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No17_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No17_Under.Value = Nothing
        '
        'txtM1_No17_Over
        '
        Me.txtM1_No17_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No17_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM1_No17_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No17_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No17_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No17_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No17_Over.Location = New System.Drawing.Point(325, 595)
        Me.txtM1_No17_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No17_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No17_Over.Name = "txtM1_No17_Over"
        Me.txtM1_No17_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM1_No17_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM1_No17_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No17_Over.TabIndex = 33
        Me.txtM1_No17_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No17_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No17_Over.Value = Nothing
        '
        'txtM2_No17_Under_Tani
        '
        Me.txtM2_No17_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No17_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No17_Under_Tani.HighlightText = True
        Me.txtM2_No17_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No17_Under_Tani.Location = New System.Drawing.Point(568, 608)
        Me.txtM2_No17_Under_Tani.MaxLength = 4
        Me.txtM2_No17_Under_Tani.Name = "txtM2_No17_Under_Tani"
        Me.txtM2_No17_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM2_No17_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM2_No17_Under_Tani.TabIndex = 92
        Me.txtM2_No17_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM2_No17_Under
        '
        Me.txtM2_No17_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No17_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM2_No17_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No17_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No17_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No17_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No17_Under.Location = New System.Drawing.Point(460, 608)
        Me.txtM2_No17_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No17_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No17_Under.Name = "txtM2_No17_Under"
        Me.txtM2_No17_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM2_No17_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM2_No17_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No17_Under.TabIndex = 91
        Me.txtM2_No17_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No17_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No17_Under.Value = Nothing
        '
        'txtM2_No17_Over
        '
        Me.txtM2_No17_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No17_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM2_No17_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No17_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No17_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No17_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No17_Over.Location = New System.Drawing.Point(473, 595)
        Me.txtM2_No17_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No17_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No17_Over.Name = "txtM2_No17_Over"
        Me.txtM2_No17_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM2_No17_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM2_No17_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No17_Over.TabIndex = 90
        Me.txtM2_No17_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No17_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No17_Over.Value = Nothing
        '
        'txtM3_No17_Under_Tani
        '
        Me.txtM3_No17_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No17_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No17_Under_Tani.HighlightText = True
        Me.txtM3_No17_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No17_Under_Tani.Location = New System.Drawing.Point(716, 608)
        Me.txtM3_No17_Under_Tani.MaxLength = 4
        Me.txtM3_No17_Under_Tani.Name = "txtM3_No17_Under_Tani"
        Me.txtM3_No17_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM3_No17_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM3_No17_Under_Tani.TabIndex = 149
        Me.txtM3_No17_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM3_No17_Under
        '
        Me.txtM3_No17_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No17_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM3_No17_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No17_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No17_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No17_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No17_Under.Location = New System.Drawing.Point(608, 608)
        Me.txtM3_No17_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No17_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No17_Under.Name = "txtM3_No17_Under"
        Me.txtM3_No17_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM3_No17_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM3_No17_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No17_Under.TabIndex = 148
        Me.txtM3_No17_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No17_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No17_Under.Value = Nothing
        '
        'txtM3_No17_Over
        '
        Me.txtM3_No17_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No17_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM3_No17_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No17_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No17_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No17_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No17_Over.Location = New System.Drawing.Point(620, 595)
        Me.txtM3_No17_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No17_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No17_Over.Name = "txtM3_No17_Over"
        Me.txtM3_No17_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM3_No17_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM3_No17_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No17_Over.TabIndex = 147
        Me.txtM3_No17_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No17_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No17_Over.Value = Nothing
        '
        'txtM1_No18_Over
        '
        Me.txtM1_No18_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No18_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM1_No18_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No18_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No18_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No18_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No18_Over.Location = New System.Drawing.Point(343, 624)
        Me.txtM1_No18_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No18_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No18_Over.Name = "txtM1_No18_Over"
        Me.txtM1_No18_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM1_No18_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM1_No18_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No18_Over.TabIndex = 36
        Me.txtM1_No18_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No18_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No18_Over.Value = Nothing
        '
        'txtM2_No18_Over
        '
        Me.txtM2_No18_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No18_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM2_No18_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No18_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No18_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No18_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No18_Over.Location = New System.Drawing.Point(492, 624)
        Me.txtM2_No18_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No18_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No18_Over.Name = "txtM2_No18_Over"
        Me.txtM2_No18_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM2_No18_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM2_No18_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No18_Over.TabIndex = 93
        Me.txtM2_No18_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No18_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No18_Over.Value = Nothing
        '
        'txtM3_No18_Over
        '
        Me.txtM3_No18_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No18_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM3_No18_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No18_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No18_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No18_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No18_Over.Location = New System.Drawing.Point(641, 624)
        Me.txtM3_No18_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No18_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No18_Over.Name = "txtM3_No18_Over"
        Me.txtM3_No18_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM3_No18_Over.Size = New System.Drawing.Size(66, 13)
        Me.txtM3_No18_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No18_Over.TabIndex = 150
        Me.txtM3_No18_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No18_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No18_Over.Value = Nothing
        '
        'txtM3_No18_Under
        '
        Me.txtM3_No18_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No18_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM3_No18_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No18_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No18_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No18_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No18_Under.Location = New System.Drawing.Point(641, 639)
        Me.txtM3_No18_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No18_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No18_Under.Name = "txtM3_No18_Under"
        Me.txtM3_No18_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM3_No18_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM3_No18_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No18_Under.TabIndex = 151
        Me.txtM3_No18_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No18_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No18_Under.Value = Nothing
        '
        'txtM2_No18_Under
        '
        Me.txtM2_No18_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No18_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM2_No18_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No18_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No18_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No18_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No18_Under.Location = New System.Drawing.Point(492, 639)
        Me.txtM2_No18_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No18_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No18_Under.Name = "txtM2_No18_Under"
        Me.txtM2_No18_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM2_No18_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM2_No18_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No18_Under.TabIndex = 94
        Me.txtM2_No18_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No18_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No18_Under.Value = Nothing
        '
        'txtM1_No18_Under
        '
        Me.txtM1_No18_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No18_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM1_No18_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No18_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No18_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No18_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No18_Under.Location = New System.Drawing.Point(343, 639)
        Me.txtM1_No18_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No18_Under.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No18_Under.Name = "txtM1_No18_Under"
        Me.txtM1_No18_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveFocusNext, GrapeCity.Win.Input.KeyActions.MoveFocusPrevious})
        Me.txtM1_No18_Under.Size = New System.Drawing.Size(66, 13)
        Me.txtM1_No18_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No18_Under.TabIndex = 37
        Me.txtM1_No18_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No18_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No18_Under.Value = Nothing
        '
        'txtM3_No20_Under
        '
        Me.txtM3_No20_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No20_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM3_No20_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No20_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No20_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No20_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No20_Under.Location = New System.Drawing.Point(641, 700)
        Me.txtM3_No20_Under.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
    End Sub

End Class
