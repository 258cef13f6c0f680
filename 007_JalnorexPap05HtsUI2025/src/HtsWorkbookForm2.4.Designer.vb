Partial Class frmHtsWB12x13
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    '''<summary>
    '''デザイナサポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtM3_No24
        '
        Me.txtM3_No24.TabIndex = 43
        Me.txtM3_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM3_No24.Value = Nothing
        '
        'txtM3_No23
        '
        Me.txtM3_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No23.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM3_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No23.Location = New System.Drawing.Point(273, 577)
        Me.txtM3_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No23.Name = "txtM3_No23"
        Me.txtM3_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No23.Size = New System.Drawing.Size(93, 14)
        Me.txtM3_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No23.TabIndex = 42
        Me.txtM3_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM3_No23.Value = Nothing
        '
        'txtM3_No22
        '
        Me.txtM3_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No22.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM3_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No22.Location = New System.Drawing.Point(177, 577)
        Me.txtM3_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No22.Name = "txtM3_No22"
        Me.txtM3_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No22.Size = New System.Drawing.Size(93, 14)
        Me.txtM3_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No22.TabIndex = 41
        Me.txtM3_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM3_No22.Value = Nothing
        '
        'txtM3_To
        '
        Me.txtM3_To.BackColor = System.Drawing.Color.White
        Me.txtM3_To.ButtonWidth = 10
        Me.txtM3_To.Day = 0
        Me.txtM3_To.DefaultValue = New Date(CType(0, Long))
        Me.txtM3_To.Era = ""
        Me.txtM3_To.EraNumber = 0
        Me.txtM3_To.EraRangeDate = New Date(CType(0, Long))
        Me.txtM3_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_To.Location = New System.Drawing.Point(86, 580)
        Me.txtM3_To.Month = 0
        Me.txtM3_To.Name = "txtM3_To"
        Me.txtM3_To.Size = New System.Drawing.Size(85, 11)
        Me.txtM3_To.TabIndex = 40
        Me.txtM3_To.Value = New Date(CType(0, Long))
        Me.txtM3_To.Year = 0
        '
        'txtM3_From
        '
        Me.txtM3_From.BackColor = System.Drawing.Color.White
        Me.txtM3_From.ButtonWidth = 10
        Me.txtM3_From.Day = 0
        Me.txtM3_From.DefaultValue = New Date(CType(0, Long))
        Me.txtM3_From.Era = ""
        Me.txtM3_From.EraNumber = 0
        Me.txtM3_From.EraRangeDate = New Date(CType(0, Long))
        Me.txtM3_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_From.Location = New System.Drawing.Point(86, 569)
        Me.txtM3_From.Month = 0
        Me.txtM3_From.Name = "txtM3_From"
        Me.txtM3_From.Size = New System.Drawing.Size(85, 11)
        Me.txtM3_From.TabIndex = 39
        Me.txtM3_From.Value = New Date(CType(0, Long))
        Me.txtM3_From.Year = 0
        '
        'txtM4_No27
        '
        Me.txtM4_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No27.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM4_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No27.Location = New System.Drawing.Point(656, 599)
        Me.txtM4_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No27.Name = "txtM4_No27"
        Me.txtM4_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No27.Size = New System.Drawing.Size(93, 14)
        Me.txtM4_No27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No27.TabIndex = 54
        Me.txtM4_No27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No27.Value = Nothing
        '
        'txtM4_No26
        '
        Me.txtM4_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No26.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM4_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No26.Location = New System.Drawing.Point(560, 599)
        Me.txtM4_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No26.Name = "txtM4_No26"
        Me.txtM4_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No26.Size = New System.Drawing.Size(93, 14)
        Me.txtM4_No26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No26.TabIndex = 53
        Me.txtM4_No26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No26.Value = Nothing
        '
        'txtM4_No25
        '
        Me.txtM4_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No25.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM4_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No25.Location = New System.Drawing.Point(464, 599)
        Me.txtM4_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No25.Name = "txtM4_No25"
        Me.txtM4_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No25.Size = New System.Drawing.Size(93, 14)
        Me.txtM4_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No25.TabIndex = 52
        Me.txtM4_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No25.Value = Nothing
        '
        'txtM4_No24
        '
        Me.txtM4_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No24.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM4_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No24.Location = New System.Drawing.Point(369, 599)
        Me.txtM4_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No24.Name = "txtM4_No24"
        Me.txtM4_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No24.Size = New System.Drawing.Size(93, 14)
        Me.txtM4_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No24.TabIndex = 51
        Me.txtM4_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No24.Value = Nothing
        '
        'txtM4_No23
        '
        Me.txtM4_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No23.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM4_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No23.Location = New System.Drawing.Point(273, 599)
        Me.txtM4_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No23.Name = "txtM4_No23"
        Me.txtM4_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No23.Size = New System.Drawing.Size(93, 14)
        Me.txtM4_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No23.TabIndex = 50
        Me.txtM4_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No23.Value = Nothing
        '
        'txtM4_No22
        '
        Me.txtM4_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No22.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM4_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No22.Location = New System.Drawing.Point(177, 599)
        Me.txtM4_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No22.Name = "txtM4_No22"
        Me.txtM4_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No22.Size = New System.Drawing.Size(93, 14)
        Me.txtM4_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No22.TabIndex = 49
        Me.txtM4_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No22.Value = Nothing
        '
        'txtM4_To
        '
        Me.txtM4_To.BackColor = System.Drawing.Color.White
        Me.txtM4_To.ButtonWidth = 10
        Me.txtM4_To.Day = 0
        Me.txtM4_To.DefaultValue = New Date(CType(0, Long))
        Me.txtM4_To.Era = ""
        Me.txtM4_To.EraNumber = 0
        Me.txtM4_To.EraRangeDate = New Date(CType(0, Long))
        Me.txtM4_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_To.Location = New System.Drawing.Point(86, 603)
        Me.txtM4_To.Month = 0
        Me.txtM4_To.Name = "txtM4_To"
        Me.txtM4_To.Size = New System.Drawing.Size(85, 11)
        Me.txtM4_To.TabIndex = 48
        Me.txtM4_To.Value = New Date(CType(0, Long))
        Me.txtM4_To.Year = 0
        '
        'txtM4_From
        '
        Me.txtM4_From.BackColor = System.Drawing.Color.White
        Me.txtM4_From.ButtonWidth = 10
        Me.txtM4_From.Day = 0
        Me.txtM4_From.DefaultValue = New Date(CType(0, Long))
        Me.txtM4_From.Era = ""
        Me.txtM4_From.EraNumber = 0
        Me.txtM4_From.EraRangeDate = New Date(CType(0, Long))
        Me.txtM4_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_From.Location = New System.Drawing.Point(86, 592)
        Me.txtM4_From.Month = 0
        Me.txtM4_From.Name = "txtM4_From"
        Me.txtM4_From.Size = New System.Drawing.Size(85, 11)
        Me.txtM4_From.TabIndex = 47
        Me.txtM4_From.Value = New Date(CType(0, Long))
        Me.txtM4_From.Year = 0
        '
        'txtM5_No27
        '
        Me.txtM5_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No27.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM5_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No27.Location = New System.Drawing.Point(656, 622)
        Me.txtM5_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No27.Name = "txtM5_No27"
        Me.txtM5_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No27.Size = New System.Drawing.Size(93, 14)
        Me.txtM5_No27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No27.TabIndex = 62
        Me.txtM5_No27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM5_No27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM5_No27.Value = Nothing
        '
        'txtM5_No26
        '
        Me.txtM5_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No26.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM5_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No26.Location = New System.Drawing.Point(560, 622)
        Me.txtM5_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No26.Name = "txtM5_No26"
        Me.txtM5_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No26.Size = New System.Drawing.Size(93, 14)
        Me.txtM5_No26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No26.TabIndex = 61
        Me.txtM5_No26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM5_No26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM5_No26.Value = Nothing
        '
        'txtM5_No25
        '
        Me.txtM5_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No25.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM5_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No25.Location = New System.Drawing.Point(464, 622)
        Me.txtM5_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No25.Name = "txtM5_No25"
        Me.txtM5_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No25.Size = New System.Drawing.Size(93, 14)
        Me.txtM5_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No25.TabIndex = 60
        Me.txtM5_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM5_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM5_No25.Value = Nothing
        '
        'txtM5_No24
        '
        Me.txtM5_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No24.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM5_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No24.Location = New System.Drawing.Point(369, 622)
        Me.txtM5_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No24.Name = "txtM5_No24"
        Me.txtM5_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No24.Size = New System.Drawing.Size(93, 14)
        Me.txtM5_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No24.TabIndex = 59
        Me.txtM5_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM5_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM5_No24.Value = Nothing
        '
        'txtM5_No23
        '
        Me.txtM5_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No23.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM5_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No23.Location = New System.Drawing.Point(273, 622)
        Me.txtM5_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No23.Name = "txtM5_No23"
        Me.txtM5_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No23.Size = New System.Drawing.Size(93, 14)
        Me.txtM5_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No23.TabIndex = 58
        Me.txtM5_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM5_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM5_No23.Value = Nothing
        '
        'txtM5_No22
        '
        Me.txtM5_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No22.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtM5_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No22.Location = New System.Drawing.Point(177, 622)
        Me.txtM5_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No22.Name = "txtM5_No22"
        Me.txtM5_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No22.Size = New System.Drawing.Size(93, 14)
        Me.txtM5_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No22.TabIndex = 57
        Me.txtM5_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM5_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM5_No22.Value = Nothing
        '
        'txtM5_To
        '
        Me.txtM5_To.BackColor = System.Drawing.Color.White
        Me.txtM5_To.ButtonWidth = 10
        Me.txtM5_To.Day = 0
        Me.txtM5_To.DefaultValue = New Date(CType(0, Long))
        Me.txtM5_To.Era = ""
        Me.txtM5_To.EraNumber = 0
        Me.txtM5_To.EraRangeDate = New Date(CType(0, Long))
        Me.txtM5_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_To.Location = New System.Drawing.Point(86, 626)
        Me.txtM5_To.Month = 0
        Me.txtM5_To.Name = "txtM5_To"
        Me.txtM5_To.Size = New System.Drawing.Size(85, 11)
        Me.txtM5_To.TabIndex = 56
        Me.txtM5_To.Value = New Date(CType(0, Long))
        Me.txtM5_To.Year = 0
        '
        'txtM5_From
        '
        Me.txtM5_From.BackColor = System.Drawing.Color.White
        Me.txtM5_From.ButtonWidth = 10
        Me.txtM5_From.Day = 0
        Me.txtM5_From.DefaultValue = New Date(CType(0, Long))
        Me.txtM5_From.Era = ""
        Me.txtM5_From.EraNumber = 0
        Me.txtM5_From.EraRangeDate = New Date(CType(0, Long))
        Me.txtM5_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
