Partial Public Class frmHtsWB12x13
    Inherits frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtM1_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_To.Location = New System.Drawing.Point(86, 534)
        Me.txtM1_To.Month = CType(0, Short)
        Me.txtM1_To.Name = "txtM1_To"
        Me.txtM1_To.Size = New System.Drawing.Size(85, 11)
        Me.txtM1_To.TabIndex = 25
        Me.txtM1_To.Value = New Date(CType(0, Long))
        Me.txtM1_To.Year = CType(0, Short)
        '
        'txtM1_From
        '
        Me.txtM1_From.BackColor = System.Drawing.Color.White
        Me.txtM1_From.ButtonWidth = 10
        Me.txtM1_From.Day = CType(0, Short)
        Me.txtM1_From.DefaultValue = New Date(CType(0, Long))
        Me.txtM1_From.Era = ""
        Me.txtM1_From.EraNumber = CType(0, Short)
        Me.txtM1_From.EraRangeDate = New Date(CType(0, Long))
        Me.txtM1_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_From.Location = New System.Drawing.Point(86, 523)
        Me.txtM1_From.Month = CType(0, Short)
        Me.txtM1_From.Name = "txtM1_From"
        Me.txtM1_From.Size = New System.Drawing.Size(85, 11)
        Me.txtM1_From.TabIndex = 24
        Me.txtM1_From.Value = New Date(CType(0, Long))
        Me.txtM1_From.Year = CType(0, Short)
        '
        'txtM1_No22
        '
        Me.txtM1_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No22.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No22.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No22.Location = New System.Drawing.Point(177, 531)
        Me.txtM1_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No22.Name = "txtM1_No22"
        Me.txtM1_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No22.Size = New System.Drawing.Size(93, 14)
        Me.txtM1_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No22.TabIndex = 26
        Me.txtM1_No22.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No22.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No22.Value = Nothing
        '
        'txtM1_No23
        '
        Me.txtM1_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No23.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No23.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No23.Location = New System.Drawing.Point(273, 531)
        Me.txtM1_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No23.Name = "txtM1_No23"
        Me.txtM1_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No23.Size = New System.Drawing.Size(93, 14)
        Me.txtM1_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No23.TabIndex = 27
        Me.txtM1_No23.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No23.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No23.Value = Nothing
        '
        'txtM1_No24
        '
        Me.txtM1_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No24.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No24.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No24.Location = New System.Drawing.Point(369, 531)
        Me.txtM1_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No24.Name = "txtM1_No24"
        Me.txtM1_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No24.Size = New System.Drawing.Size(93, 14)
        Me.txtM1_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No24.TabIndex = 28
        Me.txtM1_No24.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No24.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No24.Value = Nothing
        '
        'txtM1_No25
        '
        Me.txtM1_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No25.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No25.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No25.Location = New System.Drawing.Point(464, 531)
        Me.txtM1_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No25.Name = "txtM1_No25"
        Me.txtM1_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No25.Size = New System.Drawing.Size(93, 14)
        Me.txtM1_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No25.TabIndex = 29
        Me.txtM1_No25.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No25.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No25.Value = Nothing
        '
        'txtM1_No26
        '
        Me.txtM1_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No26.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No26.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No26.Location = New System.Drawing.Point(560, 531)
        Me.txtM1_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No26.Name = "txtM1_No26"
        Me.txtM1_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No26.Size = New System.Drawing.Size(93, 14)
        Me.txtM1_No26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No26.TabIndex = 30
        Me.txtM1_No26.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No26.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No26.Value = Nothing
        '
        'txtM2_To
        '
        Me.txtM2_To.BackColor = System.Drawing.Color.White
        Me.txtM2_To.ButtonWidth = 10
        Me.txtM2_To.Day = CType(0, Short)
        Me.txtM2_To.DefaultValue = New Date(CType(0, Long))
        Me.txtM2_To.Era = ""
        Me.txtM2_To.EraNumber = CType(0, Short)
        Me.txtM2_To.EraRangeDate = New Date(CType(0, Long))
        Me.txtM2_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_To.Location = New System.Drawing.Point(86, 557)
        Me.txtM2_To.Month = CType(0, Short)
        Me.txtM2_To.Name = "txtM2_To"
        Me.txtM2_To.Size = New System.Drawing.Size(85, 11)
        Me.txtM2_To.TabIndex = 32
        Me.txtM2_To.Value = New Date(CType(0, Long))
        Me.txtM2_To.Year = CType(0, Short)
        '
        'txtM2_From
        '
        Me.txtM2_From.BackColor = System.Drawing.Color.White
        Me.txtM2_From.ButtonWidth = 10
        Me.txtM2_From.Day = CType(0, Short)
        Me.txtM2_From.DefaultValue = New Date(CType(0, Long))
        Me.txtM2_From.Era = ""
        Me.txtM2_From.EraNumber = CType(0, Short)
        Me.txtM2_From.EraRangeDate = New Date(CType(0, Long))
        Me.txtM2_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_From.Location = New System.Drawing.Point(86, 546)
        Me.txtM2_From.Month = CType(0, Short)
        Me.txtM2_From.Name = "txtM2_From"
        Me.txtM2_From.Size = New System.Drawing.Size(85, 11)
        Me.txtM2_From.TabIndex = 31
        Me.txtM2_From.Value = New Date(CType(0, Long))
        Me.txtM2_From.Year = CType(0, Short)
        '
        'txtM2_No26
        '
        Me.txtM2_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No26.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No26.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No26.Location = New System.Drawing.Point(560, 554)
        Me.txtM2_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No26.Name = "txtM2_No26"
        Me.txtM2_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No26.Size = New System.Drawing.Size(93, 14)
        Me.txtM2_No26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No26.TabIndex = 37
        Me.txtM2_No26.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No26.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No26.Value = Nothing
        '
        'txtM2_No25
        '
        Me.txtM2_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No25.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No25.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No25.Location = New System.Drawing.Point(464, 554)
        Me.txtM2_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No25.Name = "txtM2_No25"
        Me.txtM2_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No25.Size = New System.Drawing.Size(93, 14)
        Me.txtM2_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No25.TabIndex = 36
        Me.txtM2_No25.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No25.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No25.Value = Nothing
        '
        'txtM2_No24
        '
        Me.txtM2_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No24.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No24.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No24.Location = New System.Drawing.Point(369, 554)
        Me.txtM2_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No24.Name = "txtM2_No24"
        Me.txtM2_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No24.Size = New System.Drawing.Size(93, 14)
        Me.txtM2_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No24.TabIndex = 35
        Me.txtM2_No24.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No24.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No24.Value = Nothing
        '
        'txtM2_No23
        '
        Me.txtM2_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No23.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No23.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No23.Location = New System.Drawing.Point(273, 554)
        Me.txtM2_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No23.Name = "txtM2_No23"
        Me.txtM2_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No23.Size = New System.Drawing.Size(93, 14)
        Me.txtM2_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No23.TabIndex = 34
        Me.txtM2_No23.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No23.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No23.Value = Nothing
        '
        'txtM2_No22
        '
        Me.txtM2_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No22.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No22.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No22.Location = New System.Drawing.Point(177, 554)
        Me.txtM2_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No22.Name = "txtM2_No22"
        Me.txtM2_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No22.Size = New System.Drawing.Size(93, 14)
        Me.txtM2_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No22.TabIndex = 33
        Me.txtM2_No22.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No22.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No22.Value = Nothing
        '
        'txtM2_No27
        '
        Me.txtM2_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No27.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No27.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No27.Location = New System.Drawing.Point(656, 554)
        Me.txtM2_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No27.Name = "txtM2_No27"
        Me.txtM2_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No27.Size = New System.Drawing.Size(93, 14)
        Me.txtM2_No27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No27.TabIndex = 38
        Me.txtM2_No27.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No27.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No27.Value = Nothing
        '
        'txtM3_No27
        '
        Me.txtM3_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No27.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No27.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No27.Location = New System.Drawing.Point(656, 577)
        Me.txtM3_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No27.Name = "txtM3_No27"
        Me.txtM3_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No27.Size = New System.Drawing.Size(93, 14)
        Me.txtM3_No27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No27.TabIndex = 46
        Me.txtM3_No27.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No27.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No27.Value = Nothing
        '
        'txtM3_No26
        '
        Me.txtM3_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No26.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No26.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No26.Location = New System.Drawing.Point(560, 577)
        Me.txtM3_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No26.Name = "txtM3_No26"
        Me.txtM3_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No26.Size = New System.Drawing.Size(93, 14)
        Me.txtM3_No26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No26.TabIndex = 45
        Me.txtM3_No26.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No26.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No26.Value = Nothing
        '
        'txtM3_No25
        '
        Me.txtM3_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No25.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No25.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No25.Location = New System.Drawing.Point(464, 577)
        Me.txtM3_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No25.Name = "txtM3_No25"
        Me.txtM3_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No25.Size = New System.Drawing.Size(93, 14)
        Me.txtM3_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No25.TabIndex = 44
        Me.txtM3_No25.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No25.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No25.Value = Nothing
        '
        'txtM3_No24
        '
        Me.txtM3_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No24.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No24.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No24.Location = New System.Drawing.Point(369, 577)
        Me.txtM3_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No24.Name = "txtM3_No24"
        Me.txtM3_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No24.Size = New System.Drawing.Size(93, 14)
        Me.txtM3_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    End Sub

End Class
