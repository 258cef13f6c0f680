Partial Public Class frmHtsWB06x05x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.txtKobetsu_M3_No13.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtKobetsu_M3_No13.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtKobetsu_M3_No13.Name = "txtKobetsu_M3_No13"
        Me.txtKobetsu_M3_No13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M3_No13.Size = New System.Drawing.Size(42, 20)
        Me.txtKobetsu_M3_No13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M3_No13.TabIndex = 38
        Me.txtKobetsu_M3_No13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M3_No13.Value = Nothing
        '
        'txtKobetsu_M3_No12
        '
        Me.txtKobetsu_M3_No12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M3_No12.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M3_No12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M3_No12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M3_No12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M3_No12.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M3_No12.Location = New System.Drawing.Point(528, 596)
        Me.txtKobetsu_M3_No12.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKobetsu_M3_No12.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.txtKobetsu_M3_No12.Name = "txtKobetsu_M3_No12"
        Me.txtKobetsu_M3_No12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M3_No12.Size = New System.Drawing.Size(24, 20)
        Me.txtKobetsu_M3_No12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M3_No12.TabIndex = 37
        Me.txtKobetsu_M3_No12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M3_No12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M3_No12.Value = Nothing
        '
        'txtKobetsu_M3_No11
        '
        Me.txtKobetsu_M3_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M3_No11.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M3_No11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M3_No11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M3_No11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M3_No11.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M3_No11.Location = New System.Drawing.Point(481, 596)
        Me.txtKobetsu_M3_No11.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKobetsu_M3_No11.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.txtKobetsu_M3_No11.Name = "txtKobetsu_M3_No11"
        Me.txtKobetsu_M3_No11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M3_No11.Size = New System.Drawing.Size(24, 20)
        Me.txtKobetsu_M3_No11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M3_No11.TabIndex = 36
        Me.txtKobetsu_M3_No11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M3_No11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M3_No11.Value = Nothing
        '
        'txtKobetsu_M3_No10
        '
        Me.txtKobetsu_M3_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M3_No10.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M3_No10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M3_No10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M3_No10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M3_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M3_No10.Location = New System.Drawing.Point(360, 596)
        Me.txtKobetsu_M3_No10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKobetsu_M3_No10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKobetsu_M3_No10.Name = "txtKobetsu_M3_No10"
        Me.txtKobetsu_M3_No10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M3_No10.Size = New System.Drawing.Size(100, 20)
        Me.txtKobetsu_M3_No10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M3_No10.TabIndex = 35
        Me.txtKobetsu_M3_No10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M3_No10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M3_No10.Value = Nothing
        '
        'txtKobetsu_M3_No09
        '
        Me.txtKobetsu_M3_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M3_No09.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M3_No09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M3_No09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M3_No09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M3_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M3_No09.Location = New System.Drawing.Point(245, 596)
        Me.txtKobetsu_M3_No09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKobetsu_M3_No09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKobetsu_M3_No09.Name = "txtKobetsu_M3_No09"
        Me.txtKobetsu_M3_No09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M3_No09.Size = New System.Drawing.Size(100, 20)
        Me.txtKobetsu_M3_No09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M3_No09.TabIndex = 34
        Me.txtKobetsu_M3_No09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M3_No09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M3_No09.Value = Nothing
        '
        'txtKobetsu_M3_meigara
        '
        Me.txtKobetsu_M3_meigara.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M3_meigara.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M3_meigara.HighlightText = True
        Me.txtKobetsu_M3_meigara.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKobetsu_M3_meigara.Location = New System.Drawing.Point(106, 596)
        Me.txtKobetsu_M3_meigara.MaxLength = 20
        Me.txtKobetsu_M3_meigara.Name = "txtKobetsu_M3_meigara"
        Me.txtKobetsu_M3_meigara.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M3_meigara.Size = New System.Drawing.Size(125, 20)
        Me.txtKobetsu_M3_meigara.TabIndex = 33
        Me.txtKobetsu_M3_meigara.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtKobetsu_M4_No14
        '
        Me.txtKobetsu_M4_No14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M4_No14.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M4_No14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M4_No14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_No14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M4_No14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M4_No14.Location = New System.Drawing.Point(646, 621)
        Me.txtKobetsu_M4_No14.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKobetsu_M4_No14.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKobetsu_M4_No14.Name = "txtKobetsu_M4_No14"
        Me.txtKobetsu_M4_No14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M4_No14.Size = New System.Drawing.Size(100, 20)
        Me.txtKobetsu_M4_No14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_No14.TabIndex = 46
        Me.txtKobetsu_M4_No14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M4_No14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M4_No14.Value = Nothing
        '
        'txtKobetsu_M4_No13
        '
        Me.txtKobetsu_M4_No13.BackColor = System.Drawing.Color.White
        Me.txtKobetsu_M4_No13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M4_No13.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M4_No13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKobetsu_M4_No13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKobetsu_M4_No13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtKobetsu_M4_No13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_No13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M4_No13.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtKobetsu_M4_No13.Location = New System.Drawing.Point(578, 621)
        Me.txtKobetsu_M4_No13.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtKobetsu_M4_No13.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtKobetsu_M4_No13.Name = "txtKobetsu_M4_No13"
        Me.txtKobetsu_M4_No13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M4_No13.Size = New System.Drawing.Size(42, 20)
        Me.txtKobetsu_M4_No13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_No13.TabIndex = 45
        Me.txtKobetsu_M4_No13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M4_No13.Value = Nothing
        '
        'txtKobetsu_M4_No12
        '
        Me.txtKobetsu_M4_No12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M4_No12.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M4_No12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M4_No12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_No12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M4_No12.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M4_No12.Location = New System.Drawing.Point(528, 621)
        Me.txtKobetsu_M4_No12.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKobetsu_M4_No12.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.txtKobetsu_M4_No12.Name = "txtKobetsu_M4_No12"
        Me.txtKobetsu_M4_No12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M4_No12.Size = New System.Drawing.Size(24, 20)
        Me.txtKobetsu_M4_No12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_No12.TabIndex = 44
        Me.txtKobetsu_M4_No12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M4_No12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M4_No12.Value = Nothing
        '
        'txtKobetsu_M4_No11
        '
        Me.txtKobetsu_M4_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M4_No11.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M4_No11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M4_No11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_No11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M4_No11.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M4_No11.Location = New System.Drawing.Point(481, 621)
        Me.txtKobetsu_M4_No11.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKobetsu_M4_No11.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.txtKobetsu_M4_No11.Name = "txtKobetsu_M4_No11"
        Me.txtKobetsu_M4_No11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M4_No11.Size = New System.Drawing.Size(24, 20)
        Me.txtKobetsu_M4_No11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_No11.TabIndex = 43
        Me.txtKobetsu_M4_No11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M4_No11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M4_No11.Value = Nothing
        '
        'txtKobetsu_M4_No10
        '
        Me.txtKobetsu_M4_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M4_No10.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M4_No10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M4_No10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_No10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M4_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M4_No10.Location = New System.Drawing.Point(360, 621)
        Me.txtKobetsu_M4_No10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKobetsu_M4_No10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKobetsu_M4_No10.Name = "txtKobetsu_M4_No10"
        Me.txtKobetsu_M4_No10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M4_No10.Size = New System.Drawing.Size(100, 20)
        Me.txtKobetsu_M4_No10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_No10.TabIndex = 42
        Me.txtKobetsu_M4_No10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M4_No10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M4_No10.Value = Nothing
        '
        'txtKobetsu_M4_No09
        '
        Me.txtKobetsu_M4_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M4_No09.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M4_No09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M4_No09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_No09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M4_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M4_No09.Location = New System.Drawing.Point(245, 621)
        Me.txtKobetsu_M4_No09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKobetsu_M4_No09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKobetsu_M4_No09.Name = "txtKobetsu_M4_No09"
        Me.txtKobetsu_M4_No09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M4_No09.Size = New System.Drawing.Size(100, 20)
        Me.txtKobetsu_M4_No09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_No09.TabIndex = 41
        Me.txtKobetsu_M4_No09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M4_No09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M4_No09.Value = Nothing
        '
        'txtKobetsu_M4_meigara
        '
        Me.txtKobetsu_M4_meigara.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M4_meigara.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M4_meigara.HighlightText = True
        Me.txtKobetsu_M4_meigara.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKobetsu_M4_meigara.Location = New System.Drawing.Point(106, 621)
        Me.txtKobetsu_M4_meigara.MaxLength = 20
        Me.txtKobetsu_M4_meigara.Name = "txtKobetsu_M4_meigara"
        Me.txtKobetsu_M4_meigara.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M4_meigara.Size = New System.Drawing.Size(125, 20)
        Me.txtKobetsu_M4_meigara.TabIndex = 40
        Me.txtKobetsu_M4_meigara.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtKobetsu_M5_No14
        '
        Me.txtKobetsu_M5_No14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M5_No14.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M5_No14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M5_No14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_No14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M5_No14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M5_No14.Location = New System.Drawing.Point(646, 646)
        Me.txtKobetsu_M5_No14.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKobetsu_M5_No14.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKobetsu_M5_No14.Name = "txtKobetsu_M5_No14"
        Me.txtKobetsu_M5_No14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M5_No14.Size = New System.Drawing.Size(100, 20)
        Me.txtKobetsu_M5_No14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_No14.TabIndex = 53
        Me.txtKobetsu_M5_No14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M5_No14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M5_No14.Value = Nothing
        '
        'txtKobetsu_M5_No13
        '
        Me.txtKobetsu_M5_No13.BackColor = System.Drawing.Color.White
        Me.txtKobetsu_M5_No13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M5_No13.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M5_No13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKobetsu_M5_No13.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKobetsu_M5_No13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtKobetsu_M5_No13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_No13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M5_No13.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtKobetsu_M5_No13.Location = New System.Drawing.Point(578, 646)
        Me.txtKobetsu_M5_No13.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtKobetsu_M5_No13.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtKobetsu_M5_No13.Name = "txtKobetsu_M5_No13"
        Me.txtKobetsu_M5_No13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M5_No13.Size = New System.Drawing.Size(42, 20)
        Me.txtKobetsu_M5_No13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_No13.TabIndex = 52
        Me.txtKobetsu_M5_No13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M5_No13.Value = Nothing
        '
        'txtKobetsu_M5_No12
        '
        Me.txtKobetsu_M5_No12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M5_No12.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M5_No12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M5_No12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_No12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M5_No12.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M5_No12.Location = New System.Drawing.Point(528, 646)
        Me.txtKobetsu_M5_No12.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKobetsu_M5_No12.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.txtKobetsu_M5_No12.Name = "txtKobetsu_M5_No12"
        Me.txtKobetsu_M5_No12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M5_No12.Size = New System.Drawing.Size(24, 20)
        Me.txtKobetsu_M5_No12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_No12.TabIndex = 51
        Me.txtKobetsu_M5_No12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKobetsu_M5_No12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKobetsu_M5_No12.Value = Nothing
        '
        'txtKobetsu_M5_No11
        '
        Me.txtKobetsu_M5_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKobetsu_M5_No11.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNullOrEmpty
        Me.txtKobetsu_M5_No11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M5_No11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.BottomLeft, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKobetsu_M5_No11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M5_No11.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.txtKobetsu_M5_No11.Location = New System.Drawing.Point(481, 646)
        Me.txtKobetsu_M5_No11.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKobetsu_M5_No11.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.txtKobetsu_M5_No11.Name = "txtKobetsu_M5_No11"
        Me.txtKobetsu_M5_No11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKobetsu_M5_No11.Size = New System.Drawing.Size(24, 20)
    End Sub

End Class
