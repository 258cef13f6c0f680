Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Spread

Partial Class frmHtsWB16x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        '
        'txtM4_No28
        '
        Me.txtM4_No28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No28.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No28.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No28.TabIndex = 125
        Me.txtM4_No28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM4_No28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM4_No28.Value = Nothing
        '
        'txtM3_No28
        '
        Me.txtM3_No28.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No28.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM3_No28.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No28.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No28.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No28.Location = New System.Drawing.Point(541, 1060)
        Me.txtM3_No28.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No28.MenuRightEnabled = True
        Me.txtM3_No28.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No28.Name = "txtM3_No28"
        Me.txtM3_No28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No28.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No28.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No28.TabIndex = 102
        Me.txtM3_No28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM3_No28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM3_No28.Value = Nothing
        '
        'txtm2_No28
        '
        Me.txtm2_No28.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtm2_No28.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtm2_No28.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtm2_No28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtm2_No28.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtm2_No28.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtm2_No28.Location = New System.Drawing.Point(434, 1060)
        Me.txtm2_No28.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtm2_No28.MenuRightEnabled = True
        Me.txtm2_No28.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtm2_No28.Name = "txtm2_No28"
        Me.txtm2_No28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtm2_No28.Size = New System.Drawing.Size(100, 18)
        Me.txtm2_No28.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtm2_No28.TabIndex = 69
        Me.txtm2_No28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtm2_No28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtm2_No28.Value = Nothing
        '
        'txtM1_No28
        '
        Me.txtM1_No28.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No28.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinValue
        Me.txtM1_No28.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No28.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No28.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No28.Location = New System.Drawing.Point(327, 1060)
        Me.txtM1_No28.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No28.MenuRightEnabled = True
        Me.txtM1_No28.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No28.Name = "txtM1_No28"
        Me.txtM1_No28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No28.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No28.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No28.TabIndex = 36
        Me.txtM1_No28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM1_No28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtM1_No28.Value = Nothing
        '
        'txtNo17_From
        '
        Me.txtNo17_From.BackColor = System.Drawing.Color.White
        Me.txtNo17_From.ButtonWidth = 10
        Me.txtNo17_From.Day = 0
        Me.txtNo17_From.DefaultValue = New Date(CType(0, Long))
        Me.txtNo17_From.Era = ""
        Me.txtNo17_From.EraNumber = 0
        Me.txtNo17_From.EraRangeDate = CType(New Date(CType(0, Long)), Date)
        Me.txtNo17_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo17_From.Location = New System.Drawing.Point(170, 662)
        Me.txtNo17_From.Month = 0
        Me.txtNo17_From.Name = "txtNo17_From"
        Me.txtNo17_From.Size = New System.Drawing.Size(84, 15)
        Me.txtNo17_From.TabIndex = 1
        Me.txtNo17_From.Value = New Date(CType(0, Long))
        Me.txtNo17_From.Year = 0
        '
        'txtM1_No05
        '
        Me.txtM1_No05.BackColor = System.Drawing.Color.White
        Me.txtM1_No05.ButtonWidth = 10
        Me.txtM1_No05.Day = 0
        Me.txtM1_No05.DefaultValue = New Date(CType(0, Long))
        Me.txtM1_No05.Era = ""
        Me.txtM1_No05.EraNumber = 0
        Me.txtM1_No05.EraRangeDate = CType(New Date(CType(0, Long)), Date)
        Me.txtM1_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No05.Location = New System.Drawing.Point(331, 251)
        Me.txtM1_No05.Month = 0
        Me.txtM1_No05.Name = "txtM1_No05"
        Me.txtM1_No05.Size = New System.Drawing.Size(95, 20)
        Me.txtM1_No05.TabIndex = 10
        Me.txtM1_No05.Value = New Date(CType(0, Long))
        Me.txtM1_No05.Year = 0
        '
        'txtM2_No05
        '
        Me.txtM2_No05.BackColor = System.Drawing.Color.White
        Me.txtM2_No05.ButtonWidth = 10
        Me.txtM2_No05.Day = 0
        Me.txtM2_No05.DefaultValue = New Date(CType(0, Long))
        Me.txtM2_No05.Era = ""
        Me.txtM2_No05.EraNumber = 0
        Me.txtM2_No05.EraRangeDate = CType(New Date(CType(0, Long)), Date)
        Me.txtM2_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No05.Location = New System.Drawing.Point(438, 251)
        Me.txtM2_No05.Month = 0
        Me.txtM2_No05.Name = "txtM2_No05"
        Me.txtM2_No05.Size = New System.Drawing.Size(95, 20)
        Me.txtM2_No05.TabIndex = 43
        Me.txtM2_No05.Value = New Date(CType(0, Long))
        Me.txtM2_No05.Year = 0
        '
        'txtM3_No05
        '
        Me.txtM3_No05.BackColor = System.Drawing.Color.White
        Me.txtM3_No05.ButtonWidth = 10
        Me.txtM3_No05.Day = 0
        Me.txtM3_No05.DefaultValue = New Date(CType(0, Long))
        Me.txtM3_No05.Era = ""
        Me.txtM3_No05.EraNumber = 0
        Me.txtM3_No05.EraRangeDate = CType(New Date(CType(0, Long)), Date)
        Me.txtM3_No05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No05.Location = New System.Drawing.Point(545, 251)
        Me.txtM3_No05.Month = 0
        Me.txtM3_No05.Name = "txtM3_No05"
        Me.txtM3_No05.Size = New System.Drawing.Size(95, 20)
        Me.txtM3_No05.TabIndex = 76
        Me.txtM3_No05.Value = New Date(CType(0, Long))
        Me.txtM3_No05.Year = 0
        '
        'txtNo17_To
        '
        Me.txtNo17_To.BackColor = System.Drawing.Color.White
        Me.txtNo17_To.ButtonWidth = 10
        Me.txtNo17_To.Day = 0
        Me.txtNo17_To.DefaultValue = New Date(CType(0, Long))
        Me.txtNo17_To.Era = ""
        Me.txtNo17_To.EraNumber = 0
        Me.txtNo17_To.EraRangeDate = CType(New Date(CType(0, Long)), Date)
        Me.txtNo17_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo17_To.Location = New System.Drawing.Point(170, 678)
        Me.txtNo17_To.Month = 0
        Me.txtNo17_To.Name = "txtNo17_To"
        Me.txtNo17_To.Size = New System.Drawing.Size(84, 15)
        Me.txtNo17_To.TabIndex = 2
        Me.txtNo17_To.Value = New Date(CType(0, Long))
        Me.txtNo17_To.Year = 0
        '
        'txtM1_No22_From
        '
        Me.txtM1_No22_From.BackColor = System.Drawing.Color.White
        Me.txtM1_No22_From.ButtonWidth = 10
        Me.txtM1_No22_From.Day = 0
        Me.txtM1_No22_From.DefaultValue = New Date(CType(0, Long))
        Me.txtM1_No22_From.Era = ""
        Me.txtM1_No22_From.EraNumber = 0
        Me.txtM1_No22_From.EraRangeDate = CType(New Date(CType(0, Long)), Date)
        Me.txtM1_No22_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No22_From.Location = New System.Drawing.Point(335, 836)
        Me.txtM1_No22_From.Month = 0
        Me.txtM1_No22_From.Name = "txtM1_No22_From"
        Me.txtM1_No22_From.Size = New System.Drawing.Size(84, 15)
        Me.txtM1_No22_From.TabIndex = 29
        Me.txtM1_No22_From.Value = New Date(CType(0, Long))
        Me.txtM1_No22_From.Year = 0
        '
        'txtM1_No22_To
        '
        Me.txtM1_No22_To.BackColor = System.Drawing.Color.White
        Me.txtM1_No22_To.ButtonWidth = 10
        Me.txtM1_No22_To.Day = 0
        Me.txtM1_No22_To.DefaultValue = New Date(CType(0, Long))
        Me.txtM1_No22_To.Era = ""
        Me.txtM1_No22_To.EraNumber = 0
        Me.txtM1_No22_To.EraRangeDate = CType(New Date(CType(0, Long)), Date)
        Me.txtM1_No22_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No22_To.Location = New System.Drawing.Point(335, 852)
        Me.txtM1_No22_To.Month = 0
        Me.txtM1_No22_To.Name = "txtM1_No22_To"
        Me.txtM1_No22_To.Size = New System.Drawing.Size(84, 15)
        Me.txtM1_No22_To.TabIndex = 30
        Me.txtM1_No22_To.Value = New Date(CType(0, Long))
        Me.txtM1_No22_To.Year = 0
        '
        'txtM2_No22_From
        '
        Me.txtM2_No22_From.BackColor = System.Drawing.Color.White
        Me.txtM2_No22_From.ButtonWidth = 10
        Me.txtM2_No22_From.Day = 0
        Me.txtM2_No22_From.DefaultValue = New Date(CType(0, Long))
        Me.txtM2_No22_From.Era = ""
        Me.txtM2_No22_From.EraNumber = 0
        Me.txtM2_No22_From.EraRangeDate = CType(New Date(CType(0, Long)), Date)
        Me.txtM2_No22_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No22_From.Location = New System.Drawing.Point(442, 836)
        Me.txtM2_No22_From.Month = 0
        Me.txtM2_No22_From.Name = "txtM2_No22_From"
        Me.txtM2_No22_From.Size = New System.Drawing.Size(84, 15)
        Me.txtM2_No22_From.TabIndex = 62
        Me.txtM2_No22_From.Value = New Date(CType(0, Long))
        Me.txtM2_No22_From.Year = 0
        '
        'txtM2_No22_To
        '
        Me.txtM2_No22_To.BackColor = System.Drawing.Color.White
        Me.txtM2_No22_To.ButtonWidth = 10
        Me.txtM2_No22_To.Day = 0
        Me.txtM2_No22_To.DefaultValue = New Date(CType(0, Long))
        Me.txtM2_No22_To.Era = ""
        Me.txtM2_No22_To.EraNumber = 0
        Me.txtM2_No22_To.EraRangeDate = CType(New Date(CType(0, Long)), Date)
        Me.txtM2_No22_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No22_To.Location = New System.Drawing.Point(442, 852)
        Me.txtM2_No22_To.Month = 0
        Me.txtM2_No22_To.Name = "txtM2_No22_To"
        Me.txtM2_No22_To.Size = New System.Drawing.Size(84, 15)
        Me.txtM2_No22_To.TabIndex = 63
        Me.txtM2_No22_To.Value = New Date(CType(0, Long))
        Me.txtM2_No22_To.Year = 0
        '
        'txtM3_No22_From
        '
        Me.txtM3_No22_From.BackColor = System.Drawing.Color.White
        Me.txtM3_No22_From.ButtonWidth = 10
        Me.txtM3_No22_From.Day = 0
        Me.txtM3_No22_From.DefaultValue = New Date(CType(0, Long))
        Me.txtM3_No22_From.Era = ""
        Me.txtM3_No22_From.EraNumber = 0
        Me.txtM3_No22_From.EraRangeDate = CType(New Date(CType(0, Long)), Date)
        Me.txtM3_No22_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No22_From.Location = New System.Drawing.Point(548, 836)
        Me.txtM3_No22_From.Month = 0
        Me.txtM3_No22_From.Name = "txtM3_No22_From"
        Me.txtM3_No22_From.Size = New System.Drawing.Size(84, 15)
        Me.txtM3_No22_From.TabIndex = 95
        Me.txtM3_No22_From.Value = New Date(CType(0, Long))
        Me.txtM3_No22_From.Year = 0
        '
        'txtM3_No22_To
        '
        Me.txtM3_No22_To.BackColor = System.Drawing.Color.White
        Me.txtM3_No22_To.ButtonWidth = 10
        Me.txtM3_No22_To.Day = 0
        Me.txtM3_No22_To.DefaultValue = New Date(CType(0, Long))
        Me.txtM3_No22_To.Era = ""
        Me.txtM3_No22_To.EraNumber = 0
        Me.txtM3_No22_To.EraRangeDate = CType(New Date(CType(0, Long)), Date)
        Me.txtM3_No22_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No22_To.Location = New System.Drawing.Point(548, 852)
        Me.txtM3_No22_To.Month = 0
        Me.txtM3_No22_To.Name = "txtM3_No22_To"
        Me.txtM3_No22_To.Size = New System.Drawing.Size(84, 15)
        Me.txtM3_No22_To.TabIndex = 96
        Me.txtM3_No22_To.Value = New Date(CType(0, Long))
        Me.txtM3_No22_To.Year = 0
        '
        'txtM1_No01_Jyo
        '
        Me.txtM1_No01_Jyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM1_No01_Jyo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No01_Jyo.HighlightText = True
        Me.txtM1_No01_Jyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No01_Jyo.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM1_No01_Jyo.IsScaleChanging = False
        Me.txtM1_No01_Jyo.Location = New System.Drawing.Point(337, 107)
        Me.txtM1_No01_Jyo.MaxLength = 16
        Me.txtM1_No01_Jyo.Name = "txtM1_No01_Jyo"
        Me.txtM1_No01_Jyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No01_Jyo.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM1_No01_Jyo.Size = New System.Drawing.Size(84, 15)
        Me.txtM1_No01_Jyo.TabIndex = 4
        Me.txtM1_No01_Jyo.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM2_No01_Jyo
        '
        Me.txtM2_No01_Jyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM2_No01_Jyo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No01_Jyo.HighlightText = True
        Me.txtM2_No01_Jyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No01_Jyo.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM2_No01_Jyo.IsScaleChanging = False
        Me.txtM2_No01_Jyo.Location = New System.Drawing.Point(443, 107)
        Me.txtM2_No01_Jyo.MaxLength = 16
        Me.txtM2_No01_Jyo.Name = "txtM2_No01_Jyo"
        Me.txtM2_No01_Jyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No01_Jyo.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM2_No01_Jyo.Size = New System.Drawing.Size(84, 15)
        Me.txtM2_No01_Jyo.TabIndex = 37
        Me.txtM2_No01_Jyo.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM3_No01_Jyo
        '
        Me.txtM3_No01_Jyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM3_No01_Jyo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No01_Jyo.HighlightText = True
        Me.txtM3_No01_Jyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No01_Jyo.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM3_No01_Jyo.IsScaleChanging = False
        Me.txtM3_No01_Jyo.Location = New System.Drawing.Point(549, 107)
        Me.txtM3_No01_Jyo.MaxLength = 16
        Me.txtM3_No01_Jyo.Name = "txtM3_No01_Jyo"
        Me.txtM3_No01_Jyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No01_Jyo.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM3_No01_Jyo.Size = New System.Drawing.Size(84, 15)
        Me.txtM3_No01_Jyo.TabIndex = 70
        Me.txtM3_No01_Jyo.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM1_No01_Kou
        '
        Me.txtM1_No01_Kou.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No01_Kou.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No01_Kou.HighlightText = True
        Me.txtM1_No01_Kou.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No01_Kou.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM1_No01_Kou.IsScaleChanging = False
        Me.txtM1_No01_Kou.Location = New System.Drawing.Point(337, 124)
        Me.txtM1_No01_Kou.MaxLength = 6
        Me.txtM1_No01_Kou.Name = "txtM1_No01_Kou"
        Me.txtM1_No01_Kou.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No01_Kou.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM1_No01_Kou.Size = New System.Drawing.Size(30, 15)
        Me.txtM1_No01_Kou.TabIndex = 5
        Me.txtM1_No01_Kou.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM2_No01_Kou
        '
        Me.txtM2_No01_Kou.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No01_Kou.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No01_Kou.HighlightText = True
        Me.txtM2_No01_Kou.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No01_Kou.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM2_No01_Kou.IsScaleChanging = False
        Me.txtM2_No01_Kou.Location = New System.Drawing.Point(443, 124)
        Me.txtM2_No01_Kou.MaxLength = 6
        Me.txtM2_No01_Kou.Name = "txtM2_No01_Kou"
        Me.txtM2_No01_Kou.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No01_Kou.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM2_No01_Kou.Size = New System.Drawing.Size(30, 15)
        Me.txtM2_No01_Kou.TabIndex = 38
        Me.txtM2_No01_Kou.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM3_No01_Kou
        '
        Me.txtM3_No01_Kou.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No01_Kou.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No01_Kou.HighlightText = True
        Me.txtM3_No01_Kou.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No01_Kou.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM3_No01_Kou.IsScaleChanging = False
        Me.txtM3_No01_Kou.Location = New System.Drawing.Point(549, 124)
        Me.txtM3_No01_Kou.MaxLength = 6
        Me.txtM3_No01_Kou.Name = "txtM3_No01_Kou"
        Me.txtM3_No01_Kou.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No01_Kou.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM3_No01_Kou.Size = New System.Drawing.Size(30, 15)
        Me.txtM3_No01_Kou.TabIndex = 71
        Me.txtM3_No01_Kou.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM1_No01_Gou
        '
        Me.txtM1_No01_Gou.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No01_Gou.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No01_Gou.HighlightText = True
        Me.txtM1_No01_Gou.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No01_Gou.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM1_No01_Gou.IsScaleChanging = False
        Me.txtM1_No01_Gou.Location = New System.Drawing.Point(391, 124)
        Me.txtM1_No01_Gou.MaxLength = 6
        Me.txtM1_No01_Gou.Name = "txtM1_No01_Gou"
        Me.txtM1_No01_Gou.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No01_Gou.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM1_No01_Gou.Size = New System.Drawing.Size(30, 15)
        Me.txtM1_No01_Gou.TabIndex = 6
        Me.txtM1_No01_Gou.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM2_No01_Gou
        '
        Me.txtM2_No01_Gou.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No01_Gou.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No01_Gou.HighlightText = True
        Me.txtM2_No01_Gou.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No01_Gou.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM2_No01_Gou.IsScaleChanging = False
        Me.txtM2_No01_Gou.Location = New System.Drawing.Point(497, 124)
        Me.txtM2_No01_Gou.MaxLength = 6
        Me.txtM2_No01_Gou.Name = "txtM2_No01_Gou"
        Me.txtM2_No01_Gou.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No01_Gou.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM2_No01_Gou.Size = New System.Drawing.Size(30, 15)
        Me.txtM2_No01_Gou.TabIndex = 39
        Me.txtM2_No01_Gou.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM3_No01_Gou
        '
        Me.txtM3_No01_Gou.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No01_Gou.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM3_No01_Gou.HighlightText = True
        Me.txtM3_No01_Gou.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No01_Gou.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM3_No01_Gou.IsScaleChanging = False
        Me.txtM3_No01_Gou.Location = New System.Drawing.Point(603, 124)
        Me.txtM3_No01_Gou.MaxLength = 6
        Me.txtM3_No01_Gou.Name = "txtM3_No01_Gou"
        Me.txtM3_No01_Gou.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM3_No01_Gou.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM3_No01_Gou.Size = New System.Drawing.Size(30, 15)
        Me.txtM3_No01_Gou.TabIndex = 72
        Me.txtM3_No01_Gou.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM1_No02
        '
        Me.txtM1_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtM1_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No02.HighlightText = True
        Me.txtM1_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM1_No02.IsScaleChanging = False
        Me.txtM1_No02.Location = New System.Drawing.Point(335, 143)
        Me.txtM1_No02.MaxLength = 20
        Me.txtM1_No02.MaxRow = 3
        Me.txtM1_No02.Name = "txtM1_No02"
        Me.txtM1_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No02.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM1_No02.Size = New System.Drawing.Size(86, 29)
        Me.txtM1_No02.TabIndex = 7
        Me.txtM1_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM1_No03
        '
        Me.txtM1_No03.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtM1_No03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No03.HighlightText = True
        Me.txtM1_No03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM1_No03.IsScaleChanging = False
        Me.txtM1_No03.Location = New System.Drawing.Point(335, 177)
        Me.txtM1_No03.MaxLength = 20
        Me.txtM1_No03.MaxRow = 3
        Me.txtM1_No03.Name = "txtM1_No03"
        Me.txtM1_No03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No03.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM1_No03.Size = New System.Drawing.Size(86, 29)
        Me.txtM1_No03.TabIndex = 8
        Me.txtM1_No03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM1_No04
        '
        Me.txtM1_No04.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtM1_No04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM1_No04.HighlightText = True
        Me.txtM1_No04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No04.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM1_No04.IsScaleChanging = False
        Me.txtM1_No04.Location = New System.Drawing.Point(335, 211)
        Me.txtM1_No04.MaxLength = 20
        Me.txtM1_No04.MaxRow = 3
        Me.txtM1_No04.Name = "txtM1_No04"
        Me.txtM1_No04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM1_No04.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM1_No04.Size = New System.Drawing.Size(86, 29)
        Me.txtM1_No04.TabIndex = 9
        Me.txtM1_No04.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtM2_No02
        '
        Me.txtM2_No02.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtM2_No02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM2_No02.HighlightText = True
        Me.txtM2_No02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtM2_No02.IsScaleChanging = False
        Me.txtM2_No02.Location = New System.Drawing.Point(442, 143)
        Me.txtM2_No02.MaxLength = 20
        Me.txtM2_No02.MaxRow = 3
        Me.txtM2_No02.Name = "txtM2_No02"
        Me.txtM2_No02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM2_No02.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM2_No02.Size = New System.Drawing.Size(86, 29)
        Me.txtM2_No02.TabIndex = 40
        Me.txtM2_No02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
    End Sub

End Class
