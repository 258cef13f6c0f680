Partial Public Class frmHtsWB16x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()

        '
        'txtM3_No02
        '
        Me.txtM3_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtM3_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No02.HighlightText = True
        Me.txtM3_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtM3_No02.IsScaleChanging = False
        Me.txtM3_No02.Location = New System.Drawing.Point(547, 143)
        Me.txtM3_No02.MaxLength = 20
        Me.txtM3_No02.MaxRow = 3
        Me.txtM3_No02.Name = "txtM3_No02"
        Me.txtM3_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No02.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM3_No02.Size = New System.Drawing.Size(86, 29)
        Me.txtM3_No02.TabIndex = 73
        Me.txtM3_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.DefaultIcon, 5000, False)
        '
        'txtM2_No03
        '
        Me.txtM2_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtM2_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No03.HighlightText = True
        Me.txtM2_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtM2_No03.IsScaleChanging = False
        Me.txtM2_No03.Location = New System.Drawing.Point(442, 177)
        Me.txtM2_No03.MaxLength = 20
        Me.txtM2_No03.MaxRow = 3
        Me.txtM2_No03.Name = "txtM2_No03"
        Me.txtM2_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No03.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM2_No03.Size = New System.Drawing.Size(86, 29)
        Me.txtM2_No03.TabIndex = 41
        Me.txtM2_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.DefaultIcon, 5000, False)
        '
        'txtM2_No04
        '
        Me.txtM2_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtM2_No04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No04.HighlightText = True
        Me.txtM2_No04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtM2_No04.IsScaleChanging = False
        Me.txtM2_No04.Location = New System.Drawing.Point(442, 211)
        Me.txtM2_No04.MaxLength = 20
        Me.txtM2_No04.MaxRow = 3
        Me.txtM2_No04.Name = "txtM2_No04"
        Me.txtM2_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No04.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM2_No04.Size = New System.Drawing.Size(86, 29)
        Me.txtM2_No04.TabIndex = 42
        Me.txtM2_No04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.DefaultIcon, 5000, False)
        '
        'txtM3_No03
        '
        Me.txtM3_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtM3_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No03.HighlightText = True
        Me.txtM3_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtM3_No03.IsScaleChanging = False
        Me.txtM3_No03.Location = New System.Drawing.Point(547, 177)
        Me.txtM3_No03.MaxLength = 20
        Me.txtM3_No03.MaxRow = 3
        Me.txtM3_No03.Name = "txtM3_No03"
        Me.txtM3_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No03.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM3_No03.Size = New System.Drawing.Size(86, 29)
        Me.txtM3_No03.TabIndex = 74
        Me.txtM3_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.DefaultIcon, 5000, False)
        '
        'txtM3_No04
        '
        Me.txtM3_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtM3_No04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No04.HighlightText = True
        Me.txtM3_No04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtM3_No04.IsScaleChanging = False
        Me.txtM3_No04.Location = New System.Drawing.Point(547, 211)
        Me.txtM3_No04.MaxLength = 20
        Me.txtM3_No04.MaxRow = 3
        Me.txtM3_No04.Name = "txtM3_No04"
        Me.txtM3_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No04.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM3_No04.Size = New System.Drawing.Size(86, 29)
        Me.txtM3_No04.TabIndex = 75
        Me.txtM3_No04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.DefaultIcon, 5000, False)
        '
        'txtM1_No06
        '
        Me.txtM1_No06.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtM1_No06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No06.Format = "#"
        Me.txtM1_No06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtM1_No06.Location = New System.Drawing.Point(359, 286)
        Me.txtM1_No06.MaxLength = 6
        Me.txtM1_No06.Name = "txtM1_No06"
        Me.txtM1_No06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No06.Size = New System.Drawing.Size(41, 20)
        Me.txtM1_No06.TabIndex = 11
        Me.txtM1_No06.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtM2_No06
        '
        Me.txtM2_No06.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtM2_No06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No06.Format = "#"
        Me.txtM2_No06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtM2_No06.Location = New System.Drawing.Point(466, 286)
        Me.txtM2_No06.MaxLength = 6
        Me.txtM2_No06.Name = "txtM2_No06"
        Me.txtM2_No06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No06.Size = New System.Drawing.Size(41, 20)
        Me.txtM2_No06.TabIndex = 44
        Me.txtM2_No06.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtM3_No06
        '
        Me.txtM3_No06.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtM3_No06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No06.Format = "#"
        Me.txtM3_No06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtM3_No06.Location = New System.Drawing.Point(575, 286)
        Me.txtM3_No06.MaxLength = 6
        Me.txtM3_No06.Name = "txtM3_No06"
        Me.txtM3_No06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No06.Size = New System.Drawing.Size(41, 20)
        Me.txtM3_No06.TabIndex = 77
        Me.txtM3_No06.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtM1_No09_U
        '
        Me.txtM1_No09_U.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No09_U.ClearAction = GrapeCity.Win.Input.ClearAction.ValueOnly
        Me.txtM1_No09_U.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No09_U.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09_U.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No09_U.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No09_U.Location = New System.Drawing.Point(345, 382)
        Me.txtM1_No09_U.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No09_U.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No09_U.Name = "txtM1_No09_U"
        Me.txtM1_No09_U.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No09_U.Size = New System.Drawing.Size(82, 14)
        Me.txtM1_No09_U.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09_U.TabIndex = 15
        Me.txtM1_No09_U.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No09_U.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM1_No09_U.Value = Nothing
        '
        'txtM1_No09_U_Moji
        '
        Me.txtM1_No09_U_Moji.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtM1_No09_U_Moji.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09_U_Moji.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No09_U_Moji.HighlightText = True
        Me.txtM1_No09_U_Moji.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No09_U_Moji.Location = New System.Drawing.Point(327, 382)
        Me.txtM1_No09_U_Moji.MaxLength = 2
        Me.txtM1_No09_U_Moji.Name = "txtM1_No09_U_Moji"
        Me.txtM1_No09_U_Moji.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No09_U_Moji.Size = New System.Drawing.Size(17, 14)
        Me.txtM1_No09_U_Moji.TabIndex = 14
        Me.txtM1_No09_U_Moji.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtM2_No09_U
        '
        Me.txtM2_No09_U.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No09_U.ClearAction = GrapeCity.Win.Input.ClearAction.ValueOnly
        Me.txtM2_No09_U.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No09_U.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09_U.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No09_U.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No09_U.Location = New System.Drawing.Point(452, 382)
        Me.txtM2_No09_U.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No09_U.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No09_U.Name = "txtM2_No09_U"
        Me.txtM2_No09_U.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No09_U.Size = New System.Drawing.Size(82, 14)
        Me.txtM2_No09_U.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09_U.TabIndex = 48
        Me.txtM2_No09_U.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No09_U.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM2_No09_U.Value = Nothing
        '
        'txtM2_No09_U_Moji
        '
        Me.txtM2_No09_U_Moji.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtM2_No09_U_Moji.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09_U_Moji.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No09_U_Moji.HighlightText = True
        Me.txtM2_No09_U_Moji.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No09_U_Moji.Location = New System.Drawing.Point(434, 382)
        Me.txtM2_No09_U_Moji.MaxLength = 2
        Me.txtM2_No09_U_Moji.Name = "txtM2_No09_U_Moji"
        Me.txtM2_No09_U_Moji.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No09_U_Moji.Size = New System.Drawing.Size(17, 14)
        Me.txtM2_No09_U_Moji.TabIndex = 47
        Me.txtM2_No09_U_Moji.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtM3_No09_U
        '
        Me.txtM3_No09_U.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No09_U.ClearAction = GrapeCity.Win.Input.ClearAction.ValueOnly
        Me.txtM3_No09_U.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No09_U.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09_U.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No09_U.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No09_U.Location = New System.Drawing.Point(559, 382)
        Me.txtM3_No09_U.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No09_U.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No09_U.Name = "txtM3_No09_U"
        Me.txtM3_No09_U.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No09_U.Size = New System.Drawing.Size(82, 14)
        Me.txtM3_No09_U.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09_U.TabIndex = 81
        Me.txtM3_No09_U.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No09_U.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM3_No09_U.Value = Nothing
        '
        'txtM3_No09_U_Moji
        '
        Me.txtM3_No09_U_Moji.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtM3_No09_U_Moji.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09_U_Moji.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No09_U_Moji.HighlightText = True
        Me.txtM3_No09_U_Moji.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No09_U_Moji.Location = New System.Drawing.Point(541, 382)
        Me.txtM3_No09_U_Moji.MaxLength = 2
        Me.txtM3_No09_U_Moji.Name = "txtM3_No09_U_Moji"
        Me.txtM3_No09_U_Moji.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No09_U_Moji.Size = New System.Drawing.Size(17, 14)
        Me.txtM3_No09_U_Moji.TabIndex = 80
        Me.txtM3_No09_U_Moji.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtM4_No09_U
        '
        Me.txtM4_No09_U.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No09_U.ClearAction = GrapeCity.Win.Input.ClearAction.ValueOnly
        Me.txtM4_No09_U.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No09_U.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No09_U.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No09_U.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No09_U.Location = New System.Drawing.Point(665, 382)
        Me.txtM4_No09_U.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No09_U.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No09_U.Name = "txtM4_No09_U"
        Me.txtM4_No09_U.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No09_U.Size = New System.Drawing.Size(82, 14)
        Me.txtM4_No09_U.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No09_U.TabIndex = 106
        Me.txtM4_No09_U.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No09_U.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No09_U.Value = Nothing
        '
        'txtM4_No09_U_Moji
        '
        Me.txtM4_No09_U_Moji.ControlEffect = GrapeCity.Win.Input.ControlEffect.XP
        Me.txtM4_No09_U_Moji.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No09_U_Moji.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No09_U_Moji.HighlightText = True
        Me.txtM4_No09_U_Moji.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No09_U_Moji.Location = New System.Drawing.Point(647, 382)
        Me.txtM4_No09_U_Moji.MaxLength = 2
        Me.txtM4_No09_U_Moji.Name = "txtM4_No09_U_Moji"
        Me.txtM4_No09_U_Moji.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No09_U_Moji.Size = New System.Drawing.Size(17, 14)
        Me.txtM4_No09_U_Moji.TabIndex = 105
        Me.txtM4_No09_U_Moji.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'frmHtsWB16x09
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.FirstActiveControlName = "txtM1_No01_Jyo"
        Me.Name = "frmHtsWB16x09"
        Me.PageTypeDataSetID = "HtsWB16x09Data"
        Me.ReportClassName = "HtsWB16x09Edit"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo25_Tsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtm2_No28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No09_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM1_No09_U_Moji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No09_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM2_No09_U_Moji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No09_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM3_No09_U_Moji, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No09_U, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtM4_No09_U_Moji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
