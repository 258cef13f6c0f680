Partial Class frmHtsWB16x09
    Inherits frmHtsTreePageBase3

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtM3_No24
        '
        Me.txtM3_No24.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No24.TabIndex = 98
        Me.txtM3_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No24.Value = Nothing
        '
        'txtM2_No24
        '
        Me.txtM2_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No24.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM2_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No24.Location = New System.Drawing.Point(434, 914)
        Me.txtM2_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No24.MenuRightEnabled = True
        Me.txtM2_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No24.Name = "txtM2_No24"
        Me.txtM2_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No24.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No24.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No24.TabIndex = 65
        Me.txtM2_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No24.Value = Nothing
        '
        'txtM1_No24
        '
        Me.txtM1_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No24.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No24.Location = New System.Drawing.Point(327, 914)
        Me.txtM1_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No24.MenuRightEnabled = True
        Me.txtM1_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No24.Name = "txtM1_No24"
        Me.txtM1_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No24.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No24.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No24.TabIndex = 32
        Me.txtM1_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No24.Value = Nothing
        '
        'txtNo25_Tsukisu
        '
        Me.txtNo25_Tsukisu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo25_Tsukisu.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNo25_Tsukisu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtNo25_Tsukisu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo25_Tsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo25_Tsukisu.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.txtNo25_Tsukisu.Location = New System.Drawing.Point(211, 956)
        Me.txtNo25_Tsukisu.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtNo25_Tsukisu.MenuRightEnabled = True
        Me.txtNo25_Tsukisu.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.txtNo25_Tsukisu.Name = "txtNo25_Tsukisu"
        Me.txtNo25_Tsukisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo25_Tsukisu.Size = New System.Drawing.Size(25, 12)
        Me.txtNo25_Tsukisu.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNo25_Tsukisu.TabIndex = 3
        Me.txtNo25_Tsukisu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo25_Tsukisu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo25_Tsukisu.Value = Nothing
        '
        'txtM4_No25
        '
        Me.txtM4_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No25.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM4_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No25.Location = New System.Drawing.Point(647, 954)
        Me.txtM4_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No25.MenuRightEnabled = True
        Me.txtM4_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No25.Name = "txtM4_No25"
        Me.txtM4_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No25.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No25.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No25.TabIndex = 122
        Me.txtM4_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No25.Value = Nothing
        '
        'txtM3_No25
        '
        Me.txtM3_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No25.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM3_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No25.Location = New System.Drawing.Point(541, 954)
        Me.txtM3_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No25.MenuRightEnabled = True
        Me.txtM3_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No25.Name = "txtM3_No25"
        Me.txtM3_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No25.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No25.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No25.TabIndex = 99
        Me.txtM3_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No25.Value = Nothing
        '
        'txtM2_No25
        '
        Me.txtM2_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No25.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM2_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No25.Location = New System.Drawing.Point(434, 954)
        Me.txtM2_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No25.MenuRightEnabled = True
        Me.txtM2_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No25.Name = "txtM2_No25"
        Me.txtM2_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No25.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No25.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No25.TabIndex = 66
        Me.txtM2_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No25.Value = Nothing
        '
        'txtM1_No25
        '
        Me.txtM1_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No25.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No25.Location = New System.Drawing.Point(327, 954)
        Me.txtM1_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No25.MenuRightEnabled = True
        Me.txtM1_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No25.Name = "txtM1_No25"
        Me.txtM1_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No25.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No25.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No25.TabIndex = 33
        Me.txtM1_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No25.Value = Nothing
        '
        'txtM4_No26
        '
        Me.txtM4_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No26.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM4_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No26.Location = New System.Drawing.Point(647, 992)
        Me.txtM4_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No26.MenuRightEnabled = True
        Me.txtM4_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No26.Name = "txtM4_No26"
        Me.txtM4_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No26.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No26.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No26.TabIndex = 123
        Me.txtM4_No26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No26.Value = Nothing
        '
        'txtM3_No26
        '
        Me.txtM3_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No26.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM3_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No26.Location = New System.Drawing.Point(541, 992)
        Me.txtM3_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No26.MenuRightEnabled = True
        Me.txtM3_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No26.Name = "txtM3_No26"
        Me.txtM3_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No26.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No26.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No26.TabIndex = 100
        Me.txtM3_No26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No26.Value = Nothing
        '
        'txtM2_No26
        '
        Me.txtM2_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No26.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM2_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No26.Location = New System.Drawing.Point(434, 992)
        Me.txtM2_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No26.MenuRightEnabled = True
        Me.txtM2_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No26.Name = "txtM2_No26"
        Me.txtM2_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No26.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No26.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No26.TabIndex = 67
        Me.txtM2_No26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No26.Value = Nothing
        '
        'txtM1_No26
        '
        Me.txtM1_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No26.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No26.Location = New System.Drawing.Point(327, 992)
        Me.txtM1_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No26.MenuRightEnabled = True
        Me.txtM1_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No26.Name = "txtM1_No26"
        Me.txtM1_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No26.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No26.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No26.TabIndex = 34
        Me.txtM1_No26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No26.Value = Nothing
        '
        'txtM4_No27
        '
        Me.txtM4_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No27.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM4_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No27.Location = New System.Drawing.Point(647, 1026)
        Me.txtM4_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No27.MenuRightEnabled = True
        Me.txtM4_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No27.Name = "txtM4_No27"
        Me.txtM4_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No27.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No27.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No27.TabIndex = 124
        Me.txtM4_No27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No27.Value = Nothing
        '
        'txtM3_No27
        '
        Me.txtM3_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No27.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM3_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No27.Location = New System.Drawing.Point(541, 1026)
        Me.txtM3_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No27.MenuRightEnabled = True
        Me.txtM3_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No27.Name = "txtM3_No27"
        Me.txtM3_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No27.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No27.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No27.TabIndex = 101
        Me.txtM3_No27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No27.Value = Nothing
        '
        'txtM2_No27
        '
        Me.txtM2_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No27.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM2_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No27.Location = New System.Drawing.Point(434, 1026)
        Me.txtM2_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No27.MenuRightEnabled = True
        Me.txtM2_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No27.Name = "txtM2_No27"
        Me.txtM2_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No27.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No27.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No27.TabIndex = 68
        Me.txtM2_No27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No27.Value = Nothing
        '
        'txtM1_No27
        '
        Me.txtM1_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No27.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No27.Location = New System.Drawing.Point(327, 1026)
        Me.txtM1_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No27.MenuRightEnabled = True
        Me.txtM1_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No27.Name = "txtM1_No27"
        Me.txtM1_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No27.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No27.Spin = New GrapeCity.Win.Input.Spin(CType(0, Short), CType(1, Short), True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No27.TabIndex = 35
        Me.txtM1_No27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No27.Value = Nothing
        '
        'txtM4_No28
        '
        Me.txtM4_No28.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No28.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM4_No28.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No28.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No28.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No28.Location = New System.Drawing.Point(647, 1060)
        Me.txtM4_No28.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No28.MenuRightEnabled = True
        Me.txtM4_No28.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No28.Name = "txtM4_No28"

    End Sub

End Class
