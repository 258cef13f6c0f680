Partial Public Class frmHtsWB06x05x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    '''<summary>
    '''画面デザイナで必要です。
    '''</summary>
    '''<remarks>
    '''コード エディタを使用してこのメソッドを変更しないでください。
    '''</remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.txtNo01_01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo01_01.Size = New System.Drawing.Size(126, 20)
        Me.txtNo01_01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_01.TabIndex = 1
        Me.txtNo01_01.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_01.Value = Nothing
        '
        'txtNo02_01
        '
        Me.txtNo02_01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo02_01.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo02_01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02_01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo02_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo02_01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02_01.Location = New System.Drawing.Point(334, 216)
        Me.txtNo02_01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo02_01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo02_01.Name = "txtNo02_01"
        Me.txtNo02_01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo02_01.Size = New System.Drawing.Size(126, 20)
        Me.txtNo02_01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo02_01.TabIndex = 4
        Me.txtNo02_01.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo02_01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo02_01.Value = Nothing
        '
        'txtNo03_01
        '
        Me.txtNo03_01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03_01.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo03_01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo03_01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_01.Location = New System.Drawing.Point(334, 263)
        Me.txtNo03_01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03_01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03_01.Name = "txtNo03_01"
        Me.txtNo03_01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo03_01.Size = New System.Drawing.Size(126, 20)
        Me.txtNo03_01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_01.TabIndex = 7
        Me.txtNo03_01.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03_01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo03_01.Value = Nothing
        '
        'txtNo04_01
        '
        Me.txtNo04_01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo04_01.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo04_01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04_01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo04_01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04_01.Location = New System.Drawing.Point(334, 307)
        Me.txtNo04_01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo04_01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo04_01.Name = "txtNo04_01"
        Me.txtNo04_01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo04_01.Size = New System.Drawing.Size(126, 20)
        Me.txtNo04_01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04_01.TabIndex = 10
        Me.txtNo04_01.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo04_01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo04_01.Value = Nothing
        '
        'txtNo05_01
        '
        Me.txtNo05_01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo05_01.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo05_01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05_01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05_01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo05_01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05_01.Location = New System.Drawing.Point(334, 337)
        Me.txtNo05_01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo05_01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo05_01.Name = "txtNo05_01"
        Me.txtNo05_01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo05_01.Size = New System.Drawing.Size(126, 20)
        Me.txtNo05_01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05_01.TabIndex = 13
        Me.txtNo05_01.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo05_01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo05_01.Value = Nothing
        '
        'txtNo05_02
        '
        Me.txtNo05_02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo05_02.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo05_02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05_02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo05_02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05_02.Location = New System.Drawing.Point(478, 337)
        Me.txtNo05_02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo05_02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo05_02.Name = "txtNo05_02"
        Me.txtNo05_02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo05_02.Size = New System.Drawing.Size(126, 20)
        Me.txtNo05_02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05_02.TabIndex = 14
        Me.txtNo05_02.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo05_02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo05_02.Value = Nothing
        '
        'txtNo04_02
        '
        Me.txtNo04_02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo04_02.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo04_02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04_02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo04_02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04_02.Location = New System.Drawing.Point(478, 307)
        Me.txtNo04_02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo04_02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo04_02.Name = "txtNo04_02"
        Me.txtNo04_02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo04_02.Size = New System.Drawing.Size(126, 20)
        Me.txtNo04_02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04_02.TabIndex = 11
        Me.txtNo04_02.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo04_02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo04_02.Value = Nothing
        '
        'txtNo03_02
        '
        Me.txtNo03_02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03_02.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo03_02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo03_02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_02.Location = New System.Drawing.Point(478, 263)
        Me.txtNo03_02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03_02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03_02.Name = "txtNo03_02"
        Me.txtNo03_02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo03_02.Size = New System.Drawing.Size(126, 20)
        Me.txtNo03_02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_02.TabIndex = 8
        Me.txtNo03_02.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03_02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo03_02.Value = Nothing
        '
        'txtNo02_02
        '
        Me.txtNo02_02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo02_02.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo02_02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02_02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo02_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo02_02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02_02.Location = New System.Drawing.Point(478, 216)
        Me.txtNo02_02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo02_02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo02_02.Name = "txtNo02_02"
        Me.txtNo02_02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo02_02.Size = New System.Drawing.Size(126, 20)
        Me.txtNo02_02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo02_02.TabIndex = 5
        Me.txtNo02_02.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo02_02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo02_02.Value = Nothing
        '
        'txtNo01_02
        '
        Me.txtNo01_02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01_02.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo01_02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo01_02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_02.Location = New System.Drawing.Point(478, 174)
        Me.txtNo01_02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01_02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01_02.Name = "txtNo01_02"
        Me.txtNo01_02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo01_02.Size = New System.Drawing.Size(126, 20)
        Me.txtNo01_02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_02.TabIndex = 2
        Me.txtNo01_02.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_02.Value = Nothing
        '
        'txtNo05_03
        '
        Me.txtNo05_03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo05_03.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo05_03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05_03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo05_03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05_03.Location = New System.Drawing.Point(621, 337)
        Me.txtNo05_03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo05_03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo05_03.Name = "txtNo05_03"
        Me.txtNo05_03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo05_03.Size = New System.Drawing.Size(126, 20)
        Me.txtNo05_03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05_03.TabIndex = 15
        Me.txtNo05_03.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo05_03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo05_03.Value = Nothing
        '
        'txtNo04_03
        '
        Me.txtNo04_03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo04_03.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo04_03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04_03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo04_03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04_03.Location = New System.Drawing.Point(621, 307)
        Me.txtNo04_03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo04_03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo04_03.Name = "txtNo04_03"
        Me.txtNo04_03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo04_03.Size = New System.Drawing.Size(126, 20)
        Me.txtNo04_03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04_03.TabIndex = 12
        Me.txtNo04_03.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo04_03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo04_03.Value = Nothing
        '
        'txtNo03_03
        '
        Me.txtNo03_03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03_03.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo03_03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo03_03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_03.Location = New System.Drawing.Point(621, 263)
        Me.txtNo03_03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03_03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03_03.Name = "txtNo03_03"
        Me.txtNo03_03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo03_03.Size = New System.Drawing.Size(126, 20)
        Me.txtNo03_03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_03.TabIndex = 9
        Me.txtNo03_03.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03_03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo03_03.Value = Nothing
        '
        'txtNo02_03
        '
        Me.txtNo02_03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo02_03.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo02_03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02_03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo02_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo02_03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02_03.Location = New System.Drawing.Point(621, 216)
        Me.txtNo02_03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo02_03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo02_03.Name = "txtNo02_03"
        Me.txtNo02_03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo02_03.Size = New System.Drawing.Size(126, 20)
        Me.txtNo02_03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo02_03.TabIndex = 6
        Me.txtNo02_03.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo02_03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo02_03.Value = Nothing
        '
        'txtNo01_03
        '
        Me.txtNo01_03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01_03.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo01_03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo01_03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_03.Location = New System.Drawing.Point(621, 174)
        Me.txtNo01_03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01_03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01_03.Name = "txtNo01_03"
        Me.txtNo01_03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo01_03.Size = New System.Drawing.Size(126, 20)
        Me.txtNo01_03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_03.TabIndex = 3
        Me.txtNo01_03.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_03.Value = Nothing
        '
        'txtNo6
        '
        Me.txtNo6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo6.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo6.Location = New System.Drawing.Point(621, 369)
        Me.txtNo6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo6.Name = "txtNo6"
        Me.txtNo6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo6.Size = New System.Drawing.Size(126, 20)
        Me.txtNo6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo6.TabIndex = 16
        Me.txtNo6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo6.Value = Nothing
        '
        'txtNo7
        '
        Me.txtNo7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo7.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNo7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo7.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo7.Location = New System.Drawing.Point(621, 399)
        Me.txtNo7.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo7.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo7.Name = "txtNo7"
        Me.txtNo7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo7.Size = New System.Drawing.Size(126, 20)
        Me.txtNo7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo7.TabIndex = 17
        Me.txtNo7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo7.Value = Nothing
    End Sub


End Class
