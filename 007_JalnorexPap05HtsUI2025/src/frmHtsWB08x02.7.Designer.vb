Partial Class frmHtsWB08x02
    Inherits frmHtsTreePageBase3

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtM3_No13_Over_Tani
        '
        Me.txtM3_No13_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM3_No13_Over_Tani.TabIndex = 103
        Me.txtM3_No13_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No13_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'txtM3_No14_Over_Tani
        '
        Me.txtM3_No14_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No14_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No14_Over_Tani.HighlightText = True
        Me.txtM3_No14_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No14_Over_Tani.Location = New System.Drawing.Point(619, 504)
        Me.txtM3_No14_Over_Tani.MaxLength = 4
        Me.txtM3_No14_Over_Tani.Name = "txtM3_No14_Over_Tani"
        Me.txtM3_No14_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM3_No14_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM3_No14_Over_Tani.TabIndex = 106
        Me.txtM3_No14_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No14_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'txtM3_No15_Over_Tani
        '
        Me.txtM3_No15_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No15_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No15_Over_Tani.HighlightText = True
        Me.txtM3_No15_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No15_Over_Tani.Location = New System.Drawing.Point(619, 539)
        Me.txtM3_No15_Over_Tani.MaxLength = 4
        Me.txtM3_No15_Over_Tani.Name = "txtM3_No15_Over_Tani"
        Me.txtM3_No15_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM3_No15_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM3_No15_Over_Tani.TabIndex = 109
        Me.txtM3_No15_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No15_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'txtM3_No16_Over_Tani
        '
        Me.txtM3_No16_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No16_Over_Tani.HighlightText = True
        Me.txtM3_No16_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No16_Over_Tani.Location = New System.Drawing.Point(619, 573)
        Me.txtM3_No16_Over_Tani.MaxLength = 4
        Me.txtM3_No16_Over_Tani.Name = "txtM3_No16_Over_Tani"
        Me.txtM3_No16_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM3_No16_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM3_No16_Over_Tani.TabIndex = 112
        Me.txtM3_No16_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No16_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'txtM3_No17_Over_Tani
        '
        Me.txtM3_No17_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No17_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No17_Over_Tani.HighlightText = True
        Me.txtM3_No17_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No17_Over_Tani.Location = New System.Drawing.Point(619, 605)
        Me.txtM3_No17_Over_Tani.MaxLength = 4
        Me.txtM3_No17_Over_Tani.Name = "txtM3_No17_Over_Tani"
        Me.txtM3_No17_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM3_No17_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM3_No17_Over_Tani.TabIndex = 115
        Me.txtM3_No17_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No17_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'txtM3_No19
        '
        Me.txtM3_No19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No19.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM3_No19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM3_No19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No19.Location = New System.Drawing.Point(545, 684)
        Me.txtM3_No19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No19.Name = "txtM3_No19"
        Me.txtM3_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM3_No19.Size = New System.Drawing.Size(96, 16)
        Me.txtM3_No19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No19.TabIndex = 118
        Me.txtM3_No19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM3_No19.Value = Nothing
        '
        'txtM3_No20
        '
        Me.txtM3_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM3_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM3_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No20.Location = New System.Drawing.Point(545, 726)
        Me.txtM3_No20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No20.Name = "txtM3_No20"
        Me.txtM3_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM3_No20.Size = New System.Drawing.Size(96, 16)
        Me.txtM3_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No20.TabIndex = 119
        Me.txtM3_No20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM3_No20.Value = Nothing
        '
        'txtM3_No21
        '
        Me.txtM3_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No21.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM3_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM3_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No21.Location = New System.Drawing.Point(545, 775)
        Me.txtM3_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No21.Name = "txtM3_No21"
        Me.txtM3_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM3_No21.Size = New System.Drawing.Size(96, 16)
        Me.txtM3_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No21.TabIndex = 120
        Me.txtM3_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM3_No21.Value = Nothing
        '
        'txtM3_No22
        '
        Me.txtM3_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No22.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM3_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM3_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No22.Location = New System.Drawing.Point(545, 813)
        Me.txtM3_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No22.Name = "txtM3_No22"
        Me.txtM3_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM3_No22.Size = New System.Drawing.Size(96, 16)
        Me.txtM3_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No22.TabIndex = 121
        Me.txtM3_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM3_No22.Value = Nothing
        '
        'txtM3_No23
        '
        Me.txtM3_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM3_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM3_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No23.Location = New System.Drawing.Point(545, 846)
        Me.txtM3_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No23.Name = "txtM3_No23"
        Me.txtM3_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM3_No23.Size = New System.Drawing.Size(96, 16)
        Me.txtM3_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No23.TabIndex = 122
        Me.txtM3_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM3_No23.Value = Nothing
        '
        'txtM3_No24
        '
        Me.txtM3_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No24.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM3_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM3_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No24.Location = New System.Drawing.Point(545, 891)
        Me.txtM3_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No24.Name = "txtM3_No24"
        Me.txtM3_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM3_No24.Size = New System.Drawing.Size(96, 16)
        Me.txtM3_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No24.TabIndex = 123
        Me.txtM3_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM3_No24.Value = Nothing
        '
        'txtM3_No25
        '
        Me.txtM3_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No25.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM3_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM3_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No25.Location = New System.Drawing.Point(545, 935)
        Me.txtM3_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No25.Name = "txtM3_No25"
        Me.txtM3_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM3_No25.Size = New System.Drawing.Size(96, 16)
        Me.txtM3_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No25.TabIndex = 124
        Me.txtM3_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM3_No25.Value = Nothing
        '
        'txtM4_No18
        '
        Me.txtM4_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM4_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM4_No18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No18.Location = New System.Drawing.Point(651, 649)
        Me.txtM4_No18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No18.Name = "txtM4_No18"
        Me.txtM4_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM4_No18.Size = New System.Drawing.Size(96, 16)
        Me.txtM4_No18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No18.TabIndex = 158
        Me.txtM4_No18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM4_No18.Value = Nothing
        '
        'chkM4_No11_Ari
        '
        Me.chkM4_No11_Ari.BackColor = System.Drawing.Color.White
        Me.chkM4_No11_Ari.BackColorInternal = System.Drawing.Color.White
        Me.chkM4_No11_Ari.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM4_No11_Ari.Location = New System.Drawing.Point(656, 420)
        Me.chkM4_No11_Ari.Name = "chkM4_No11_Ari"
        Me.chkM4_No11_Ari.Size = New System.Drawing.Size(16, 16)
        Me.chkM4_No11_Ari.TabIndex = 139
        '
        'chkM4_No11_Nashi
        '
        Me.chkM4_No11_Nashi.BackColor = System.Drawing.Color.White
        Me.chkM4_No11_Nashi.BackColorInternal = System.Drawing.Color.White
        Me.chkM4_No11_Nashi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM4_No11_Nashi.Location = New System.Drawing.Point(696, 420)
        Me.chkM4_No11_Nashi.Name = "chkM4_No11_Nashi"
        Me.chkM4_No11_Nashi.Size = New System.Drawing.Size(16, 16)
        Me.chkM4_No11_Nashi.TabIndex = 140
        '
        'chkM4_No12_Ari
        '
        Me.chkM4_No12_Ari.BackColor = System.Drawing.Color.White
        Me.chkM4_No12_Ari.BackColorInternal = System.Drawing.Color.White
        Me.chkM4_No12_Ari.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM4_No12_Ari.Location = New System.Drawing.Point(656, 451)
        Me.chkM4_No12_Ari.Name = "chkM4_No12_Ari"
        Me.chkM4_No12_Ari.Size = New System.Drawing.Size(16, 16)
        Me.chkM4_No12_Ari.TabIndex = 141
        '
        'chkM4_No12_Nashi
        '
        Me.chkM4_No12_Nashi.BackColor = System.Drawing.Color.White
        Me.chkM4_No12_Nashi.BackColorInternal = System.Drawing.Color.White
        Me.chkM4_No12_Nashi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM4_No12_Nashi.Location = New System.Drawing.Point(696, 451)
        Me.chkM4_No12_Nashi.Name = "chkM4_No12_Nashi"
        Me.chkM4_No12_Nashi.Size = New System.Drawing.Size(16, 16)
        Me.chkM4_No12_Nashi.TabIndex = 142
        '
        'txtM4_No05
        '
        Me.txtM4_No05.BackColor = System.Drawing.Color.White
        Me.txtM4_No05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No05.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM4_No05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM4_No05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM4_No05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM4_No05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No05.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM4_No05.Location = New System.Drawing.Point(669, 236)
        Me.txtM4_No05.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM4_No05.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM4_No05.Name = "txtM4_No05"
        Me.txtM4_No05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM4_No05.Size = New System.Drawing.Size(60, 18)
        Me.txtM4_No05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No05.TabIndex = 129
        Me.txtM4_No05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM4_No05.Value = Nothing
        '
        'txtM4_No06
        '
        Me.txtM4_No06.BackColor = System.Drawing.Color.White
        Me.txtM4_No06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No06.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM4_No06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM4_No06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM4_No06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM4_No06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No06.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM4_No06.Location = New System.Drawing.Point(669, 266)
        Me.txtM4_No06.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM4_No06.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM4_No06.Name = "txtM4_No06"
        Me.txtM4_No06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM4_No06.Size = New System.Drawing.Size(60, 18)
        Me.txtM4_No06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No06.TabIndex = 130
        Me.txtM4_No06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM4_No06.Value = Nothing
        '
        'txtM4_No09_Under
        '
        Me.txtM4_No09_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No09_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM4_No09_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No09_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No09_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No09_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No09_Under.Location = New System.Drawing.Point(646, 367)
        Me.txtM4_No09_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No09_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No09_Under.Name = "txtM4_No09_Under"
        Me.txtM4_No09_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM4_No09_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM4_No09_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No09_Under.TabIndex = 135
        Me.txtM4_No09_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No09_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM4_No09_Under.Value = Nothing
        '
        'txtM4_No10_Under
        '
        Me.txtM4_No10_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No10_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM4_No10_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No10_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No10_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No10_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No10_Under.Location = New System.Drawing.Point(646, 397)
        Me.txtM4_No10_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No10_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No10_Under.Name = "txtM4_No10_Under"
        Me.txtM4_No10_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtM4_No10_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM4_No10_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No10_Under.TabIndex = 138
        Me.txtM4_No10_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No10_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM4_No10_Under.Value = Nothing
        '
        'txtM4_No13_Under
        '
        Me.txtM4_No13_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No13_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtM4_No13_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No13_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No13_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No13_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No13_Under.Location = New System.Drawing.Point(646, 488)
        Me.txtM4_No13_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})

    End Sub

End Class
