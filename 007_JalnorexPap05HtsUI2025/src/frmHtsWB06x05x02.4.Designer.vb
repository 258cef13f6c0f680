Partial Class frmHtsWB06x05x02
    Inherits frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'txtNo8
        '
        Me.txtNo8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtNo8, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtNo8, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtNo8, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtNo8, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNo8.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtNo8, Control).Location = New System.Drawing.Point(621, 433)
        CType(Me.txtNo8, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        CType(Me.txtNo8, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        CType(Me.txtNo8, Control).Name = "txtNo8"
        CType(Me.txtNo8, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtNo8, Control).Size = New System.Drawing.Size(126, 20)
        CType(Me.txtNo8, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtNo8, Control).TabIndex = 18
        CType(Me.txtNo8, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtNo8, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtNo8, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M1_meigara
        '
        CType(Me.txtKobetsu_M1_meigara, GrapeCity.Win.Input.Edit).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_meigara, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CType(Me.txtKobetsu_M1_meigara, GrapeCity.Win.Input.Edit).HighlightText = True
        CType(Me.txtKobetsu_M1_meigara, Control).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        CType(Me.txtKobetsu_M1_meigara, Control).Location = New System.Drawing.Point(106, 546)
        Me.txtKobetsu_M1_meigara.MaxLength = 20
        CType(Me.txtKobetsu_M1_meigara, Control).Name = "txtKobetsu_M1_meigara"
        CType(Me.txtKobetsu_M1_meigara, GrapeCity.Win.Input.Edit).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M1_meigara, Control).Size = New System.Drawing.Size(125, 20)
        CType(Me.txtKobetsu_M1_meigara, Control).TabIndex = 19
        CType(Me.txtKobetsu_M1_meigara, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtKobetsu_M1_No09
        '
        Me.txtKobetsu_M1_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M1_No09, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M1_No09, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M1_No09, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_No09, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M1_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M1_No09, Control).Location = New System.Drawing.Point(245, 546)
        CType(Me.txtKobetsu_M1_No09, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        CType(Me.txtKobetsu_M1_No09, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        CType(Me.txtKobetsu_M1_No09, Control).Name = "txtKobetsu_M1_No09"
        CType(Me.txtKobetsu_M1_No09, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M1_No09, Control).Size = New System.Drawing.Size(100, 20)
        CType(Me.txtKobetsu_M1_No09, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_No09, Control).TabIndex = 20
        CType(Me.txtKobetsu_M1_No09, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtKobetsu_M1_No09, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M1_No09, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M1_No10
        '
        Me.txtKobetsu_M1_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M1_No10, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M1_No10, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M1_No10, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_No10, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M1_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M1_No10, Control).Location = New System.Drawing.Point(360, 546)
        CType(Me.txtKobetsu_M1_No10, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        CType(Me.txtKobetsu_M1_No10, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        CType(Me.txtKobetsu_M1_No10, Control).Name = "txtKobetsu_M1_No10"
        CType(Me.txtKobetsu_M1_No10, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M1_No10, Control).Size = New System.Drawing.Size(100, 20)
        CType(Me.txtKobetsu_M1_No10, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_No10, Control).TabIndex = 21
        CType(Me.txtKobetsu_M1_No10, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtKobetsu_M1_No10, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M1_No10, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M1_No11
        '
        Me.txtKobetsu_M1_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M1_No11, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M1_No11, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M1_No11, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_No11, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M1_No11.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M1_No11, Control).Location = New System.Drawing.Point(481, 546)
        CType(Me.txtKobetsu_M1_No11, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        CType(Me.txtKobetsu_M1_No11, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        CType(Me.txtKobetsu_M1_No11, Control).Name = "txtKobetsu_M1_No11"
        CType(Me.txtKobetsu_M1_No11, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M1_No11, Control).Size = New System.Drawing.Size(24, 20)
        CType(Me.txtKobetsu_M1_No11, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_No11, Control).TabIndex = 22
        CType(Me.txtKobetsu_M1_No11, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtKobetsu_M1_No11, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M1_No11, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M1_No12
        '
        Me.txtKobetsu_M1_No12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M1_No12, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M1_No12, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M1_No12, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_No12, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M1_No12.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M1_No12, Control).Location = New System.Drawing.Point(528, 546)
        CType(Me.txtKobetsu_M1_No12, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        CType(Me.txtKobetsu_M1_No12, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        CType(Me.txtKobetsu_M1_No12, Control).Name = "txtKobetsu_M1_No12"
        CType(Me.txtKobetsu_M1_No12, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M1_No12, Control).Size = New System.Drawing.Size(24, 20)
        CType(Me.txtKobetsu_M1_No12, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_No12, Control).TabIndex = 23
        CType(Me.txtKobetsu_M1_No12, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtKobetsu_M1_No12, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M1_No12, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M1_No13
        '
        CType(Me.txtKobetsu_M1_No13, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.White
        Me.txtKobetsu_M1_No13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M1_No13, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M1_No13, Control).Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtKobetsu_M1_No13, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        CType(Me.txtKobetsu_M1_No13, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        CType(Me.txtKobetsu_M1_No13, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_No13, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M1_No13.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        CType(Me.txtKobetsu_M1_No13, Control).Location = New System.Drawing.Point(578, 546)
        CType(Me.txtKobetsu_M1_No13, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        CType(Me.txtKobetsu_M1_No13, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        CType(Me.txtKobetsu_M1_No13, Control).Name = "txtKobetsu_M1_No13"
        CType(Me.txtKobetsu_M1_No13, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M1_No13, Control).Size = New System.Drawing.Size(42, 20)
        CType(Me.txtKobetsu_M1_No13, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_No13, Control).TabIndex = 24
        CType(Me.txtKobetsu_M1_No13, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M1_No13, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M1_No14
        '
        Me.txtKobetsu_M1_No14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M1_No14, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M1_No14, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M1_No14, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_No14, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M1_No14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M1_No14, Control).Location = New System.Drawing.Point(646, 546)
        CType(Me.txtKobetsu_M1_No14, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        CType(Me.txtKobetsu_M1_No14, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        CType(Me.txtKobetsu_M1_No14, Control).Name = "txtKobetsu_M1_No14"
        CType(Me.txtKobetsu_M1_No14, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M1_No14, Control).Size = New System.Drawing.Size(100, 20)
        CType(Me.txtKobetsu_M1_No14, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M1_No14, Control).TabIndex = 25
        CType(Me.txtKobetsu_M1_No14, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtKobetsu_M1_No14, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M1_No14, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M2_No14
        '
        Me.txtKobetsu_M2_No14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M2_No14, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M2_No14, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M2_No14, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_No14, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M2_No14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M2_No14, Control).Location = New System.Drawing.Point(646, 571)
        CType(Me.txtKobetsu_M2_No14, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        CType(Me.txtKobetsu_M2_No14, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        CType(Me.txtKobetsu_M2_No14, Control).Name = "txtKobetsu_M2_No14"
        CType(Me.txtKobetsu_M2_No14, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M2_No14, Control).Size = New System.Drawing.Size(100, 20)
        CType(Me.txtKobetsu_M2_No14, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_No14, Control).TabIndex = 32
        CType(Me.txtKobetsu_M2_No14, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtKobetsu_M2_No14, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M2_No14, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M2_No13
        '
        CType(Me.txtKobetsu_M2_No13, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.White
        Me.txtKobetsu_M2_No13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M2_No13, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M2_No13, Control).Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtKobetsu_M2_No13, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        CType(Me.txtKobetsu_M2_No13, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        CType(Me.txtKobetsu_M2_No13, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_No13, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M2_No13.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        CType(Me.txtKobetsu_M2_No13, Control).Location = New System.Drawing.Point(578, 571)
        CType(Me.txtKobetsu_M2_No13, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        CType(Me.txtKobetsu_M2_No13, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        CType(Me.txtKobetsu_M2_No13, Control).Name = "txtKobetsu_M2_No13"
        CType(Me.txtKobetsu_M2_No13, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M2_No13, Control).Size = New System.Drawing.Size(42, 20)
        CType(Me.txtKobetsu_M2_No13, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_No13, Control).TabIndex = 31
        CType(Me.txtKobetsu_M2_No13, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M2_No13, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M2_No12
        '
        Me.txtKobetsu_M2_No12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M2_No12, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M2_No12, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M2_No12, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_No12, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M2_No12.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M2_No12, Control).Location = New System.Drawing.Point(528, 571)
        CType(Me.txtKobetsu_M2_No12, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        CType(Me.txtKobetsu_M2_No12, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        CType(Me.txtKobetsu_M2_No12, Control).Name = "txtKobetsu_M2_No12"
        CType(Me.txtKobetsu_M2_No12, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M2_No12, Control).Size = New System.Drawing.Size(24, 20)
        CType(Me.txtKobetsu_M2_No12, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_No12, Control).TabIndex = 30
        CType(Me.txtKobetsu_M2_No12, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtKobetsu_M2_No12, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M2_No12, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M2_No11
        '
        Me.txtKobetsu_M2_No11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M2_No11, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M2_No11, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M2_No11, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_No11, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M2_No11.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M2_No11, Control).Location = New System.Drawing.Point(481, 571)
        CType(Me.txtKobetsu_M2_No11, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        CType(Me.txtKobetsu_M2_No11, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        CType(Me.txtKobetsu_M2_No11, Control).Name = "txtKobetsu_M2_No11"
        CType(Me.txtKobetsu_M2_No11, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M2_No11, Control).Size = New System.Drawing.Size(24, 20)
        CType(Me.txtKobetsu_M2_No11, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_No11, Control).TabIndex = 29
        CType(Me.txtKobetsu_M2_No11, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtKobetsu_M2_No11, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M2_No11, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M2_No10
        '
        Me.txtKobetsu_M2_No10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M2_No10, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M2_No10, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M2_No10, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_No10, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M2_No10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M2_No10, Control).Location = New System.Drawing.Point(360, 571)
        CType(Me.txtKobetsu_M2_No10, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        CType(Me.txtKobetsu_M2_No10, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        CType(Me.txtKobetsu_M2_No10, Control).Name = "txtKobetsu_M2_No10"
        CType(Me.txtKobetsu_M2_No10, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M2_No10, Control).Size = New System.Drawing.Size(100, 20)
        CType(Me.txtKobetsu_M2_No10, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_No10, Control).TabIndex = 28
        CType(Me.txtKobetsu_M2_No10, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtKobetsu_M2_No10, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M2_No10, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M2_No09
        '
        Me.txtKobetsu_M2_No09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M2_No09, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M2_No09, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M2_No09, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_No09, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M2_No09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M2_No09, Control).Location = New System.Drawing.Point(245, 571)
        CType(Me.txtKobetsu_M2_No09, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        CType(Me.txtKobetsu_M2_No09, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        CType(Me.txtKobetsu_M2_No09, Control).Name = "txtKobetsu_M2_No09"
        CType(Me.txtKobetsu_M2_No09, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M2_No09, Control).Size = New System.Drawing.Size(100, 20)
        CType(Me.txtKobetsu_M2_No09, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_No09, Control).TabIndex = 27
        CType(Me.txtKobetsu_M2_No09, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtKobetsu_M2_No09, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M2_No09, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M2_meigara
        '
        CType(Me.txtKobetsu_M2_meigara, GrapeCity.Win.Input.Edit).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M2_meigara, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CType(Me.txtKobetsu_M2_meigara, GrapeCity.Win.Input.Edit).HighlightText = True
        CType(Me.txtKobetsu_M2_meigara, Control).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        CType(Me.txtKobetsu_M2_meigara, Control).Location = New System.Drawing.Point(106, 571)
        Me.txtKobetsu_M2_meigara.MaxLength = 20
        CType(Me.txtKobetsu_M2_meigara, Control).Name = "txtKobetsu_M2_meigara"
        CType(Me.txtKobetsu_M2_meigara, GrapeCity.Win.Input.Edit).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M2_meigara, Control).Size = New System.Drawing.Size(125, 20)
        CType(Me.txtKobetsu_M2_meigara, Control).TabIndex = 26
        CType(Me.txtKobetsu_M2_meigara, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtKobetsu_M3_No14
        '
        Me.txtKobetsu_M3_No14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M3_No14, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M3_No14, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M3_No14, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M3_No14, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M3_No14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtKobetsu_M3_No14, Control).Location = New System.Drawing.Point(646, 596)
        CType(Me.txtKobetsu_M3_No14, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        CType(Me.txtKobetsu_M3_No14, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        CType(Me.txtKobetsu_M3_No14, Control).Name = "txtKobetsu_M3_No14"
        CType(Me.txtKobetsu_M3_No14, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.ShiftTab})
        CType(Me.txtKobetsu_M3_No14, Control).Size = New System.Drawing.Size(100, 20)
        CType(Me.txtKobetsu_M3_No14, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M3_No14, Control).TabIndex = 39
        CType(Me.txtKobetsu_M3_No14, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtKobetsu_M3_No14, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        CType(Me.txtKobetsu_M3_No14, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKobetsu_M3_No13
        '
        CType(Me.txtKobetsu_M3_No13, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.White
        Me.txtKobetsu_M3_No13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKobetsu_M3_No13, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        CType(Me.txtKobetsu_M3_No13, Control).Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtKobetsu_M3_No13, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        CType(Me.txtKobetsu_M3_No13, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        CType(Me.txtKobetsu_M3_No13, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        CType(Me.txtKobetsu_M3_No13, Control).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKobetsu_M3_No13.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        CType(Me.txtKobetsu_M3_No13, Control).Location = New System.Drawing.Point(578, 596)
    End Sub

End Class
