Partial Public Class frmHtsWB09x02
    Inherits frmHtsTreePageBase3
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtNo44_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo44_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo44_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo44_1.TabIndex = 98
        Me.txtNo44_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo44_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo44_1.Value = Nothing
        '
        'txtNo44_3
        '
        Me.txtNo44_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo44_3.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo44_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo44_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo44_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo44_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo44_3.Location = New System.Drawing.Point(507, 886)
        Me.txtNo44_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo44_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo44_3.Name = "txtNo44_3"
        Me.txtNo44_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo44_3.Size = New System.Drawing.Size(95, 15)
        Me.txtNo44_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo44_3.TabIndex = 99
        Me.txtNo44_3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo44_3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo44_3.Value = Nothing
        '
        'txtNo44_4
        '
        Me.txtNo44_4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo44_4.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo44_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo44_4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo44_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo44_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo44_4.Location = New System.Drawing.Point(626, 886)
        Me.txtNo44_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo44_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo44_4.Name = "txtNo44_4"
        Me.txtNo44_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo44_4.Size = New System.Drawing.Size(95, 15)
        Me.txtNo44_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo44_4.TabIndex = 100
        Me.txtNo44_4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo44_4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo44_4.Value = Nothing
        '
        'txtNo45_1
        '
        Me.txtNo45_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo45_1.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo45_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo45_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo45_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo45_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo45_1.Location = New System.Drawing.Point(271, 906)
        Me.txtNo45_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo45_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo45_1.Name = "txtNo45_1"
        Me.txtNo45_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo45_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo45_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo45_1.TabIndex = 101
        Me.txtNo45_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo45_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo45_1.Value = Nothing
        '
        'txtNo45_2
        '
        Me.txtNo45_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo45_2.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo45_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo45_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo45_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo45_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo45_2.Location = New System.Drawing.Point(389, 906)
        Me.txtNo45_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo45_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo45_2.Name = "txtNo45_2"
        Me.txtNo45_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo45_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo45_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo45_2.TabIndex = 102
        Me.txtNo45_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo45_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo45_2.Value = Nothing
        '
        'txtNo45_3
        '
        Me.txtNo45_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo45_3.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo45_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo45_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo45_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo45_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo45_3.Location = New System.Drawing.Point(507, 906)
        Me.txtNo45_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo45_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo45_3.Name = "txtNo45_3"
        Me.txtNo45_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo45_3.Size = New System.Drawing.Size(95, 15)
        Me.txtNo45_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo45_3.TabIndex = 103
        Me.txtNo45_3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo45_3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo45_3.Value = Nothing
        '
        'txtNo45_4
        '
        Me.txtNo45_4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo45_4.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo45_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo45_4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo45_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo45_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo45_4.Location = New System.Drawing.Point(626, 906)
        Me.txtNo45_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo45_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo45_4.Name = "txtNo45_4"
        Me.txtNo45_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo45_4.Size = New System.Drawing.Size(95, 15)
        Me.txtNo45_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo45_4.TabIndex = 104
        Me.txtNo45_4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo45_4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo45_4.Value = Nothing
        '
        'txtNo46_1
        '
        Me.txtNo46_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo46_1.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo46_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo46_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo46_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo46_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo46_1.Location = New System.Drawing.Point(271, 923)
        Me.txtNo46_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo46_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo46_1.Name = "txtNo46_1"
        Me.txtNo46_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo46_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo46_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo46_1.TabIndex = 105
        Me.txtNo46_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo46_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo46_1.Value = Nothing
        '
        'txtNo46_2
        '
        Me.txtNo46_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo46_2.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo46_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo46_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo46_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo46_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo46_2.Location = New System.Drawing.Point(389, 923)
        Me.txtNo46_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo46_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo46_2.Name = "txtNo46_2"
        Me.txtNo46_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo46_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo46_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo46_2.TabIndex = 106
        Me.txtNo46_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo46_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo46_2.Value = Nothing
        '
        'txtNo46_3
        '
        Me.txtNo46_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo46_3.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo46_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo46_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo46_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo46_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo46_3.Location = New System.Drawing.Point(507, 923)
        Me.txtNo46_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo46_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo46_3.Name = "txtNo46_3"
        Me.txtNo46_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo46_3.Size = New System.Drawing.Size(95, 15)
        Me.txtNo46_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo46_3.TabIndex = 107
        Me.txtNo46_3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo46_3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo46_3.Value = Nothing
        '
        'txtNo46_4
        '
        Me.txtNo46_4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo46_4.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo46_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo46_4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo46_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo46_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo46_4.Location = New System.Drawing.Point(626, 923)
        Me.txtNo46_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo46_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo46_4.Name = "txtNo46_4"
        Me.txtNo46_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo46_4.Size = New System.Drawing.Size(95, 15)
        Me.txtNo46_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo46_4.TabIndex = 108
        Me.txtNo46_4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo46_4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo46_4.Value = Nothing
        '
        'txtNo47_1
        '
        Me.txtNo47_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo47_1.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo47_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo47_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo47_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo47_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo47_1.Location = New System.Drawing.Point(271, 975)
        Me.txtNo47_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo47_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo47_1.Name = "txtNo47_1"
        Me.txtNo47_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo47_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo47_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo47_1.TabIndex = 109
        Me.txtNo47_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo47_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo47_1.Value = Nothing
        '
        'txtNo47_2
        '
        Me.txtNo47_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo47_2.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo47_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo47_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo47_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo47_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo47_2.Location = New System.Drawing.Point(389, 975)
        Me.txtNo47_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo47_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo47_2.Name = "txtNo47_2"
        Me.txtNo47_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo47_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo47_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo47_2.TabIndex = 110
        Me.txtNo47_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo47_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo47_2.Value = Nothing
        '
        'txtNo47_3
        '
        Me.txtNo47_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo47_3.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo47_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo47_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo47_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo47_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo47_3.Location = New System.Drawing.Point(507, 975)
        Me.txtNo47_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo47_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo47_3.Name = "txtNo47_3"
        Me.txtNo47_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo47_3.Size = New System.Drawing.Size(95, 15)
        Me.txtNo47_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo47_3.TabIndex = 111
        Me.txtNo47_3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo47_3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo47_3.Value = Nothing
        '
        'txtNo47_4
        '
        Me.txtNo47_4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo47_4.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo47_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo47_4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo47_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo47_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo47_4.Location = New System.Drawing.Point(626, 975)
        Me.txtNo47_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo47_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo47_4.Name = "txtNo47_4"
        Me.txtNo47_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo47_4.Size = New System.Drawing.Size(95, 15)
        Me.txtNo47_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo47_4.TabIndex = 112
        Me.txtNo47_4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo47_4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo47_4.Value = Nothing
        '
        'txtNo48_1
        '
        Me.txtNo48_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo48_1.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo48_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo48_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo48_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo48_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo48_1.Location = New System.Drawing.Point(271, 994)
        Me.txtNo48_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo48_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo48_1.Name = "txtNo48_1"
        Me.txtNo48_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Arithmetic_IncreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_DecreaseValue, GrapeCity.Win.Input.KeyActions.Arithmetic_MultiplyBy, GrapeCity.Win.Input.KeyActions.Arithmetic_DivideBy, GrapeCity.Win.Input.KeyActions.DropDown_DropDown, GrapeCity.Win.Input.KeyActions.Text_Set})
        Me.txtNo48_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo48_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo48_1.TabIndex = 113
        Me.txtNo48_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo48_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo48_1.Value = Nothing
        '
        'txtNo48_2
        '
        Me.txtNo48_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo48_2.ClearAction = GrapeCity.Win.Input.ClearAction.InitialValue
        Me.txtNo48_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo48_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo48_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo48_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo48_2.Location = New System.Drawing.Point(389, 994)
        Me.txtNo48_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo48_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo48_2.Name = "txtNo48_2"
    End Sub

End Class
