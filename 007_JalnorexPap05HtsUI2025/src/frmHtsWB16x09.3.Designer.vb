Partial Public Class frmHtsWB16x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtM3_No07
        '
        Me.txtM3_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No07.Location = New System.Drawing.Point(541, 324)
        Me.txtM3_No07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No07.MenuRightEnabled = True
        Me.txtM3_No07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No07.Name = "txtM3_No07"
        Me.txtM3_No07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No07.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No07.TabIndex = 78
        Me.txtM3_No07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM3_No07.Value = Nothing
        '
        'txtM4_No07
        '
        Me.txtM4_No07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No07.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM4_No07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No07.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No07.Location = New System.Drawing.Point(647, 324)
        Me.txtM4_No07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No07.MenuRightEnabled = True
        Me.txtM4_No07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No07.Name = "txtM4_No07"
        Me.txtM4_No07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No07.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No07.TabIndex = 103
        Me.txtM4_No07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No07.Value = Nothing
        '
        'txtM4_No08
        '
        Me.txtM4_No08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No08.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM4_No08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No08.Location = New System.Drawing.Point(647, 354)
        Me.txtM4_No08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No08.MenuRightEnabled = True
        Me.txtM4_No08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No08.Name = "txtM4_No08"
        Me.txtM4_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No08.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No08.TabIndex = 104
        Me.txtM4_No08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No08.Value = Nothing
        '
        'txtM3_No08
        '
        Me.txtM3_No08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No08.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM3_No08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No08.Location = New System.Drawing.Point(541, 354)
        Me.txtM3_No08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No08.MenuRightEnabled = True
        Me.txtM3_No08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No08.Name = "txtM3_No08"
        Me.txtM3_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No08.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No08.TabIndex = 79
        Me.txtM3_No08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM3_No08.Value = Nothing
        '
        'txtM2_No08
        '
        Me.txtM2_No08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No08.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM2_No08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No08.Location = New System.Drawing.Point(434, 354)
        Me.txtM2_No08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No08.MenuRightEnabled = True
        Me.txtM2_No08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No08.Name = "txtM2_No08"
        Me.txtM2_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No08.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No08.TabIndex = 46
        Me.txtM2_No08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM2_No08.Value = Nothing
        '
        'txtM1_No08
        '
        Me.txtM1_No08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No08.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No08.Location = New System.Drawing.Point(327, 354)
        Me.txtM1_No08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No08.MenuRightEnabled = True
        Me.txtM1_No08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No08.Name = "txtM1_No08"
        Me.txtM1_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No08.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No08.TabIndex = 13
        Me.txtM1_No08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM1_No08.Value = Nothing
        '
        'txtM4_No09
        '
        Me.txtM4_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No09.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM4_No09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No09.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No09.Location = New System.Drawing.Point(647, 398)
        Me.txtM4_No09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No09.MenuRightEnabled = True
        Me.txtM4_No09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No09.Name = "txtM4_No09"
        Me.txtM4_No09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No09.Size = New System.Drawing.Size(100, 14)
        Me.txtM4_No09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No09.TabIndex = 107
        Me.txtM4_No09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No09.Value = Nothing
        '
        'txtM3_No09
        '
        Me.txtM3_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No09.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM3_No09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No09.Location = New System.Drawing.Point(541, 398)
        Me.txtM3_No09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No09.MenuRightEnabled = True
        Me.txtM3_No09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No09.Name = "txtM3_No09"
        Me.txtM3_No09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No09.Size = New System.Drawing.Size(100, 14)
        Me.txtM3_No09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09.TabIndex = 82
        Me.txtM3_No09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM3_No09.Value = Nothing
        '
        'txtM2_No09
        '
        Me.txtM2_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No09.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM2_No09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No09.Location = New System.Drawing.Point(434, 398)
        Me.txtM2_No09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No09.MenuRightEnabled = True
        Me.txtM2_No09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No09.Name = "txtM2_No09"
        Me.txtM2_No09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No09.Size = New System.Drawing.Size(100, 14)
        Me.txtM2_No09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09.TabIndex = 49
        Me.txtM2_No09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM2_No09.Value = Nothing
        '
        'txtM1_No09
        '
        Me.txtM1_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No09.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No09.Location = New System.Drawing.Point(327, 398)
        Me.txtM1_No09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No09.MenuRightEnabled = True
        Me.txtM1_No09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No09.Name = "txtM1_No09"
        Me.txtM1_No09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No09.Size = New System.Drawing.Size(100, 14)
        Me.txtM1_No09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09.TabIndex = 16
        Me.txtM1_No09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM1_No09.Value = Nothing
        '
        'txtM4_No10
        '
        Me.txtM4_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No10.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM4_No10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No10.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No10.Location = New System.Drawing.Point(647, 422)
        Me.txtM4_No10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No10.MenuRightEnabled = True
        Me.txtM4_No10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No10.Name = "txtM4_No10"
        Me.txtM4_No10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No10.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No10.TabIndex = 108
        Me.txtM4_No10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No10.Value = Nothing
        '
        'txtM3_No10
        '
        Me.txtM3_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No10.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM3_No10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No10.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No10.Location = New System.Drawing.Point(541, 422)
        Me.txtM3_No10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No10.MenuRightEnabled = True
        Me.txtM3_No10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No10.Name = "txtM3_No10"
        Me.txtM3_No10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No10.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No10.TabIndex = 83
        Me.txtM3_No10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM3_No10.Value = Nothing
        '
        'txtM2_No10
        '
        Me.txtM2_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No10.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM2_No10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No10.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No10.Location = New System.Drawing.Point(434, 422)
        Me.txtM2_No10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No10.MenuRightEnabled = True
        Me.txtM2_No10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No10.Name = "txtM2_No10"
        Me.txtM2_No10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No10.Size = New System.Drawing.Size(100, 18)
        Me.txtM2_No10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No10.TabIndex = 50
        Me.txtM2_No10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM2_No10.Value = Nothing
        '
        'txtM1_No10
        '
        Me.txtM1_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No10.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM1_No10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No10.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No10.Location = New System.Drawing.Point(327, 422)
        Me.txtM1_No10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No10.MenuRightEnabled = True
        Me.txtM1_No10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No10.Name = "txtM1_No10"
        Me.txtM1_No10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No10.Size = New System.Drawing.Size(100, 18)
        Me.txtM1_No10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No10.TabIndex = 17
        Me.txtM1_No10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM1_No10.Value = Nothing
        '
        'txtM4_No13
        '
        Me.txtM4_No13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No13.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM4_No13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No13.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No13.Location = New System.Drawing.Point(647, 529)
        Me.txtM4_No13.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No13.MenuRightEnabled = True
        Me.txtM4_No13.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No13.Name = "txtM4_No13"
        Me.txtM4_No13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No13.Size = New System.Drawing.Size(100, 18)
        Me.txtM4_No13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No13.TabIndex = 111
        Me.txtM4_No13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM4_No13.Value = Nothing
        '
        'txtM3_No13
        '
        Me.txtM3_No13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No13.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM3_No13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No13.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No13.Location = New System.Drawing.Point(541, 529)
        Me.txtM3_No13.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No13.MenuRightEnabled = True
        Me.txtM3_No13.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No13.Name = "txtM3_No13"
        Me.txtM3_No13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.Delete, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No13.Size = New System.Drawing.Size(100, 18)
        Me.txtM3_No13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No13.TabIndex = 86
        Me.txtM3_No13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtM3_No13.Value = Nothing
        '
        'txtM2_No13
        '
        Me.txtM2_No13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No13.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtM2_No13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")

    End Sub
End Class
