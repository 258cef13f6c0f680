Partial Public Class frmHtsWB08x02
    Inherits frmHtsTreePageBase3

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     デザイナーサポートに必要なメソッドです。
    '''     このメソッドの内容をコード エディタで変更しないでください。
    ''' </summary>
    '''-------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.txtM4_No13_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No13_Under.Name = "txtM4_No13_Under"
        Me.txtM4_No13_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No13_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM4_No13_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No13_Under.TabIndex = 145
        Me.txtM4_No13_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No13_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No13_Under.Value = Nothing
        '
        'txtM4_No08
        '
        Me.txtM4_No08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No08.HighlightText = True
        Me.txtM4_No08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No08.Location = New System.Drawing.Point(655, 326)
        Me.txtM4_No08.MaxLength = 14
        Me.txtM4_No08.Name = "txtM4_No08"
        Me.txtM4_No08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No08.Size = New System.Drawing.Size(88, 20)
        Me.txtM4_No08.TabIndex = 132
        Me.txtM4_No08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM4_No14_Under
        '
        Me.txtM4_No14_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No14_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtM4_No14_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No14_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No14_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No14_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No14_Under.Location = New System.Drawing.Point(646, 519)
        Me.txtM4_No14_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No14_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No14_Under.Name = "txtM4_No14_Under"
        Me.txtM4_No14_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No14_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM4_No14_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No14_Under.TabIndex = 148
        Me.txtM4_No14_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No14_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No14_Under.Value = Nothing
        '
        'txtM4_No09_Over_Tani
        '
        Me.txtM4_No09_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No09_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No09_Over_Tani.HighlightText = True
        Me.txtM4_No09_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No09_Over_Tani.Location = New System.Drawing.Point(725, 352)
        Me.txtM4_No09_Over_Tani.MaxLength = 4
        Me.txtM4_No09_Over_Tani.Name = "txtM4_No09_Over_Tani"
        Me.txtM4_No09_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No09_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM4_No09_Over_Tani.TabIndex = 134
        Me.txtM4_No09_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No09_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM4_No15_Under
        '
        Me.txtM4_No15_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No15_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtM4_No15_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No15_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No15_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No15_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No15_Under.Location = New System.Drawing.Point(646, 554)
        Me.txtM4_No15_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No15_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No15_Under.Name = "txtM4_No15_Under"
        Me.txtM4_No15_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No15_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM4_No15_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No15_Under.TabIndex = 151
        Me.txtM4_No15_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No15_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No15_Under.Value = Nothing
        '
        'txtM4_No16_Under
        '
        Me.txtM4_No16_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No16_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtM4_No16_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No16_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No16_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No16_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No16_Under.Location = New System.Drawing.Point(646, 588)
        Me.txtM4_No16_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No16_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No16_Under.Name = "txtM4_No16_Under"
        Me.txtM4_No16_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No16_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM4_No16_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No16_Under.TabIndex = 154
        Me.txtM4_No16_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No16_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No16_Under.Value = Nothing
        '
        'txtM4_No17_Under
        '
        Me.txtM4_No17_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No17_Under.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtM4_No17_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No17_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No17_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No17_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No17_Under.Location = New System.Drawing.Point(646, 623)
        Me.txtM4_No17_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No17_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No17_Under.Name = "txtM4_No17_Under"
        Me.txtM4_No17_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No17_Under.Size = New System.Drawing.Size(94, 14)
        Me.txtM4_No17_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No17_Under.TabIndex = 157
        Me.txtM4_No17_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No17_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No17_Under.Value = Nothing
        '
        'txtM4_No10_Over_Tani
        '
        Me.txtM4_No10_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No10_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No10_Over_Tani.HighlightText = True
        Me.txtM4_No10_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No10_Over_Tani.Location = New System.Drawing.Point(725, 382)
        Me.txtM4_No10_Over_Tani.MaxLength = 4
        Me.txtM4_No10_Over_Tani.Name = "txtM4_No10_Over_Tani"
        Me.txtM4_No10_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No10_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM4_No10_Over_Tani.TabIndex = 137
        Me.txtM4_No10_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No10_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM4_No13_Over_Tani
        '
        Me.txtM4_No13_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No13_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No13_Over_Tani.HighlightText = True
        Me.txtM4_No13_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No13_Over_Tani.Location = New System.Drawing.Point(725, 473)
        Me.txtM4_No13_Over_Tani.MaxLength = 4
        Me.txtM4_No13_Over_Tani.Name = "txtM4_No13_Over_Tani"
        Me.txtM4_No13_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No13_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM4_No13_Over_Tani.TabIndex = 144
        Me.txtM4_No13_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No13_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM4_No14_Over_Tani
        '
        Me.txtM4_No14_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No14_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No14_Over_Tani.HighlightText = True
        Me.txtM4_No14_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No14_Over_Tani.Location = New System.Drawing.Point(725, 504)
        Me.txtM4_No14_Over_Tani.MaxLength = 4
        Me.txtM4_No14_Over_Tani.Name = "txtM4_No14_Over_Tani"
        Me.txtM4_No14_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No14_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM4_No14_Over_Tani.TabIndex = 147
        Me.txtM4_No14_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No14_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM4_No15_Over_Tani
        '
        Me.txtM4_No15_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No15_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No15_Over_Tani.HighlightText = True
        Me.txtM4_No15_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No15_Over_Tani.Location = New System.Drawing.Point(725, 539)
        Me.txtM4_No15_Over_Tani.MaxLength = 4
        Me.txtM4_No15_Over_Tani.Name = "txtM4_No15_Over_Tani"
        Me.txtM4_No15_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No15_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM4_No15_Over_Tani.TabIndex = 150
        Me.txtM4_No15_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No15_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM4_No16_Over_Tani
        '
        Me.txtM4_No16_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No16_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No16_Over_Tani.HighlightText = True
        Me.txtM4_No16_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No16_Over_Tani.Location = New System.Drawing.Point(725, 573)
        Me.txtM4_No16_Over_Tani.MaxLength = 4
        Me.txtM4_No16_Over_Tani.Name = "txtM4_No16_Over_Tani"
        Me.txtM4_No16_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No16_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM4_No16_Over_Tani.TabIndex = 153
        Me.txtM4_No16_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No16_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM4_No17_Over_Tani
        '
        Me.txtM4_No17_Over_Tani.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No17_Over_Tani.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No17_Over_Tani.HighlightText = True
        Me.txtM4_No17_Over_Tani.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM4_No17_Over_Tani.Location = New System.Drawing.Point(725, 605)
        Me.txtM4_No17_Over_Tani.MaxLength = 4
        Me.txtM4_No17_Over_Tani.Name = "txtM4_No17_Over_Tani"
        Me.txtM4_No17_Over_Tani.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No17_Over_Tani.Size = New System.Drawing.Size(22, 14)
        Me.txtM4_No17_Over_Tani.TabIndex = 156
        Me.txtM4_No17_Over_Tani.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No17_Over_Tani.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtM4_No19
        '
        Me.txtM4_No19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No19.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtM4_No19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM4_No19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No19.Location = New System.Drawing.Point(651, 684)
        Me.txtM4_No19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No19.Name = "txtM4_No19"
        Me.txtM4_No19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No19.Size = New System.Drawing.Size(96, 16)
        Me.txtM4_No19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No19.TabIndex = 159
        Me.txtM4_No19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No19.Value = Nothing
        '
        'txtM4_No20
        '
        Me.txtM4_No20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No20.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtM4_No20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM4_No20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No20.Location = New System.Drawing.Point(651, 726)
        Me.txtM4_No20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No20.Name = "txtM4_No20"
        Me.txtM4_No20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No20.Size = New System.Drawing.Size(96, 16)
        Me.txtM4_No20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No20.TabIndex = 160
        Me.txtM4_No20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No20.Value = Nothing
        '
        'txtM4_No21
        '
        Me.txtM4_No21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No21.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtM4_No21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM4_No21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No21.Location = New System.Drawing.Point(651, 775)
        Me.txtM4_No21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No21.Name = "txtM4_No21"
        Me.txtM4_No21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No21.Size = New System.Drawing.Size(96, 16)
        Me.txtM4_No21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No21.TabIndex = 161
        Me.txtM4_No21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No21.Value = Nothing
        '
        'txtM4_No22
        '
        Me.txtM4_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No22.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtM4_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM4_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No22.Location = New System.Drawing.Point(651, 813)
        Me.txtM4_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No22.Name = "txtM4_No22"
        Me.txtM4_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No22.Size = New System.Drawing.Size(96, 16)
        Me.txtM4_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No22.TabIndex = 162
        Me.txtM4_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No22.Value = Nothing
        '
        'txtM4_No23
        '
        Me.txtM4_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No23.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtM4_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM4_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No23.Location = New System.Drawing.Point(651, 846)
        Me.txtM4_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No23.Name = "txtM4_No23"
        Me.txtM4_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No23.Size = New System.Drawing.Size(96, 16)
        Me.txtM4_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No23.TabIndex = 163
        Me.txtM4_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No23.Value = Nothing
        '
        'txtM4_No24
        '
        Me.txtM4_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No24.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtM4_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM4_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No24.Location = New System.Drawing.Point(651, 891)
        Me.txtM4_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No24.Name = "txtM4_No24"
        Me.txtM4_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No24.Size = New System.Drawing.Size(96, 16)
        Me.txtM4_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No24.TabIndex = 164
        Me.txtM4_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM4_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No24.Value = Nothing
        '
        'txtM4_No25
        '
        Me.txtM4_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No25.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtM4_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.txtM4_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No25.Location = New System.Drawing.Point(651, 935)
        Me.txtM4_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No25.Name = "txtM4_No25"
        Me.txtM4_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No25.Size = New System.Drawing.Size(96, 16)
        Me.txtM4_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No25.TabIndex = 165
    End Sub

End Class
