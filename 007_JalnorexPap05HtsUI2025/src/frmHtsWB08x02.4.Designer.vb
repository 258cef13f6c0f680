Partial Class frmHtsWB08x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtM1_No15_Over_Tani
        '
        Me.txtM1_No15_Over_Tani.TabIndex = 27
        Me.txtM1_No15_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No15_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM1_No16_Under
        '
        Me.txtM1_No16_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No16_Under.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtM1_No16_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No16_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No16_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No16_Under.Location = New System.Drawing.Point(326, 588)
        Me.txtM1_No16_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No16_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No16_Under.Name = "txtM1_No16_Under"
        Me.txtM1_No16_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No16_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM1_No16_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16_Under.TabIndex = 31
        Me.txtM1_No16_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No16_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No16_Under.Value = Nothing
        '
        'txtM1_No16_Over_Tani
        '
        Me.txtM1_No16_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No16_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No16_Over_Tani.HighlightText = True
        Me.txtM1_No16_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No16_Over_Tani.Location = New System.Drawing.Point(405, 573)
        Me.txtM1_No16_Over_Tani.MaxLength = 4
        Me.txtM1_No16_Over_Tani.Name = "txtM1_No16_Over_Tani"
        Me.txtM1_No16_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No16_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM1_No16_Over_Tani.TabIndex = 30
        Me.txtM1_No16_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No16_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM1_No17_Under
        '
        Me.txtM1_No17_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No17_Under.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtM1_No17_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No17_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No17_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No17_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No17_Under.Location = New System.Drawing.Point(326, 623)
        Me.txtM1_No17_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No17_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No17_Under.Name = "txtM1_No17_Under"
        Me.txtM1_No17_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No17_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM1_No17_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No17_Under.TabIndex = 34
        Me.txtM1_No17_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No17_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No17_Under.Value = Nothing
        '
        'txtM1_No17_Over_Tani
        '
        Me.txtM1_No17_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No17_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No17_Over_Tani.HighlightText = True
        Me.txtM1_No17_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No17_Over_Tani.Location = New System.Drawing.Point(405, 605)
        Me.txtM1_No17_Over_Tani.MaxLength = 4
        Me.txtM1_No17_Over_Tani.Name = "txtM1_No17_Over_Tani"
        Me.txtM1_No17_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No17_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM1_No17_Over_Tani.TabIndex = 33
        Me.txtM1_No17_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM1_No17_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM1_No19
        '
        Me.txtM1_No19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No19.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtM1_No19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM1_No19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No19.Location = New System.Drawing.Point(331, 684)
        Me.txtM1_No19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No19.Name = "txtM1_No19"
        Me.txtM1_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No19.Size = New System.Drawing.Size(96, 16)
        Me.txtM1_No19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No19.TabIndex = 36
        Me.txtM1_No19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No19.Value = Nothing
        '
        'txtM1_No20
        '
        Me.txtM1_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No20.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtM1_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM1_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No20.Location = New System.Drawing.Point(331, 726)
        Me.txtM1_No20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No20.Name = "txtM1_No20"
        Me.txtM1_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No20.Size = New System.Drawing.Size(96, 16)
        Me.txtM1_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No20.TabIndex = 37
        Me.txtM1_No20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No20.Value = Nothing
        '
        'txtM1_No21
        '
        Me.txtM1_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No21.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtM1_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM1_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No21.Location = New System.Drawing.Point(331, 775)
        Me.txtM1_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No21.Name = "txtM1_No21"
        Me.txtM1_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No21.Size = New System.Drawing.Size(96, 16)
        Me.txtM1_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No21.TabIndex = 38
        Me.txtM1_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No21.Value = Nothing
        '
        'txtM1_No22
        '
        Me.txtM1_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No22.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtM1_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM1_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No22.Location = New System.Drawing.Point(331, 813)
        Me.txtM1_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No22.Name = "txtM1_No22"
        Me.txtM1_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No22.Size = New System.Drawing.Size(96, 16)
        Me.txtM1_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No22.TabIndex = 39
        Me.txtM1_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No22.Value = Nothing
        '
        'txtM1_No23
        '
        Me.txtM1_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No23.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtM1_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM1_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No23.Location = New System.Drawing.Point(331, 846)
        Me.txtM1_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No23.Name = "txtM1_No23"
        Me.txtM1_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No23.Size = New System.Drawing.Size(96, 16)
        Me.txtM1_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No23.TabIndex = 40
        Me.txtM1_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No23.Value = Nothing
        '
        'txtM1_No24
        '
        Me.txtM1_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No24.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtM1_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM1_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No24.Location = New System.Drawing.Point(331, 891)
        Me.txtM1_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No24.Name = "txtM1_No24"
        Me.txtM1_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No24.Size = New System.Drawing.Size(96, 16)
        Me.txtM1_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No24.TabIndex = 41
        Me.txtM1_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No24.Value = Nothing
        '
        'txtM1_No25
        '
        Me.txtM1_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No25.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtM1_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM1_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No25.Location = New System.Drawing.Point(331, 935)
        Me.txtM1_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No25.Name = "txtM1_No25"
        Me.txtM1_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No25.Size = New System.Drawing.Size(96, 16)
        Me.txtM1_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No25.TabIndex = 42
        Me.txtM1_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No25.Value = Nothing
        '
        'txtNo26
        '
        Me.txtNo26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo26.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtNo26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo26.Location = New System.Drawing.Point(604, 966)
        Me.txtNo26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo26.Name = "txtNo26"
        Me.txtNo26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo26.Size = New System.Drawing.Size(128, 20)
        Me.txtNo26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo26.TabIndex = 166
        Me.txtNo26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo26.Value = Nothing
        '
        'txtNo27
        '
        Me.txtNo27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo27.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtNo27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo27.Location = New System.Drawing.Point(604, 997)
        Me.txtNo27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo27.Name = "txtNo27"
        Me.txtNo27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo27.Size = New System.Drawing.Size(128, 20)
        Me.txtNo27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo27.TabIndex = 167
        Me.txtNo27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo27.Value = Nothing
        '
        'txtM2_No18
        '
        Me.txtM2_No18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No18.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtM2_No18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM2_No18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No18.Location = New System.Drawing.Point(438, 649)
        Me.txtM2_No18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No18.Name = "txtM2_No18"
        Me.txtM2_No18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No18.Size = New System.Drawing.Size(96, 16)
        Me.txtM2_No18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No18.TabIndex = 76
        Me.txtM2_No18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No18.Value = Nothing
        '
        'chkM2_No11_Ari
        '
        Me.chkM2_No11_Ari.BackColor = System.Drawing.Color.White
        Me.chkM2_No11_Ari.BackColorInternal = System.Drawing.Color.White
        Me.chkM2_No11_Ari.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM2_No11_Ari.Location = New System.Drawing.Point(443, 420)
        Me.chkM2_No11_Ari.Name = "chkM2_No11_Ari"
        Me.chkM2_No11_Ari.Size = New System.Drawing.Size(16, 16)
        Me.chkM2_No11_Ari.TabIndex = 57
        '
        'chkM2_No11_Nashi
        '
        Me.chkM2_No11_Nashi.BackColor = System.Drawing.Color.White
        Me.chkM2_No11_Nashi.BackColorInternal = System.Drawing.Color.White
        Me.chkM2_No11_Nashi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM2_No11_Nashi.Location = New System.Drawing.Point(483, 420)
        Me.chkM2_No11_Nashi.Name = "chkM2_No11_Nashi"
        Me.chkM2_No11_Nashi.Size = New System.Drawing.Size(16, 16)
        Me.chkM2_No11_Nashi.TabIndex = 58
        '
        'chkM2_No12_Ari
        '
        Me.chkM2_No12_Ari.BackColor = System.Drawing.Color.White
        Me.chkM2_No12_Ari.BackColorInternal = System.Drawing.Color.White
        Me.chkM2_No12_Ari.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM2_No12_Ari.Location = New System.Drawing.Point(443, 451)
        Me.chkM2_No12_Ari.Name = "chkM2_No12_Ari"
        Me.chkM2_No12_Ari.Size = New System.Drawing.Size(16, 16)
        Me.chkM2_No12_Ari.TabIndex = 59
        '
        'chkM2_No12_Nashi
        '
        Me.chkM2_No12_Nashi.BackColor = System.Drawing.Color.White
        Me.chkM2_No12_Nashi.BackColorInternal = System.Drawing.Color.White
        Me.chkM2_No12_Nashi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkM2_No12_Nashi.Location = New System.Drawing.Point(483, 451)
        Me.chkM2_No12_Nashi.Name = "chkM2_No12_Nashi"
        Me.chkM2_No12_Nashi.Size = New System.Drawing.Size(16, 16)
        Me.chkM2_No12_Nashi.TabIndex = 60
        '
        'txtM2_No05
        '
        Me.txtM2_No05.BackColor = System.Drawing.Color.White
        Me.txtM2_No05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No05.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtM2_No05.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM2_No05.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM2_No05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM2_No05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No05.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM2_No05.Location = New System.Drawing.Point(456, 236)
        Me.txtM2_No05.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM2_No05.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM2_No05.Name = "txtM2_No05"
        Me.txtM2_No05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No05.Size = New System.Drawing.Size(60, 18)
        Me.txtM2_No05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No05.TabIndex = 47
        Me.txtM2_No05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No05.Value = Nothing
        '
        'txtM2_No06
        '
        Me.txtM2_No06.BackColor = System.Drawing.Color.White
        Me.txtM2_No06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No06.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtM2_No06.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM2_No06.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM2_No06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM2_No06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No06.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtM2_No06.Location = New System.Drawing.Point(456, 266)
        Me.txtM2_No06.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtM2_No06.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtM2_No06.Name = "txtM2_No06"
        Me.txtM2_No06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No06.Size = New System.Drawing.Size(60, 18)
    End Sub

End Class
