Partial Public Class frmHtsWB13x05
    Inherits frmHtsTreePageBase3

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtM1_No08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No08.Name = "txtM1_No08"
        Me.txtM1_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No08.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No08.TabIndex = 9
        Me.txtM1_No08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM1_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No08.Value = Nothing
        '
        'txtM5_No09
        '
        Me.txtM5_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No09.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM5_No09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No09.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM5_No09.Location = New System.Drawing.Point(651, 306)
        Me.txtM5_No09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No09.Name = "txtM5_No09"
        Me.txtM5_No09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No09.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No09.TabIndex = 132
        Me.txtM5_No09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM5_No09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM5_No09.Value = Nothing
        '
        'txtM4_No09
        '
        Me.txtM4_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No09.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM4_No09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No09.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM4_No09.Location = New System.Drawing.Point(560, 306)
        Me.txtM4_No09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No09.Name = "txtM4_No09"
        Me.txtM4_No09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No09.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No09.TabIndex = 104
        Me.txtM4_No09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM4_No09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No09.Value = Nothing
        '
        'txtM3_No09
        '
        Me.txtM3_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No09.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM3_No09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM3_No09.Location = New System.Drawing.Point(469, 306)
        Me.txtM3_No09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No09.Name = "txtM3_No09"
        Me.txtM3_No09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No09.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No09.TabIndex = 73
        Me.txtM3_No09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM3_No09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No09.Value = Nothing
        '
        'txtM2_No09
        '
        Me.txtM2_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No09.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM2_No09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM2_No09.Location = New System.Drawing.Point(377, 306)
        Me.txtM2_No09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No09.Name = "txtM2_No09"
        Me.txtM2_No09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No09.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No09.TabIndex = 42
        Me.txtM2_No09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM2_No09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No09.Value = Nothing
        '
        'txtM1_No09
        '
        Me.txtM1_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No09.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM1_No09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM1_No09.Location = New System.Drawing.Point(286, 306)
        Me.txtM1_No09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No09.Name = "txtM1_No09"
        Me.txtM1_No09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No09.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No09.TabIndex = 10
        Me.txtM1_No09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM1_No09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No09.Value = Nothing
        '
        'txtM5_No10
        '
        Me.txtM5_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No10.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM5_No10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No10.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM5_No10.Location = New System.Drawing.Point(651, 327)
        Me.txtM5_No10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No10.Name = "txtM5_No10"
        Me.txtM5_No10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No10.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No10.TabIndex = 133
        Me.txtM5_No10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM5_No10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM5_No10.Value = Nothing
        '
        'txtM4_No10
        '
        Me.txtM4_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No10.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM4_No10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No10.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM4_No10.Location = New System.Drawing.Point(560, 327)
        Me.txtM4_No10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No10.Name = "txtM4_No10"
        Me.txtM4_No10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No10.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No10.TabIndex = 105
        Me.txtM4_No10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM4_No10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No10.Value = Nothing
        '
        'txtM3_No10
        '
        Me.txtM3_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No10.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM3_No10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No10.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM3_No10.Location = New System.Drawing.Point(469, 327)
        Me.txtM3_No10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No10.Name = "txtM3_No10"
        Me.txtM3_No10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No10.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No10.TabIndex = 74
        Me.txtM3_No10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM3_No10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No10.Value = Nothing
        '
        'txtM2_No10
        '
        Me.txtM2_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No10.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM2_No10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No10.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM2_No10.Location = New System.Drawing.Point(377, 327)
        Me.txtM2_No10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No10.Name = "txtM2_No10"
        Me.txtM2_No10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No10.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No10.TabIndex = 43
        Me.txtM2_No10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM2_No10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No10.Value = Nothing
        '
        'txtM1_No10
        '
        Me.txtM1_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No10.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM1_No10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No10.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtM1_No10.Location = New System.Drawing.Point(286, 327)
        Me.txtM1_No10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No10.Name = "txtM1_No10"
        Me.txtM1_No10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No10.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No10.TabIndex = 11
        Me.txtM1_No10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtM1_No10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No10.Value = Nothing
        '
        'txtM1_No11
        '
        Me.txtM1_No11.BackColor = System.Drawing.Color.White
        Me.txtM1_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No11.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM1_No11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM1_No11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM1_No11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtM1_No11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No11.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtM1_No11.Location = New System.Drawing.Point(302, 347)
        Me.txtM1_No11.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtM1_No11.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtM1_No11.Name = "txtM1_No11"
        Me.txtM1_No11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM1_No11.Size = New System.Drawing.Size(50, 18)
        Me.txtM1_No11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No11.TabIndex = 12
        Me.txtM1_No11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM1_No11.Value = Nothing
        '
        'txtM2_No11
        '
        Me.txtM2_No11.BackColor = System.Drawing.Color.White
        Me.txtM2_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No11.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM2_No11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM2_No11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM2_No11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtM2_No11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No11.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtM2_No11.Location = New System.Drawing.Point(393, 347)
        Me.txtM2_No11.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtM2_No11.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtM2_No11.Name = "txtM2_No11"
        Me.txtM2_No11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No11.Size = New System.Drawing.Size(50, 18)
        Me.txtM2_No11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No11.TabIndex = 44
        Me.txtM2_No11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No11.Value = Nothing
        '
        'txtM3_No11
        '
        Me.txtM3_No11.BackColor = System.Drawing.Color.White
        Me.txtM3_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No11.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM3_No11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM3_No11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM3_No11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtM3_No11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No11.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtM3_No11.Location = New System.Drawing.Point(484, 347)
        Me.txtM3_No11.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtM3_No11.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtM3_No11.Name = "txtM3_No11"
        Me.txtM3_No11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No11.Size = New System.Drawing.Size(50, 18)
        Me.txtM3_No11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No11.TabIndex = 75
        Me.txtM3_No11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No11.Value = Nothing
        '
        'txtM4_No11
        '
        Me.txtM4_No11.BackColor = System.Drawing.Color.White
        Me.txtM4_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No11.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM4_No11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM4_No11.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM4_No11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtM4_No11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No11.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtM4_No11.Location = New System.Drawing.Point(575, 347)
        Me.txtM4_No11.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtM4_No11.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtM4_No11.Name = "txtM4_No11"
        Me.txtM4_No11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No11.Size = New System.Drawing.Size(50, 18)
        Me.txtM4_No11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No11.TabIndex = 106
        Me.txtM4_No11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No11.Value = Nothing
        '
        'txtM5_No20
        '
        Me.txtM5_No20.BackColor = System.Drawing.Color.White
        Me.txtM5_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No20.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM5_No20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM5_No20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM5_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM5_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM5_No20.Location = New System.Drawing.Point(648, 574)
        Me.txtM5_No20.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 131072})
        Me.txtM5_No20.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147352576})
        Me.txtM5_No20.Name = "txtM5_No20"
        Me.txtM5_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM5_No20.Size = New System.Drawing.Size(88, 16)
        Me.txtM5_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No20.TabIndex = 135
        Me.txtM5_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM5_No20.Value = Nothing
        '
        'txtM4_No20
        '
        Me.txtM4_No20.BackColor = System.Drawing.Color.White
        Me.txtM4_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No20.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtM4_No20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtM4_No20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtM4_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    End Sub

End Class
