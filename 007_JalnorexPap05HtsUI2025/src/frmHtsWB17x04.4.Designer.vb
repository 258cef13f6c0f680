Partial Public Class frmHtsWB17x04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtM3_No12_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No12_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No12_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No12_Over.Location = New System.Drawing.Point(620, 443)
        Me.txtM3_No12_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No12_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No12_Over.Name = "txtM3_No12_Over"
        Me.txtM3_No12_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No12_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM3_No12_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No12_Over.TabIndex = 132
        Me.txtM3_No12_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No12_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No12_Over.Value = Nothing
        '
        'txtM1_No12_Under_Tani
        '
        Me.txtM1_No12_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No12_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No12_Under_Tani.HighlightText = True
        Me.txtM1_No12_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No12_Under_Tani.Location = New System.Drawing.Point(419, 456)
        Me.txtM1_No12_Under_Tani.MaxLength = 4
        Me.txtM1_No12_Under_Tani.Name = "txtM1_No12_Under_Tani"
        Me.txtM1_No12_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No12_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM1_No12_Under_Tani.TabIndex = 20
        Me.txtM1_No12_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM2_No12_Under_Tani
        '
        Me.txtM2_No12_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No12_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No12_Under_Tani.HighlightText = True
        Me.txtM2_No12_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No12_Under_Tani.Location = New System.Drawing.Point(568, 456)
        Me.txtM2_No12_Under_Tani.MaxLength = 4
        Me.txtM2_No12_Under_Tani.Name = "txtM2_No12_Under_Tani"
        Me.txtM2_No12_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No12_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM2_No12_Under_Tani.TabIndex = 77
        Me.txtM2_No12_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM3_No12_Under_Tani
        '
        Me.txtM3_No12_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No12_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No12_Under_Tani.HighlightText = True
        Me.txtM3_No12_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No12_Under_Tani.Location = New System.Drawing.Point(716, 456)
        Me.txtM3_No12_Under_Tani.MaxLength = 4
        Me.txtM3_No12_Under_Tani.Name = "txtM3_No12_Under_Tani"
        Me.txtM3_No12_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No12_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM3_No12_Under_Tani.TabIndex = 134
        Me.txtM3_No12_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM1_No13_Under_Tani
        '
        Me.txtM1_No13_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No13_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No13_Under_Tani.HighlightText = True
        Me.txtM1_No13_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No13_Under_Tani.Location = New System.Drawing.Point(419, 486)
        Me.txtM1_No13_Under_Tani.MaxLength = 4
        Me.txtM1_No13_Under_Tani.Name = "txtM1_No13_Under_Tani"
        Me.txtM1_No13_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No13_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM1_No13_Under_Tani.TabIndex = 23
        Me.txtM1_No13_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM1_No13_Under
        '
        Me.txtM1_No13_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No13_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtM1_No13_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No13_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No13_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No13_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No13_Under.Location = New System.Drawing.Point(311, 486)
        Me.txtM1_No13_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No13_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No13_Under.Name = "txtM1_No13_Under"
        Me.txtM1_No13_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No13_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM1_No13_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No13_Under.TabIndex = 22
        Me.txtM1_No13_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No13_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No13_Under.Value = Nothing
        '
        'txtM1_No13_Over
        '
        Me.txtM1_No13_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No13_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtM1_No13_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No13_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No13_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No13_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No13_Over.Location = New System.Drawing.Point(325, 473)
        Me.txtM1_No13_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No13_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No13_Over.Name = "txtM1_No13_Over"
        Me.txtM1_No13_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No13_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM1_No13_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No13_Over.TabIndex = 21
        Me.txtM1_No13_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No13_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No13_Over.Value = Nothing
        '
        'txtM2_No13_Under_Tani
        '
        Me.txtM2_No13_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No13_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No13_Under_Tani.HighlightText = True
        Me.txtM2_No13_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No13_Under_Tani.Location = New System.Drawing.Point(568, 486)
        Me.txtM2_No13_Under_Tani.MaxLength = 4
        Me.txtM2_No13_Under_Tani.Name = "txtM2_No13_Under_Tani"
        Me.txtM2_No13_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No13_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM2_No13_Under_Tani.TabIndex = 80
        Me.txtM2_No13_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM2_No13_Under
        '
        Me.txtM2_No13_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No13_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtM2_No13_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No13_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No13_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No13_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No13_Under.Location = New System.Drawing.Point(460, 486)
        Me.txtM2_No13_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No13_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No13_Under.Name = "txtM2_No13_Under"
        Me.txtM2_No13_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No13_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM2_No13_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No13_Under.TabIndex = 79
        Me.txtM2_No13_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No13_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No13_Under.Value = Nothing
        '
        'txtM2_No13_Over
        '
        Me.txtM2_No13_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No13_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtM2_No13_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No13_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No13_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No13_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No13_Over.Location = New System.Drawing.Point(473, 473)
        Me.txtM2_No13_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No13_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No13_Over.Name = "txtM2_No13_Over"
        Me.txtM2_No13_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No13_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM2_No13_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No13_Over.TabIndex = 78
        Me.txtM2_No13_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No13_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No13_Over.Value = Nothing
        '
        'txtM3_No13_Under_Tani
        '
        Me.txtM3_No13_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No13_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No13_Under_Tani.HighlightText = True
        Me.txtM3_No13_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No13_Under_Tani.Location = New System.Drawing.Point(716, 486)
        Me.txtM3_No13_Under_Tani.MaxLength = 4
        Me.txtM3_No13_Under_Tani.Name = "txtM3_No13_Under_Tani"
        Me.txtM3_No13_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No13_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM3_No13_Under_Tani.TabIndex = 137
        Me.txtM3_No13_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM3_No13_Under
        '
        Me.txtM3_No13_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No13_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtM3_No13_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No13_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No13_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No13_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No13_Under.Location = New System.Drawing.Point(608, 486)
        Me.txtM3_No13_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No13_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No13_Under.Name = "txtM3_No13_Under"
        Me.txtM3_No13_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No13_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM3_No13_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No13_Under.TabIndex = 136
        Me.txtM3_No13_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No13_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No13_Under.Value = Nothing
        '
        'txtM3_No13_Over
        '
        Me.txtM3_No13_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No13_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtM3_No13_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No13_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No13_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No13_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No13_Over.Location = New System.Drawing.Point(620, 473)
        Me.txtM3_No13_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM3_No13_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No13_Over.Name = "txtM3_No13_Over"
        Me.txtM3_No13_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No13_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM3_No13_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No13_Over.TabIndex = 135
        Me.txtM3_No13_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No13_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM3_No13_Over.Value = Nothing
        '
        'txtM1_No14_Under_Tani
        '
        Me.txtM1_No14_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No14_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No14_Under_Tani.HighlightText = True
        Me.txtM1_No14_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM1_No14_Under_Tani.Location = New System.Drawing.Point(419, 517)
        Me.txtM1_No14_Under_Tani.MaxLength = 4
        Me.txtM1_No14_Under_Tani.Name = "txtM1_No14_Under_Tani"
        Me.txtM1_No14_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No14_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM1_No14_Under_Tani.TabIndex = 26
        Me.txtM1_No14_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM1_No14_Under
        '
        Me.txtM1_No14_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No14_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtM1_No14_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No14_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No14_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No14_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM1_No14_Under.Location = New System.Drawing.Point(311, 517)
        Me.txtM1_No14_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM1_No14_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM1_No14_Under.Name = "txtM1_No14_Under"
        Me.txtM1_No14_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No14_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM1_No14_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No14_Under.TabIndex = 25
        Me.txtM1_No14_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No14_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No14_Under.Value = Nothing
        '
        'txtM1_No14_Over
        '
        Me.txtM1_No14_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No14_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtM1_No14_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No14_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No14_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No14_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No14_Over.Location = New System.Drawing.Point(325, 504)
        Me.txtM1_No14_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM1_No14_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No14_Over.Name = "txtM1_No14_Over"
        Me.txtM1_No14_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No14_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM1_No14_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No14_Over.TabIndex = 24
        Me.txtM1_No14_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No14_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM1_No14_Over.Value = Nothing
        '
        'txtM2_No14_Under_Tani
        '
        Me.txtM2_No14_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No14_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No14_Under_Tani.HighlightText = True
        Me.txtM2_No14_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM2_No14_Under_Tani.Location = New System.Drawing.Point(568, 517)
        Me.txtM2_No14_Under_Tani.MaxLength = 4
        Me.txtM2_No14_Under_Tani.Name = "txtM2_No14_Under_Tani"
        Me.txtM2_No14_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No14_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM2_No14_Under_Tani.TabIndex = 83
        Me.txtM2_No14_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM2_No14_Under
        '
        Me.txtM2_No14_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No14_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtM2_No14_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No14_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No14_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No14_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No14_Under.Location = New System.Drawing.Point(460, 517)
        Me.txtM2_No14_Under.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No14_Under.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No14_Under.Name = "txtM2_No14_Under"
        Me.txtM2_No14_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No14_Under.Size = New System.Drawing.Size(107, 14)
        Me.txtM2_No14_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No14_Under.TabIndex = 82
        Me.txtM2_No14_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No14_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No14_Under.Value = Nothing
        '
        'txtM2_No14_Over
        '
        Me.txtM2_No14_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No14_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
        Me.txtM2_No14_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No14_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No14_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No14_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No14_Over.Location = New System.Drawing.Point(473, 504)
        Me.txtM2_No14_Over.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtM2_No14_Over.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No14_Over.Name = "txtM2_No14_Over"
        Me.txtM2_No14_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No14_Over.Size = New System.Drawing.Size(66, 12)
        Me.txtM2_No14_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No14_Over.TabIndex = 81
        Me.txtM2_No14_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No14_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM2_No14_Over.Value = Nothing
        '
        'txtM3_No14_Under_Tani
        '
        Me.txtM3_No14_Under_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightDown, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No14_Under_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No14_Under_Tani.HighlightText = True
        Me.txtM3_No14_Under_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM3_No14_Under_Tani.Location = New System.Drawing.Point(716, 517)
        Me.txtM3_No14_Under_Tani.MaxLength = 4
        Me.txtM3_No14_Under_Tani.Name = "txtM3_No14_Under_Tani"
        Me.txtM3_No14_Under_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No14_Under_Tani.Size = New System.Drawing.Size(30, 14)
        Me.txtM3_No14_Under_Tani.TabIndex = 140
        Me.txtM3_No14_Under_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtM3_No14_Under
        '
        Me.txtM3_No14_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No14_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ValueNull
    End Sub

End Class
