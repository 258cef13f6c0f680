Partial Class frmHtsC06x05x03x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtHakensakiShiharaiGaku6
        '
        Me.txtHakensakiShiharaiGaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku6.TabIndex = 99
        Me.txtHakensakiShiharaiGaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiShiharaiGaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiShiharaiGaku6.Value = Nothing
        '
        'txtHakensakiShiharaiGaku5
        '
        Me.txtHakensakiShiharaiGaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiShiharaiGaku5.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiShiharaiGaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiShiharaiGaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku5.Location = New System.Drawing.Point(448, 938)
        Me.txtHakensakiShiharaiGaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiShiharaiGaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiShiharaiGaku5.Name = "txtHakensakiShiharaiGaku5"
        Me.txtHakensakiShiharaiGaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiShiharaiGaku5.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiShiharaiGaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku5.TabIndex = 92
        Me.txtHakensakiShiharaiGaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiShiharaiGaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiShiharaiGaku5.Value = Nothing
        '
        'txtHakensakiShiharaiGaku4
        '
        Me.txtHakensakiShiharaiGaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiShiharaiGaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiShiharaiGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiShiharaiGaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku4.Location = New System.Drawing.Point(448, 888)
        Me.txtHakensakiShiharaiGaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiShiharaiGaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiShiharaiGaku4.Name = "txtHakensakiShiharaiGaku4"
        Me.txtHakensakiShiharaiGaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiShiharaiGaku4.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiShiharaiGaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku4.TabIndex = 85
        Me.txtHakensakiShiharaiGaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiShiharaiGaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiShiharaiGaku4.Value = Nothing
        '
        'txtHakensakiShiharaiGaku3
        '
        Me.txtHakensakiShiharaiGaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiShiharaiGaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiShiharaiGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiShiharaiGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku3.Location = New System.Drawing.Point(448, 838)
        Me.txtHakensakiShiharaiGaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiShiharaiGaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiShiharaiGaku3.Name = "txtHakensakiShiharaiGaku3"
        Me.txtHakensakiShiharaiGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiShiharaiGaku3.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiShiharaiGaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku3.TabIndex = 78
        Me.txtHakensakiShiharaiGaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiShiharaiGaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiShiharaiGaku3.Value = Nothing
        '
        'txtHakensakiShiharaiGaku2
        '
        Me.txtHakensakiShiharaiGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiShiharaiGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiShiharaiGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiShiharaiGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiShiharaiGaku2.Location = New System.Drawing.Point(448, 788)
        Me.txtHakensakiShiharaiGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiShiharaiGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiShiharaiGaku2.Name = "txtHakensakiShiharaiGaku2"
        Me.txtHakensakiShiharaiGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiShiharaiGaku2.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiShiharaiGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiShiharaiGaku2.TabIndex = 71
        Me.txtHakensakiShiharaiGaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiShiharaiGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiShiharaiGaku2.Value = Nothing
        '
        'txtHakensakiRodoHoshuKyuyoGaku10
        '
        Me.txtHakensakiRodoHoshuKyuyoGaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku10.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiRodoHoshuKyuyoGaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoHoshuKyuyoGaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku10.Location = New System.Drawing.Point(315, 1188)
        Me.txtHakensakiRodoHoshuKyuyoGaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiRodoHoshuKyuyoGaku10.Name = "txtHakensakiRodoHoshuKyuyoGaku10"
        Me.txtHakensakiRodoHoshuKyuyoGaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiRodoHoshuKyuyoGaku10.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiRodoHoshuKyuyoGaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku10.TabIndex = 126
        Me.txtHakensakiRodoHoshuKyuyoGaku10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoHoshuKyuyoGaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoHoshuKyuyoGaku10.Value = Nothing
        '
        'txtHakensakiRodoHoshuKyuyoGaku9
        '
        Me.txtHakensakiRodoHoshuKyuyoGaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku9.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiRodoHoshuKyuyoGaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoHoshuKyuyoGaku9.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku9.Location = New System.Drawing.Point(315, 1138)
        Me.txtHakensakiRodoHoshuKyuyoGaku9.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku9.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiRodoHoshuKyuyoGaku9.Name = "txtHakensakiRodoHoshuKyuyoGaku9"
        Me.txtHakensakiRodoHoshuKyuyoGaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiRodoHoshuKyuyoGaku9.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiRodoHoshuKyuyoGaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku9.TabIndex = 119
        Me.txtHakensakiRodoHoshuKyuyoGaku9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoHoshuKyuyoGaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoHoshuKyuyoGaku9.Value = Nothing
        '
        'txtHakensakiRodoHoshuKyuyoGaku8
        '
        Me.txtHakensakiRodoHoshuKyuyoGaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku8.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiRodoHoshuKyuyoGaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoHoshuKyuyoGaku8.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku8.Location = New System.Drawing.Point(315, 1088)
        Me.txtHakensakiRodoHoshuKyuyoGaku8.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku8.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiRodoHoshuKyuyoGaku8.Name = "txtHakensakiRodoHoshuKyuyoGaku8"
        Me.txtHakensakiRodoHoshuKyuyoGaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiRodoHoshuKyuyoGaku8.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiRodoHoshuKyuyoGaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku8.TabIndex = 112
        Me.txtHakensakiRodoHoshuKyuyoGaku8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoHoshuKyuyoGaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoHoshuKyuyoGaku8.Value = Nothing
        '
        'txtHakensakiRodoHoshuKyuyoGaku7
        '
        Me.txtHakensakiRodoHoshuKyuyoGaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku7.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiRodoHoshuKyuyoGaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoHoshuKyuyoGaku7.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku7.Location = New System.Drawing.Point(315, 1038)
        Me.txtHakensakiRodoHoshuKyuyoGaku7.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku7.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiRodoHoshuKyuyoGaku7.Name = "txtHakensakiRodoHoshuKyuyoGaku7"
        Me.txtHakensakiRodoHoshuKyuyoGaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiRodoHoshuKyuyoGaku7.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiRodoHoshuKyuyoGaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku7.TabIndex = 105
        Me.txtHakensakiRodoHoshuKyuyoGaku7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoHoshuKyuyoGaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoHoshuKyuyoGaku7.Value = Nothing
        '
        'txtHakensakiRodoHoshuKyuyoGaku6
        '
        Me.txtHakensakiRodoHoshuKyuyoGaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiRodoHoshuKyuyoGaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoHoshuKyuyoGaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku6.Location = New System.Drawing.Point(315, 988)
        Me.txtHakensakiRodoHoshuKyuyoGaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiRodoHoshuKyuyoGaku6.Name = "txtHakensakiRodoHoshuKyuyoGaku6"
        Me.txtHakensakiRodoHoshuKyuyoGaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiRodoHoshuKyuyoGaku6.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiRodoHoshuKyuyoGaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku6.TabIndex = 98
        Me.txtHakensakiRodoHoshuKyuyoGaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoHoshuKyuyoGaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoHoshuKyuyoGaku6.Value = Nothing
        '
        'txtHakensakiRodoHoshuKyuyoGaku5
        '
        Me.txtHakensakiRodoHoshuKyuyoGaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku5.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiRodoHoshuKyuyoGaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoHoshuKyuyoGaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku5.Location = New System.Drawing.Point(315, 938)
        Me.txtHakensakiRodoHoshuKyuyoGaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiRodoHoshuKyuyoGaku5.Name = "txtHakensakiRodoHoshuKyuyoGaku5"
        Me.txtHakensakiRodoHoshuKyuyoGaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiRodoHoshuKyuyoGaku5.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiRodoHoshuKyuyoGaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku5.TabIndex = 91
        Me.txtHakensakiRodoHoshuKyuyoGaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoHoshuKyuyoGaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoHoshuKyuyoGaku5.Value = Nothing
        '
        'txtHakensakiRodoHoshuKyuyoGaku4
        '
        Me.txtHakensakiRodoHoshuKyuyoGaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiRodoHoshuKyuyoGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoHoshuKyuyoGaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku4.Location = New System.Drawing.Point(315, 888)
        Me.txtHakensakiRodoHoshuKyuyoGaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiRodoHoshuKyuyoGaku4.Name = "txtHakensakiRodoHoshuKyuyoGaku4"
        Me.txtHakensakiRodoHoshuKyuyoGaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiRodoHoshuKyuyoGaku4.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiRodoHoshuKyuyoGaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku4.TabIndex = 84
        Me.txtHakensakiRodoHoshuKyuyoGaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoHoshuKyuyoGaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoHoshuKyuyoGaku4.Value = Nothing
        '
        'txtHakensakiRodoHoshuKyuyoGaku3
        '
        Me.txtHakensakiRodoHoshuKyuyoGaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiRodoHoshuKyuyoGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoHoshuKyuyoGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku3.Location = New System.Drawing.Point(315, 838)
        Me.txtHakensakiRodoHoshuKyuyoGaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiRodoHoshuKyuyoGaku3.Name = "txtHakensakiRodoHoshuKyuyoGaku3"
        Me.txtHakensakiRodoHoshuKyuyoGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiRodoHoshuKyuyoGaku3.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiRodoHoshuKyuyoGaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku3.TabIndex = 77
        Me.txtHakensakiRodoHoshuKyuyoGaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoHoshuKyuyoGaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoHoshuKyuyoGaku3.Value = Nothing
        '
        'txtHakensakiRodoHoshuKyuyoGaku2
        '
        Me.txtHakensakiRodoHoshuKyuyoGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Both
        Me.txtHakensakiRodoHoshuKyuyoGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHakensakiRodoHoshuKyuyoGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHakensakiRodoHoshuKyuyoGaku2.Location = New System.Drawing.Point(315, 788)
        Me.txtHakensakiRodoHoshuKyuyoGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHakensakiRodoHoshuKyuyoGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHakensakiRodoHoshuKyuyoGaku2.Name = "txtHakensakiRodoHoshuKyuyoGaku2"
        Me.txtHakensakiRodoHoshuKyuyoGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHakensakiRodoHoshuKyuyoGaku2.Size = New System.Drawing.Size(128, 21)
        Me.txtHakensakiRodoHoshuKyuyoGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHakensakiRodoHoshuKyuyoGaku2.TabIndex = 70
        Me.txtHakensakiRodoHoshuKyuyoGaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHakensakiRodoHoshuKyuyoGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHakensakiRodoHoshuKyuyoGaku2.Value = Nothing
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(5, 1261)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine44.TabIndex = 1142
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.Location = New System.Drawing.Point(4, 1161)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine42.TabIndex = 1140
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(4, 1111)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine41.TabIndex = 1139
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(4, 1061)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine39.TabIndex = 1138
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(4, 1011)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine38.TabIndex = 1137
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(4, 961)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine35.TabIndex = 1136
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(4, 911)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine34.TabIndex = 1135
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(4, 861)
    End Sub

End Class
