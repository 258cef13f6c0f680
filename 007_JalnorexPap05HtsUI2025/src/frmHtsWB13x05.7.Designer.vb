Partial Public Class frmHtsWB13x05
    Inherits frmHtsTreePageBase3

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'txtM1_No28
        '
        Me.txtM1_No28.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No28.Location = New System.Drawing.Point(286, 765)
        Me.txtM1_No28.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No28.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No28.Name = "txtM1_No28"
        Me.txtM1_No28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No28.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No28.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No28.TabIndex = 29
        Me.txtM1_No28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM1_No28.Value = Nothing
        '
        'txtM5_No29
        '
        Me.txtM5_No29.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No29.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM5_No29.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No29.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No29.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No29.Location = New System.Drawing.Point(651, 795)
        Me.txtM5_No29.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No29.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No29.Name = "txtM5_No29"
        Me.txtM5_No29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM5_No29.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No29.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No29.TabIndex = 144
        Me.txtM5_No29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM5_No29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM5_No29.Value = Nothing
        '
        'txtM4_No29
        '
        Me.txtM4_No29.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No29.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM4_No29.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No29.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No29.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No29.Location = New System.Drawing.Point(560, 795)
        Me.txtM4_No29.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No29.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No29.Name = "txtM4_No29"
        Me.txtM4_No29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No29.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No29.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No29.TabIndex = 124
        Me.txtM4_No29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No29.Value = Nothing
        '
        'txtM3_No29
        '
        Me.txtM3_No29.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No29.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM3_No29.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No29.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No29.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No29.Location = New System.Drawing.Point(469, 795)
        Me.txtM3_No29.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No29.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No29.Name = "txtM3_No29"
        Me.txtM3_No29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No29.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No29.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No29.TabIndex = 93
        Me.txtM3_No29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM3_No29.Value = Nothing
        '
        'txtM2_No29
        '
        Me.txtM2_No29.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No29.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM2_No29.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No29.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No29.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No29.Location = New System.Drawing.Point(377, 795)
        Me.txtM2_No29.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No29.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No29.Name = "txtM2_No29"
        Me.txtM2_No29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No29.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No29.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No29.TabIndex = 62
        Me.txtM2_No29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM2_No29.Value = Nothing
        '
        'txtM1_No29
        '
        Me.txtM1_No29.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No29.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM1_No29.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No29.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No29.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No29.Location = New System.Drawing.Point(286, 795)
        Me.txtM1_No29.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No29.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No29.Name = "txtM1_No29"
        Me.txtM1_No29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No29.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No29.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No29.TabIndex = 31
        Me.txtM1_No29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM1_No29.Value = Nothing
        '
        'txtM5_No30
        '
        Me.txtM5_No30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No30.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM5_No30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No30.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No30.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No30.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No30.Location = New System.Drawing.Point(651, 819)
        Me.txtM5_No30.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No30.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No30.Name = "txtM5_No30"
        Me.txtM5_No30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM5_No30.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No30.TabIndex = 145
        Me.txtM5_No30.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM5_No30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM5_No30.Value = Nothing
        '
        'txtM4_No30
        '
        Me.txtM4_No30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No30.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM4_No30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No30.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No30.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No30.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No30.Location = New System.Drawing.Point(560, 819)
        Me.txtM4_No30.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No30.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No30.Name = "txtM4_No30"
        Me.txtM4_No30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No30.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No30.TabIndex = 125
        Me.txtM4_No30.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No30.Value = Nothing
        '
        'txtM3_No30
        '
        Me.txtM3_No30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No30.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM3_No30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No30.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No30.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No30.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No30.Location = New System.Drawing.Point(469, 819)
        Me.txtM3_No30.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No30.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No30.Name = "txtM3_No30"
        Me.txtM3_No30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No30.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No30.TabIndex = 94
        Me.txtM3_No30.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM3_No30.Value = Nothing
        '
        'txtM2_No30
        '
        Me.txtM2_No30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No30.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM2_No30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No30.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No30.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No30.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No30.Location = New System.Drawing.Point(377, 819)
        Me.txtM2_No30.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No30.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No30.Name = "txtM2_No30"
        Me.txtM2_No30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No30.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No30.TabIndex = 63
        Me.txtM2_No30.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM2_No30.Value = Nothing
        '
        'txtM1_No30
        '
        Me.txtM1_No30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No30.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM1_No30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No30.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No30.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No30.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No30.Location = New System.Drawing.Point(286, 819)
        Me.txtM1_No30.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No30.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No30.Name = "txtM1_No30"
        Me.txtM1_No30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No30.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No30.TabIndex = 32
        Me.txtM1_No30.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM1_No30.Value = Nothing
        '
        'txtNo32
        '
        Me.txtNo32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo32.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNo32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo32.Location = New System.Drawing.Point(287, 868)
        Me.txtNo32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo32.Name = "txtNo32"
        Me.txtNo32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo32.Size = New System.Drawing.Size(112, 18)
        Me.txtNo32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo32.TabIndex = 147
        Me.txtNo32.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo32.Value = Nothing
        '
        'txtNo33
        '
        Me.txtNo33.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo33.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNo33.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo33.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo33.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo33.Location = New System.Drawing.Point(287, 894)
        Me.txtNo33.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo33.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo33.Name = "txtNo33"
        Me.txtNo33.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo33.Size = New System.Drawing.Size(112, 18)
        Me.txtNo33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo33.TabIndex = 148
        Me.txtNo33.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo33.Value = Nothing
        '
        'txtNo34
        '
        Me.txtNo34.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo34.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNo34.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo34.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo34.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo34.Location = New System.Drawing.Point(287, 921)
        Me.txtNo34.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo34.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo34.Name = "txtNo34"
        Me.txtNo34.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo34.Size = New System.Drawing.Size(112, 18)
        Me.txtNo34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo34.TabIndex = 149
        Me.txtNo34.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo34.Value = Nothing
        '
        'txtNo35
        '
        Me.txtNo35.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo35.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNo35.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo35.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo35.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo35.Location = New System.Drawing.Point(287, 951)
        Me.txtNo35.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo35.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo35.Name = "txtNo35"
        Me.txtNo35.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo35.Size = New System.Drawing.Size(112, 18)
        Me.txtNo35.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo35.TabIndex = 151
        Me.txtNo35.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo35.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo35.Value = Nothing
        '
        'txtNo36
        '
        Me.txtNo36.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo36.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNo36.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo36.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo36.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo36.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo36.Location = New System.Drawing.Point(287, 981)
        Me.txtNo36.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo36.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo36.Name = "txtNo36"
        Me.txtNo36.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo36.Size = New System.Drawing.Size(112, 18)
        Me.txtNo36.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo36.TabIndex = 152
        Me.txtNo36.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo36.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNo36.Value = Nothing
        '
        'txtNo37
        '
        Me.txtNo37.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo37.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNo37.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo37.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo37.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo37.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo37.Location = New System.Drawing.Point(287, 1008)
        Me.txtNo37.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo37.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo37.Name = "txtNo37"
    End Sub

End Class
