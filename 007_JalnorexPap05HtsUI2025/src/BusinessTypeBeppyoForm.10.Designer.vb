Partial Public Class frmHtsC06x05x03x02
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'txtHakenmotoRodoTime7
        '
        Me.txtHakenmotoRodoTime7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoTime7.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime7.Location = New System.Drawing.Point(468, 413)
        Me.txtHakenmotoRodoTime7.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakenmotoRodoTime7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime7.Name = "txtHakenmotoRodoTime7"
        Me.txtHakenmotoRodoTime7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoTime7.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoTime7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoTime7.TabIndex = 41
        Me.txtHakenmotoRodoTime7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoTime7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoTime7.Value = Nothing
        '
        'txtHakenmotoShiharaiGaku7
        '
        Me.txtHakenmotoShiharaiGaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoShiharaiGaku7.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValueOrNull
        Me.txtHakenmotoShiharaiGaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoShiharaiGaku7.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku7.Location = New System.Drawing.Point(336, 413)
        Me.txtHakenmotoShiharaiGaku7.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakenmotoShiharaiGaku7.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakenmotoShiharaiGaku7.Name = "txtHakenmotoShiharaiGaku7"
        Me.txtHakenmotoShiharaiGaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoShiharaiGaku7.Size = New System.Drawing.Size(128, 21)
        Me.txtHakenmotoShiharaiGaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku7.TabIndex = 39
        Me.txtHakenmotoShiharaiGaku7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoShiharaiGaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoShiharaiGaku7.Value = Nothing
        '
        'txtHakenmotoAddress7
        '
        Me.txtHakenmotoAddress7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoAddress7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoAddress7.HighlightText = True
        Me.txtHakenmotoAddress7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoAddress7.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.GlobalPrediction
        Me.txtHakenmotoAddress7.IsScaleChanging = False
        Me.txtHakenmotoAddress7.Location = New System.Drawing.Point(146, 391)
        Me.txtHakenmotoAddress7.MaxLength = 20
        Me.txtHakenmotoAddress7.MaxRow = 2
        Me.txtHakenmotoAddress7.Name = "txtHakenmotoAddress7"
        Me.txtHakenmotoAddress7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoAddress7.Size = New System.Drawing.Size(165, 42)
        Me.txtHakenmotoAddress7.TabIndex = 38
        Me.txtHakenmotoAddress7.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoName7
        '
        Me.txtHakenmotoName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoName7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoName7.HighlightText = True
        Me.txtHakenmotoName7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoName7.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.GlobalPrediction
        Me.txtHakenmotoName7.IsScaleChanging = False
        Me.txtHakenmotoName7.Location = New System.Drawing.Point(7, 391)
        Me.txtHakenmotoName7.MaxLength = 16
        Me.txtHakenmotoName7.MaxRow = 2
        Me.txtHakenmotoName7.Name = "txtHakenmotoName7"
        Me.txtHakenmotoName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoName7.Size = New System.Drawing.Size(135, 42)
        Me.txtHakenmotoName7.TabIndex = 37
        Me.txtHakenmotoName7.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoRodoNin7
        '
        Me.txtHakenmotoRodoNin7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin7.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValueOrNull
        Me.txtHakenmotoRodoNin7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoNin7.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin7.Location = New System.Drawing.Point(468, 389)
        Me.txtHakenmotoRodoNin7.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakenmotoRodoNin7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin7.Name = "txtHakenmotoRodoNin7"
        Me.txtHakenmotoRodoNin7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoNin7.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoNin7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin7.TabIndex = 40
        Me.txtHakenmotoRodoNin7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoNin7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoNin7.Value = Nothing
        '
        'txtHakenmotoRodoNin4
        '
        Me.txtHakenmotoRodoNin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin4.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValueOrNull
        Me.txtHakenmotoRodoNin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoNin4.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin4.Location = New System.Drawing.Point(468, 239)
        Me.txtHakenmotoRodoNin4.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakenmotoRodoNin4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin4.Name = "txtHakenmotoRodoNin4"
        Me.txtHakenmotoRodoNin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoNin4.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoNin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin4.TabIndex = 22
        Me.txtHakenmotoRodoNin4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoNin4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoNin4.Value = Nothing
        '
        'txtHakenmotoBiko2_6
        '
        Me.txtHakenmotoBiko2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoBiko2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoBiko2_6.HighlightText = True
        Me.txtHakenmotoBiko2_6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoBiko2_6.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.GlobalPrediction
        Me.txtHakenmotoBiko2_6.IsScaleChanging = False
        Me.txtHakenmotoBiko2_6.Location = New System.Drawing.Point(619, 340)
        Me.txtHakenmotoBiko2_6.MaxLength = 14
        Me.txtHakenmotoBiko2_6.MaxRow = 2
        Me.txtHakenmotoBiko2_6.Name = "txtHakenmotoBiko2_6"
        Me.txtHakenmotoBiko2_6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoBiko2_6.Size = New System.Drawing.Size(120, 42)
        Me.txtHakenmotoBiko2_6.TabIndex = 36
        Me.txtHakenmotoBiko2_6.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(466, 361)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine17.TabIndex = 1029
        Me.JalnorexLine17.TabStop = False
        '
        'txtHakenmotoRodoTime6
        '
        Me.txtHakenmotoRodoTime6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime6.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValueOrNull
        Me.txtHakenmotoRodoTime6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoTime6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoTime6.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime6.Location = New System.Drawing.Point(468, 363)
        Me.txtHakenmotoRodoTime6.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakenmotoRodoTime6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime6.Name = "txtHakenmotoRodoTime6"
        Me.txtHakenmotoRodoTime6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoTime6.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoTime6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoTime6.TabIndex = 35
        Me.txtHakenmotoRodoTime6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoTime6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoTime6.Value = Nothing
        '
        'txtHakenmotoShiharaiGaku6
        '
        Me.txtHakenmotoShiharaiGaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoShiharaiGaku6.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValueOrNull
        Me.txtHakenmotoShiharaiGaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoShiharaiGaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku6.Location = New System.Drawing.Point(336, 363)
        Me.txtHakenmotoShiharaiGaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakenmotoShiharaiGaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakenmotoShiharaiGaku6.Name = "txtHakenmotoShiharaiGaku6"
        Me.txtHakenmotoShiharaiGaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoShiharaiGaku6.Size = New System.Drawing.Size(128, 21)
        Me.txtHakenmotoShiharaiGaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku6.TabIndex = 33
        Me.txtHakenmotoShiharaiGaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoShiharaiGaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoShiharaiGaku6.Value = Nothing
        '
        'txtHakenmotoAddress6
        '
        Me.txtHakenmotoAddress6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoAddress6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoAddress6.HighlightText = True
        Me.txtHakenmotoAddress6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoAddress6.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.GlobalPrediction
        Me.txtHakenmotoAddress6.IsScaleChanging = False
        Me.txtHakenmotoAddress6.Location = New System.Drawing.Point(146, 340)
        Me.txtHakenmotoAddress6.MaxLength = 20
        Me.txtHakenmotoAddress6.MaxRow = 2
        Me.txtHakenmotoAddress6.Name = "txtHakenmotoAddress6"
        Me.txtHakenmotoAddress6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoAddress6.Size = New System.Drawing.Size(165, 42)
        Me.txtHakenmotoAddress6.TabIndex = 32
        Me.txtHakenmotoAddress6.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoName6
        '
        Me.txtHakenmotoName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoName6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoName6.HighlightText = True
        Me.txtHakenmotoName6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoName6.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.GlobalPrediction
        Me.txtHakenmotoName6.IsScaleChanging = False
        Me.txtHakenmotoName6.Location = New System.Drawing.Point(7, 340)
        Me.txtHakenmotoName6.MaxLength = 16
        Me.txtHakenmotoName6.MaxRow = 2
        Me.txtHakenmotoName6.Name = "txtHakenmotoName6"
        Me.txtHakenmotoName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoName6.Size = New System.Drawing.Size(135, 42)
        Me.txtHakenmotoName6.TabIndex = 31
        Me.txtHakenmotoName6.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoRodoNin6
        '
        Me.txtHakenmotoRodoNin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin6.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValueOrNull
        Me.txtHakenmotoRodoNin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoNin6.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin6.Location = New System.Drawing.Point(468, 339)
        Me.txtHakenmotoRodoNin6.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakenmotoRodoNin6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin6.Name = "txtHakenmotoRodoNin6"
        Me.txtHakenmotoRodoNin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoNin6.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoNin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin6.TabIndex = 34
        Me.txtHakenmotoRodoNin6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoNin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoNin6.Value = Nothing
        '
        'txtHakenmotoBiko2_5
        '
        Me.txtHakenmotoBiko2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoBiko2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoBiko2_5.HighlightText = True
        Me.txtHakenmotoBiko2_5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoBiko2_5.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.GlobalPrediction
        Me.txtHakenmotoBiko2_5.IsScaleChanging = False
        Me.txtHakenmotoBiko2_5.Location = New System.Drawing.Point(619, 290)
        Me.txtHakenmotoBiko2_5.MaxLength = 14
        Me.txtHakenmotoBiko2_5.MaxRow = 2
        Me.txtHakenmotoBiko2_5.Name = "txtHakenmotoBiko2_5"
        Me.txtHakenmotoBiko2_5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoBiko2_5.Size = New System.Drawing.Size(120, 42)
        Me.txtHakenmotoBiko2_5.TabIndex = 30
        Me.txtHakenmotoBiko2_5.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(466, 311)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine19.TabIndex = 1021
        Me.JalnorexLine19.TabStop = False
        '
        'txtHakenmotoRodoTime5
        '
        Me.txtHakenmotoRodoTime5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime5.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValueOrNull
        Me.txtHakenmotoRodoTime5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoTime5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoTime5.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime5.Location = New System.Drawing.Point(468, 313)
        Me.txtHakenmotoRodoTime5.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 131072})
        Me.txtHakenmotoRodoTime5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime5.Name = "txtHakenmotoRodoTime5"
        Me.txtHakenmotoRodoTime5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoTime5.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoTime5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoTime5.TabIndex = 29
        Me.txtHakenmotoRodoTime5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoTime5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoTime5.Value = Nothing
        '
        'txtHakenmotoShiharaiGaku5
        '
        Me.txtHakenmotoShiharaiGaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoShiharaiGaku5.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValueOrNull
        Me.txtHakenmotoShiharaiGaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoShiharaiGaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakenmotoShiharaiGaku5.Location = New System.Drawing.Point(336, 313)
        Me.txtHakenmotoShiharaiGaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakenmotoShiharaiGaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakenmotoShiharaiGaku5.Name = "txtHakenmotoShiharaiGaku5"
        Me.txtHakenmotoShiharaiGaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoShiharaiGaku5.Size = New System.Drawing.Size(128, 21)
        Me.txtHakenmotoShiharaiGaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoShiharaiGaku5.TabIndex = 27
        Me.txtHakenmotoShiharaiGaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoShiharaiGaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoShiharaiGaku5.Value = Nothing
        '
        'txtHakenmotoAddress5
        '
        Me.txtHakenmotoAddress5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoAddress5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoAddress5.HighlightText = True
        Me.txtHakenmotoAddress5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoAddress5.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.GlobalPrediction
        Me.txtHakenmotoAddress5.IsScaleChanging = False
        Me.txtHakenmotoAddress5.Location = New System.Drawing.Point(146, 291)
        Me.txtHakenmotoAddress5.MaxLength = 20
        Me.txtHakenmotoAddress5.MaxRow = 2
        Me.txtHakenmotoAddress5.Name = "txtHakenmotoAddress5"
        Me.txtHakenmotoAddress5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoAddress5.Size = New System.Drawing.Size(165, 42)
        Me.txtHakenmotoAddress5.TabIndex = 26
        Me.txtHakenmotoAddress5.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoName5
        '
        Me.txtHakenmotoName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoName5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoName5.HighlightText = True
        Me.txtHakenmotoName5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoName5.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.GlobalPrediction
        Me.txtHakenmotoName5.IsScaleChanging = False
        Me.txtHakenmotoName5.Location = New System.Drawing.Point(7, 291)
        Me.txtHakenmotoName5.MaxLength = 16
        Me.txtHakenmotoName5.MaxRow = 2
        Me.txtHakenmotoName5.Name = "txtHakenmotoName5"
        Me.txtHakenmotoName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoName5.Size = New System.Drawing.Size(135, 42)
        Me.txtHakenmotoName5.TabIndex = 25
        Me.txtHakenmotoName5.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHakenmotoRodoNin5
        '
        Me.txtHakenmotoRodoNin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin5.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValueOrNull
        Me.txtHakenmotoRodoNin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoNin5.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtHakenmotoRodoNin5.Location = New System.Drawing.Point(468, 289)
        Me.txtHakenmotoRodoNin5.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHakenmotoRodoNin5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoNin5.Name = "txtHakenmotoRodoNin5"
        Me.txtHakenmotoRodoNin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakenmotoRodoNin5.Size = New System.Drawing.Size(110, 21)
        Me.txtHakenmotoRodoNin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoNin5.TabIndex = 28
        Me.txtHakenmotoRodoNin5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakenmotoRodoNin5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakenmotoRodoNin5.Value = Nothing
        '
        'txtHakenmotoBiko2_4
        '
        Me.txtHakenmotoBiko2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoBiko2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHakenmotoBiko2_4.HighlightText = True
        Me.txtHakenmotoBiko2_4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHakenmotoBiko2_4.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.GlobalPrediction
        Me.txtHakenmotoBiko2_4.IsScaleChanging = False
        Me.txtHakenmotoBiko2_4.Location = New System.Drawing.Point(619, 240)
        Me.txtHakenmotoBiko2_4.MaxLength = 14
        Me.txtHakenmotoBiko2_4.MaxRow = 2
        Me.txtHakenmotoBiko2_4.Name = "txtHakenmotoBiko2_4"
        Me.txtHakenmotoBiko2_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHakenmotoBiko2_4.Size = New System.Drawing.Size(120, 42)
        Me.txtHakenmotoBiko2_4.TabIndex = 24
        Me.txtHakenmotoBiko2_4.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(466, 261)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine20.TabIndex = 1014
        Me.JalnorexLine20.TabStop = False
        '
        'txtHakenmotoRodoTime4
        '
        Me.txtHakenmotoRodoTime4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakenmotoRodoTime4.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValueOrNull
        Me.txtHakenmotoRodoTime4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHakenmotoRodoTime4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakenmotoRodoTime4.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###.##", "", "", "", "", "", "")
        Me.txtHakenmotoRodoTime4.Location = New System.Drawing.Point(468, 263)
    End Sub

End Class
