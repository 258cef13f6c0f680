Partial Public Class frmHtsB06x11
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'txtSpecialKyodoShiken2
        '
        Me.txtSpecialKyodoShiken2.Size = New System.Drawing.Size(24, 16)
        Me.txtSpecialKyodoShiken2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKyodoShiken2.TabIndex = 40
        Me.txtSpecialKyodoShiken2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialKyodoShiken2.Value = Nothing
        '
        'txtKenkyuNaiyo1
        '
        Me.txtKenkyuNaiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKenkyuNaiyo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKenkyuNaiyo1.HighlightText = True
        Me.txtKenkyuNaiyo1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKenkyuNaiyo1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtKenkyuNaiyo1.IsScaleChanging = False
        Me.txtKenkyuNaiyo1.Location = New System.Drawing.Point(28, 14)
        Me.txtKenkyuNaiyo1.MaxLength = 30
        Me.txtKenkyuNaiyo1.MaxRow = 2
        Me.txtKenkyuNaiyo1.Name = "txtKenkyuNaiyo1"
        Me.txtKenkyuNaiyo1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKenkyuNaiyo1.Size = New System.Drawing.Size(24, 16)
        Me.txtKenkyuNaiyo1.TabIndex = 37
        Me.txtKenkyuNaiyo1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtSpecialKyodoShiken1
        '
        Me.txtSpecialKyodoShiken1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialKyodoShiken1.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtSpecialKyodoShiken1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpecialKyodoShiken1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKyodoShiken1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialKyodoShiken1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpecialKyodoShiken1.Location = New System.Drawing.Point(28, 14)
        Me.txtSpecialKyodoShiken1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialKyodoShiken1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialKyodoShiken1.Name = "txtSpecialKyodoShiken1"
        Me.txtSpecialKyodoShiken1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtSpecialKyodoShiken1.Size = New System.Drawing.Size(24, 16)
        Me.txtSpecialKyodoShiken1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKyodoShiken1.TabIndex = 38
        Me.txtSpecialKyodoShiken1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialKyodoShiken1.Value = Nothing
        '
        'txtKaiteiTotal
        '
        Me.txtKaiteiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaiteiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKaiteiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaiteiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaiteiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaiteiTotal.Location = New System.Drawing.Point(28, 14)
        Me.txtKaiteiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaiteiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaiteiTotal.Name = "txtKaiteiTotal"
        Me.txtKaiteiTotal.ReadOnly = True
        Me.txtKaiteiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtKaiteiTotal.Size = New System.Drawing.Size(24, 16)
        Me.txtKaiteiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiTotal.TabIndex = 25
        Me.txtKaiteiTotal.TabStop = False
        Me.txtKaiteiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaiteiTotal.Value = Nothing
        '
        'txtKenkyuHi1
        '
        Me.txtKenkyuHi1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKenkyuHi1.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKenkyuHi1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKenkyuHi1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKenkyuHi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKenkyuHi1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKenkyuHi1.Location = New System.Drawing.Point(28, 14)
        Me.txtKenkyuHi1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKenkyuHi1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKenkyuHi1.Name = "txtKenkyuHi1"
        Me.txtKenkyuHi1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtKenkyuHi1.Size = New System.Drawing.Size(24, 16)
        Me.txtKenkyuHi1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKenkyuHi1.TabIndex = 41
        Me.txtKenkyuHi1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKenkyuHi1.Value = Nothing
        '
        'txtKenkyuHi2
        '
        Me.txtKenkyuHi2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKenkyuHi2.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKenkyuHi2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKenkyuHi2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKenkyuHi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKenkyuHi2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKenkyuHi2.Location = New System.Drawing.Point(28, 14)
        Me.txtKenkyuHi2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKenkyuHi2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKenkyuHi2.Name = "txtKenkyuHi2"
        Me.txtKenkyuHi2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtKenkyuHi2.Size = New System.Drawing.Size(24, 16)
        Me.txtKenkyuHi2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKenkyuHi2.TabIndex = 42
        Me.txtKenkyuHi2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKenkyuHi2.Value = Nothing
        '
        'txtKaihatsuShokyakuHi1
        '
        Me.txtKaihatsuShokyakuHi1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaihatsuShokyakuHi1.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKaihatsuShokyakuHi1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaihatsuShokyakuHi1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaihatsuShokyakuHi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaihatsuShokyakuHi1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaihatsuShokyakuHi1.Location = New System.Drawing.Point(28, 14)
        Me.txtKaihatsuShokyakuHi1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaihatsuShokyakuHi1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaihatsuShokyakuHi1.Name = "txtKaihatsuShokyakuHi1"
        Me.txtKaihatsuShokyakuHi1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtKaihatsuShokyakuHi1.Size = New System.Drawing.Size(24, 16)
        Me.txtKaihatsuShokyakuHi1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaihatsuShokyakuHi1.TabIndex = 43
        Me.txtKaihatsuShokyakuHi1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaihatsuShokyakuHi1.Value = Nothing
        '
        'txtHutsuShokyaku1
        '
        Me.txtHutsuShokyaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHutsuShokyaku1.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtHutsuShokyaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHutsuShokyaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHutsuShokyaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHutsuShokyaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHutsuShokyaku1.Location = New System.Drawing.Point(28, 14)
        Me.txtHutsuShokyaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHutsuShokyaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHutsuShokyaku1.Name = "txtHutsuShokyaku1"
        Me.txtHutsuShokyaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtHutsuShokyaku1.Size = New System.Drawing.Size(24, 16)
        Me.txtHutsuShokyaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHutsuShokyaku1.TabIndex = 45
        Me.txtHutsuShokyaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHutsuShokyaku1.Value = Nothing
        '
        'txtKaihatsuShokyakuHi2
        '
        Me.txtKaihatsuShokyakuHi2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaihatsuShokyakuHi2.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKaihatsuShokyakuHi2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaihatsuShokyakuHi2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaihatsuShokyakuHi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaihatsuShokyakuHi2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaihatsuShokyakuHi2.Location = New System.Drawing.Point(28, 14)
        Me.txtKaihatsuShokyakuHi2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaihatsuShokyakuHi2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaihatsuShokyakuHi2.Name = "txtKaihatsuShokyakuHi2"
        Me.txtKaihatsuShokyakuHi2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtKaihatsuShokyakuHi2.Size = New System.Drawing.Size(24, 16)
        Me.txtKaihatsuShokyakuHi2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaihatsuShokyakuHi2.TabIndex = 44
        Me.txtKaihatsuShokyakuHi2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaihatsuShokyakuHi2.Value = Nothing
        '
        'txtHutsuShokyaku2
        '
        Me.txtHutsuShokyaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHutsuShokyaku2.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtHutsuShokyaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHutsuShokyaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHutsuShokyaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHutsuShokyaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHutsuShokyaku2.Location = New System.Drawing.Point(28, 14)
        Me.txtHutsuShokyaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHutsuShokyaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHutsuShokyaku2.Name = "txtHutsuShokyaku2"
        Me.txtHutsuShokyaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtHutsuShokyaku2.Size = New System.Drawing.Size(24, 16)
        Me.txtHutsuShokyaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHutsuShokyaku2.TabIndex = 46
        Me.txtHutsuShokyaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHutsuShokyaku2.Value = Nothing
        '
        'txtZenJigyoNendo
        '
        Me.txtZenJigyoNendo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendo.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtZenJigyoNendo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtZenJigyoNendo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendo.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtZenJigyoNendo.Location = New System.Drawing.Point(28, 14)
        Me.txtZenJigyoNendo.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtZenJigyoNendo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendo.Name = "txtZenJigyoNendo"
        Me.txtZenJigyoNendo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtZenJigyoNendo.Size = New System.Drawing.Size(24, 16)
        Me.txtZenJigyoNendo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendo.TabIndex = 47
        Me.txtZenJigyoNendo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenJigyoNendo.Value = Nothing
        '
        'txtZenkiKurikoshiSogaku1
        '
        Me.txtZenkiKurikoshiSogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKurikoshiSogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtZenkiKurikoshiSogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiSogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiSogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshiSogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiSogaku1.Location = New System.Drawing.Point(34, 14)
        Me.txtZenkiKurikoshiSogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKurikoshiSogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKurikoshiSogaku1.Name = "txtZenkiKurikoshiSogaku1"
        Me.txtZenkiKurikoshiSogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtZenkiKurikoshiSogaku1.Size = New System.Drawing.Size(20, 12)
        Me.txtZenkiKurikoshiSogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiSogaku1.TabIndex = 50
        Me.txtZenkiKurikoshiSogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiKurikoshiSogaku1.Value = Nothing
        '
        'txtZenkiKurikoshiTokubetsu1
        '
        Me.txtZenkiKurikoshiTokubetsu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKurikoshiTokubetsu1.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtZenkiKurikoshiTokubetsu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiTokubetsu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiTokubetsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshiTokubetsu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiTokubetsu1.Location = New System.Drawing.Point(34, 14)
        Me.txtZenkiKurikoshiTokubetsu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKurikoshiTokubetsu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKurikoshiTokubetsu1.Name = "txtZenkiKurikoshiTokubetsu1"
        Me.txtZenkiKurikoshiTokubetsu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtZenkiKurikoshiTokubetsu1.Size = New System.Drawing.Size(20, 12)
        Me.txtZenkiKurikoshiTokubetsu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiTokubetsu1.TabIndex = 52
        Me.txtZenkiKurikoshiTokubetsu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiKurikoshiTokubetsu1.Value = Nothing
        '
        'txtZenkiKurikoshiSogaku2
        '
        Me.txtZenkiKurikoshiSogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKurikoshiSogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtZenkiKurikoshiSogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiSogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiSogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshiSogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiSogaku2.Location = New System.Drawing.Point(34, 14)
        Me.txtZenkiKurikoshiSogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKurikoshiSogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKurikoshiSogaku2.Name = "txtZenkiKurikoshiSogaku2"
        Me.txtZenkiKurikoshiSogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtZenkiKurikoshiSogaku2.Size = New System.Drawing.Size(20, 12)
        Me.txtZenkiKurikoshiSogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiSogaku2.TabIndex = 56
        Me.txtZenkiKurikoshiSogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiKurikoshiSogaku2.Value = Nothing
        '
        'txtZenkiKurikoshiTokubetsu2
        '
        Me.txtZenkiKurikoshiTokubetsu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKurikoshiTokubetsu2.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtZenkiKurikoshiTokubetsu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiTokubetsu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiTokubetsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshiTokubetsu2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiTokubetsu2.Location = New System.Drawing.Point(34, 14)
        Me.txtZenkiKurikoshiTokubetsu2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKurikoshiTokubetsu2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKurikoshiTokubetsu2.Name = "txtZenkiKurikoshiTokubetsu2"
        Me.txtZenkiKurikoshiTokubetsu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtZenkiKurikoshiTokubetsu2.Size = New System.Drawing.Size(20, 12)
        Me.txtZenkiKurikoshiTokubetsu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiTokubetsu2.TabIndex = 58
        Me.txtZenkiKurikoshiTokubetsu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiKurikoshiTokubetsu2.Value = Nothing
        '
        'txtKaiteiKenkyuhiTotal
        '
        Me.txtKaiteiKenkyuhiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiKenkyuhiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaiteiKenkyuhiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKaiteiKenkyuhiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiKenkyuhiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaiteiKenkyuhiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiKenkyuhiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaiteiKenkyuhiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaiteiKenkyuhiTotal.Location = New System.Drawing.Point(28, 14)
        Me.txtKaiteiKenkyuhiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaiteiKenkyuhiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaiteiKenkyuhiTotal.Name = "txtKaiteiKenkyuhiTotal"
        Me.txtKaiteiKenkyuhiTotal.ReadOnly = True
        Me.txtKaiteiKenkyuhiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
        Me.txtKaiteiKenkyuhiTotal.Size = New System.Drawing.Size(24, 16)
        Me.txtKaiteiKenkyuhiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiKenkyuhiTotal.TabIndex = 979
        Me.txtKaiteiKenkyuhiTotal.TabStop = False
        Me.txtKaiteiKenkyuhiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaiteiKenkyuhiTotal.Value = Nothing
        '
        'txtTokiShotokuHojinZei
        '
        Me.txtTokiShotokuHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiShotokuHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiShotokuHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtTokiShotokuHojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiShotokuHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiShotokuHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShotokuHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiShotokuHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiShotokuHojinZei.Location = New System.Drawing.Point(28, 12)
        Me.txtTokiShotokuHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiShotokuHojinZei.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiShotokuHojinZei.Name = "txtTokiShotokuHojinZei"
        Me.txtTokiShotokuHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoToNextField, GrapeCity.Win.Input.KeyActions.GoToPreviousField})
    End Sub

End Class
