Partial Public Class frmHtsWB09x02
    Inherits frmHtsTreePageBase3

    '''<summary>
    '''コンポーネントの初期化 
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        txtNo19_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo19_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo19_2.Value = Nothing
        '
        'txtNo20_1
        '
        txtNo20_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo20_1.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo20_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo20_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo20_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo20_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo20_1.Location = New System.Drawing.Point(514, 175)
        txtNo20_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo20_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo20_1.Name = "txtNo20_1"
        txtNo20_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo20_1.Size = New System.Drawing.Size(95, 15)
        txtNo20_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo20_1.TabIndex = 23
        txtNo20_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo20_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo20_1.Value = Nothing
        '
        'txtNo21_1
        '
        txtNo21_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo21_1.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo21_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo21_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo21_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo21_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo21_1.Location = New System.Drawing.Point(514, 200)
        txtNo21_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo21_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo21_1.Name = "txtNo21_1"
        txtNo21_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo21_1.Size = New System.Drawing.Size(95, 15)
        txtNo21_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo21_1.TabIndex = 25
        txtNo21_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo21_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo21_1.Value = Nothing
        '
        'txtNo21_2
        '
        txtNo21_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo21_2.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo21_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo21_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo21_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo21_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo21_2.Location = New System.Drawing.Point(625, 200)
        txtNo21_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo21_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo21_2.Name = "txtNo21_2"
        txtNo21_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo21_2.Size = New System.Drawing.Size(95, 15)
        txtNo21_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo21_2.TabIndex = 26
        txtNo21_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo21_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo21_2.Value = Nothing
        '
        'txtNo22_1
        '
        txtNo22_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo22_1.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo22_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo22_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo22_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo22_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo22_1.Location = New System.Drawing.Point(514, 227)
        txtNo22_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo22_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo22_1.Name = "txtNo22_1"
        txtNo22_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo22_1.Size = New System.Drawing.Size(95, 15)
        txtNo22_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo22_1.TabIndex = 28
        txtNo22_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo22_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo22_1.Value = Nothing
        '
        'txtNo22_2
        '
        txtNo22_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo22_2.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo22_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo22_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo22_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo22_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo22_2.Location = New System.Drawing.Point(625, 227)
        txtNo22_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo22_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo22_2.Name = "txtNo22_2"
        txtNo22_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo22_2.Size = New System.Drawing.Size(95, 15)
        txtNo22_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo22_2.TabIndex = 29
        txtNo22_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo22_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo22_2.Value = Nothing
        '
        'txtNo23_1
        '
        txtNo23_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo23_1.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo23_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo23_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo23_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo23_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo23_1.Location = New System.Drawing.Point(514, 254)
        txtNo23_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo23_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo23_1.Name = "txtNo23_1"
        txtNo23_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo23_1.Size = New System.Drawing.Size(95, 15)
        txtNo23_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo23_1.TabIndex = 31
        txtNo23_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo23_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo23_1.Value = Nothing
        '
        'txtNo23_2
        '
        txtNo23_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo23_2.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo23_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo23_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo23_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo23_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo23_2.Location = New System.Drawing.Point(625, 254)
        txtNo23_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo23_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo23_2.Name = "txtNo23_2"
        txtNo23_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo23_2.Size = New System.Drawing.Size(95, 15)
        txtNo23_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo23_2.TabIndex = 32
        txtNo23_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo23_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo23_2.Value = Nothing
        '
        'txtNo24_1
        '
        txtNo24_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo24_1.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo24_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo24_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo24_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo24_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo24_1.Location = New System.Drawing.Point(514, 281)
        txtNo24_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo24_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo24_1.Name = "txtNo24_1"
        txtNo24_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo24_1.Size = New System.Drawing.Size(95, 15)
        txtNo24_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo24_1.TabIndex = 34
        txtNo24_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo24_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo24_1.Value = Nothing
        '
        'txtNo24_2
        '
        txtNo24_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo24_2.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo24_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo24_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo24_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo24_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo24_2.Location = New System.Drawing.Point(625, 281)
        txtNo24_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo24_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo24_2.Name = "txtNo24_2"
        txtNo24_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo24_2.Size = New System.Drawing.Size(95, 15)
        txtNo24_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo24_2.TabIndex = 35
        txtNo24_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo24_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo24_2.Value = Nothing
        '
        'txtNo25_1
        '
        txtNo25_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo25_1.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo25_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo25_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo25_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo25_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo25_1.Location = New System.Drawing.Point(514, 306)
        txtNo25_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo25_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo25_1.Name = "txtNo25_1"
        txtNo25_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo25_1.Size = New System.Drawing.Size(95, 15)
        txtNo25_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo25_1.TabIndex = 36
        txtNo25_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo25_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo25_1.Value = Nothing
        '
        'txtNo25_2
        '
        txtNo25_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo25_2.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo25_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo25_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo25_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo25_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo25_2.Location = New System.Drawing.Point(625, 306)
        txtNo25_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo25_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo25_2.Name = "txtNo25_2"
        txtNo25_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo25_2.Size = New System.Drawing.Size(95, 15)
        txtNo25_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo25_2.TabIndex = 37
        txtNo25_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo25_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo25_2.Value = Nothing
        '
        'txtNo26_1
        '
        txtNo26_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo26_1.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo26_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo26_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo26_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo26_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo26_1.Location = New System.Drawing.Point(514, 328)
        txtNo26_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo26_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo26_1.Name = "txtNo26_1"
        txtNo26_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo26_1.Size = New System.Drawing.Size(95, 15)
        txtNo26_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo26_1.TabIndex = 38
        txtNo26_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo26_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo26_1.Value = Nothing
        '
        'txtNo26_2
        '
        txtNo26_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo26_2.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo26_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo26_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo26_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo26_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo26_2.Location = New System.Drawing.Point(625, 328)
        txtNo26_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo26_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo26_2.Name = "txtNo26_2"
        txtNo26_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo26_2.Size = New System.Drawing.Size(95, 15)
        txtNo26_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo26_2.TabIndex = 39
        txtNo26_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo26_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo26_2.Value = Nothing
        '
        'txtNo27_1
        '
        txtNo27_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo27_1.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo27_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo27_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo27_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo27_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo27_1.Location = New System.Drawing.Point(514, 351)
        txtNo27_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo27_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo27_1.Name = "txtNo27_1"
        txtNo27_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo27_1.Size = New System.Drawing.Size(95, 15)
        txtNo27_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo27_1.TabIndex = 40
        txtNo27_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo27_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo27_1.Value = Nothing
        '
        'txtNo28_1
        '
        txtNo28_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo28_1.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo28_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo28_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo28_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo28_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo28_1.Location = New System.Drawing.Point(514, 376)
        txtNo28_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo28_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo28_1.Name = "txtNo28_1"
        txtNo28_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo28_1.Size = New System.Drawing.Size(95, 15)
        txtNo28_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo28_1.TabIndex = 42
        txtNo28_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo28_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo28_1.Value = Nothing
        '
        'txtNo28_2
        '
        txtNo28_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo28_2.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo28_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo28_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo28_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtNo28_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtNo28_2.Location = New System.Drawing.Point(625, 376)
        txtNo28_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtNo28_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtNo28_2.Name = "txtNo28_2"
        txtNo28_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.Copy, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtNo28_2.Size = New System.Drawing.Size(95, 15)
        txtNo28_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        txtNo28_2.TabIndex = 43
        txtNo28_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.[Right]
        txtNo28_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtNo28_2.Value = Nothing
        '
        'txtNo29_1
        '
        txtNo29_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtNo29_1.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        txtNo29_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    End Sub

End Class
