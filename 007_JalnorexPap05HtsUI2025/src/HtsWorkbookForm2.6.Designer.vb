Imports Jalnorex.Pap05.Framework.UI
Partial Class frmHtsWB12x13
    Inherits frmHtsTreePageBase3

    '''<summary>
    ''' Method to initialize components
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtM33_No28
        '
        Me.txtM33_No28.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM33_No28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM33_No28.HighlightText = True
        Me.txtM33_No28.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM33_No28.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtM33_No28.IsScaleChanging = False
        Me.txtM33_No28.Location = New System.Drawing.Point(565, 723)
        Me.txtM33_No28.MaxLength = 16
        Me.txtM33_No28.MaxRow = 2
        Me.txtM33_No28.Name = "txtM33_No28"
        Me.txtM33_No28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM33_No28.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM33_No28.Size = New System.Drawing.Size(83, 24)
        Me.txtM33_No28.TabIndex = 97
        Me.txtM33_No28.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtM11_No29
        '
        Me.txtM11_No29.BackColor = System.Drawing.Color.White
        Me.txtM11_No29.ButtonWidth = 10
        Me.txtM11_No29.Day = 0
        Me.txtM11_No29.DefaultValue = New Date(CType(0, Long))
        Me.txtM11_No29.Era = ""
        Me.txtM11_No29.EraNumber = 0
        Me.txtM11_No29.EraRangeDate = New Date(CType(0, Long))
        Me.txtM11_No29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM11_No29.Location = New System.Drawing.Point(374, 749)
        Me.txtM11_No29.Month = 0
        Me.txtM11_No29.Name = "txtM11_No29"
        Me.txtM11_No29.Size = New System.Drawing.Size(82, 20)
        Me.txtM11_No29.TabIndex = 80
        Me.txtM11_No29.Value = New Date(CType(0, Long))
        Me.txtM11_No29.Year = 0
        '
        'txtM22_No29
        '
        Me.txtM22_No29.BackColor = System.Drawing.Color.White
        Me.txtM22_No29.ButtonWidth = 10
        Me.txtM22_No29.Day = 0
        Me.txtM22_No29.DefaultValue = New Date(CType(0, Long))
        Me.txtM22_No29.Era = ""
        Me.txtM22_No29.EraNumber = 0
        Me.txtM22_No29.EraRangeDate = New Date(CType(0, Long))
        Me.txtM22_No29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM22_No29.Location = New System.Drawing.Point(470, 749)
        Me.txtM22_No29.Month = 0
        Me.txtM22_No29.Name = "txtM22_No29"
        Me.txtM22_No29.Size = New System.Drawing.Size(82, 20)
        Me.txtM22_No29.TabIndex = 89
        Me.txtM22_No29.Value = New Date(CType(0, Long))
        Me.txtM22_No29.Year = 0
        '
        'txtM33_No29
        '
        Me.txtM33_No29.BackColor = System.Drawing.Color.White
        Me.txtM33_No29.ButtonWidth = 10
        Me.txtM33_No29.Day = 0
        Me.txtM33_No29.DefaultValue = New Date(CType(0, Long))
        Me.txtM33_No29.Era = ""
        Me.txtM33_No29.EraNumber = 0
        Me.txtM33_No29.EraRangeDate = New Date(CType(0, Long))
        Me.txtM33_No29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM33_No29.Location = New System.Drawing.Point(566, 749)
        Me.txtM33_No29.Month = 0
        Me.txtM33_No29.Name = "txtM33_No29"
        Me.txtM33_No29.Size = New System.Drawing.Size(82, 20)
        Me.txtM33_No29.TabIndex = 98
        Me.txtM33_No29.Value = New Date(CType(0, Long))
        Me.txtM33_No29.Year = 0
        '
        'txtM11_No30
        '
        Me.txtM11_No30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM11_No30.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM11_No30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM11_No30.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM11_No30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM11_No30.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM11_No30.Location = New System.Drawing.Point(369, 779)
        Me.txtM11_No30.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM11_No30.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM11_No30.Name = "txtM11_No30"
        Me.txtM11_No30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM11_No30.Size = New System.Drawing.Size(93, 14)
        Me.txtM11_No30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM11_No30.TabIndex = 81
        Me.txtM11_No30.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM11_No30.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM11_No30.Value = Nothing
        '
        'txtM22_No30
        '
        Me.txtM22_No30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM22_No30.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM22_No30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No30.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM22_No30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM22_No30.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No30.Location = New System.Drawing.Point(464, 779)
        Me.txtM22_No30.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM22_No30.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM22_No30.Name = "txtM22_No30"
        Me.txtM22_No30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM22_No30.Size = New System.Drawing.Size(93, 14)
        Me.txtM22_No30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM22_No30.TabIndex = 90
        Me.txtM22_No30.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM22_No30.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM22_No30.Value = Nothing
        '
        'txtM33_No30
        '
        Me.txtM33_No30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM33_No30.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM33_No30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No30.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM33_No30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM33_No30.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No30.Location = New System.Drawing.Point(560, 779)
        Me.txtM33_No30.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM33_No30.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM33_No30.Name = "txtM33_No30"
        Me.txtM33_No30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM33_No30.Size = New System.Drawing.Size(93, 14)
        Me.txtM33_No30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM33_No30.TabIndex = 99
        Me.txtM33_No30.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM33_No30.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM33_No30.Value = Nothing
        '
        'txtKei_No30
        '
        Me.txtKei_No30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No30.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKei_No30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No30.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No30.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No30.Location = New System.Drawing.Point(656, 779)
        Me.txtKei_No30.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No30.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No30.Name = "txtKei_No30"
        Me.txtKei_No30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKei_No30.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No30.TabIndex = 106
        Me.txtKei_No30.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKei_No30.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKei_No30.Value = Nothing
        '
        'txtKei_No31
        '
        Me.txtKei_No31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No31.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKei_No31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No31.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No31.Location = New System.Drawing.Point(656, 798)
        Me.txtKei_No31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No31.Name = "txtKei_No31"
        Me.txtKei_No31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKei_No31.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No31.TabIndex = 107
        Me.txtKei_No31.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKei_No31.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKei_No31.Value = Nothing
        '
        'txtM33_No31
        '
        Me.txtM33_No31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM33_No31.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM33_No31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No31.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM33_No31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM33_No31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No31.Location = New System.Drawing.Point(560, 798)
        Me.txtM33_No31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM33_No31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM33_No31.Name = "txtM33_No31"
        Me.txtM33_No31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM33_No31.Size = New System.Drawing.Size(93, 14)
        Me.txtM33_No31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM33_No31.TabIndex = 100
        Me.txtM33_No31.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM33_No31.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM33_No31.Value = Nothing
        '
        'txtM22_No31
        '
        Me.txtM22_No31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM22_No31.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM22_No31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No31.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM22_No31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM22_No31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No31.Location = New System.Drawing.Point(464, 798)
        Me.txtM22_No31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM22_No31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM22_No31.Name = "txtM22_No31"
        Me.txtM22_No31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM22_No31.Size = New System.Drawing.Size(93, 14)
        Me.txtM22_No31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM22_No31.TabIndex = 91
        Me.txtM22_No31.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM22_No31.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM22_No31.Value = Nothing
        '
        'txtM11_No31
        '
        Me.txtM11_No31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM11_No31.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM11_No31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM11_No31.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM11_No31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM11_No31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM11_No31.Location = New System.Drawing.Point(369, 798)
        Me.txtM11_No31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM11_No31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM11_No31.Name = "txtM11_No31"
        Me.txtM11_No31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM11_No31.Size = New System.Drawing.Size(93, 14)
        Me.txtM11_No31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM11_No31.TabIndex = 82
        Me.txtM11_No31.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM11_No31.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM11_No31.Value = Nothing
        '
        'txtKei_No32
        '
        Me.txtKei_No32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No32.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKei_No32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No32.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No32.Location = New System.Drawing.Point(656, 820)
        Me.txtKei_No32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No32.Name = "txtKei_No32"
        Me.txtKei_No32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKei_No32.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No32.TabIndex = 108
        Me.txtKei_No32.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKei_No32.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKei_No32.Value = Nothing
        '
        'txtM33_No32
        '
        Me.txtM33_No32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM33_No32.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM33_No32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No32.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM33_No32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM33_No32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No32.Location = New System.Drawing.Point(560, 820)
        Me.txtM33_No32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM33_No32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM33_No32.Name = "txtM33_No32"
        Me.txtM33_No32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM33_No32.Size = New System.Drawing.Size(93, 14)
        Me.txtM33_No32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM33_No32.TabIndex = 101
        Me.txtM33_No32.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM33_No32.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM33_No32.Value = Nothing
        '
        'txtM22_No32
        '
        Me.txtM22_No32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM22_No32.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM22_No32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No32.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM22_No32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM22_No32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No32.Location = New System.Drawing.Point(464, 820)
        Me.txtM22_No32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM22_No32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM22_No32.Name = "txtM22_No32"
        Me.txtM22_No32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM22_No32.Size = New System.Drawing.Size(93, 14)
        Me.txtM22_No32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM22_No32.TabIndex = 92
        Me.txtM22_No32.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM22_No32.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM22_No32.Value = Nothing
        '
        'txtM11_No32
        '
        Me.txtM11_No32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM11_No32.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM11_No32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM11_No32.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM11_No32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM11_No32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM11_No32.Location = New System.Drawing.Point(369, 820)
        Me.txtM11_No32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM11_No32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM11_No32.Name = "txtM11_No32"
        Me.txtM11_No32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM11_No32.Size = New System.Drawing.Size(93, 14)
        Me.txtM11_No32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM11_No32.TabIndex = 83
        Me.txtM11_No32.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM11_No32.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM11_No32.Value = Nothing
        '
        'txtKei_No33
        '
        Me.txtKei_No33.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No33.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKei_No33.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No33.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No33.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No33.Location = New System.Drawing.Point(656, 843)
        Me.txtKei_No33.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No33.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No33.Name = "txtKei_No33"
        Me.txtKei_No33.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKei_No33.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No33.TabIndex = 109
        Me.txtKei_No33.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKei_No33.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKei_No33.Value = Nothing
        '
        'txtM33_No33
        '
        Me.txtM33_No33.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM33_No33.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM33_No33.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No33.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM33_No33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM33_No33.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No33.Location = New System.Drawing.Point(560, 843)
        Me.txtM33_No33.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM33_No33.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM33_No33.Name = "txtM33_No33"
        Me.txtM33_No33.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM33_No33.Size = New System.Drawing.Size(93, 14)
        Me.txtM33_No33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM33_No33.TabIndex = 102
        Me.txtM33_No33.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM33_No33.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM33_No33.Value = Nothing
        '
        'txtM22_No33
        '
        Me.txtM22_No33.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM22_No33.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM22_No33.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No33.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM22_No33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM22_No33.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No33.Location = New System.Drawing.Point(464, 843)
    End Sub

End Class
