Partial Public Class frmHtsWB17x04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtM3_No24_Over
        '
        Me.txtM3_No24_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No24_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM3_No24_Over, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM2_No24_Over
        '
        Me.txtM2_No24_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM2_No24_Over, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM2_No24_Over, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM2_No24_Over, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No24_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No24_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No24_Over.Location = New System.Drawing.Point(492, 806)
        CType(Me.txtM2_No24_Over, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM2_No24_Over, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No24_Over.Name = "txtM2_No24_Over"
        CType(Me.txtM2_No24_Over, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No24_Over.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM2_No24_Over, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No24_Over.TabIndex = 102
        Me.txtM2_No24_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No24_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM2_No24_Over, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM1_No24_Over
        '
        Me.txtM1_No24_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM1_No24_Over, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM1_No24_Over, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM1_No24_Over, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No24_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No24_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No24_Over.Location = New System.Drawing.Point(343, 806)
        CType(Me.txtM1_No24_Over, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM1_No24_Over, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No24_Over.Name = "txtM1_No24_Over"
        CType(Me.txtM1_No24_Over, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No24_Over.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM1_No24_Over, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No24_Over.TabIndex = 45
        Me.txtM1_No24_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No24_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM1_No24_Over, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM3_No26_Under
        '
        Me.txtM3_No26_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM3_No26_Under, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM3_No26_Under, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM3_No26_Under, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No26_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No26_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No26_Under.Location = New System.Drawing.Point(641, 882)
        CType(Me.txtM3_No26_Under, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM3_No26_Under, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No26_Under.Name = "txtM3_No26_Under"
        CType(Me.txtM3_No26_Under, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No26_Under.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM3_No26_Under, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No26_Under.TabIndex = 163
        Me.txtM3_No26_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No26_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM3_No26_Under, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM2_No26_Under
        '
        Me.txtM2_No26_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM2_No26_Under, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM2_No26_Under, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM2_No26_Under, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No26_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No26_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No26_Under.Location = New System.Drawing.Point(492, 882)
        CType(Me.txtM2_No26_Under, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM2_No26_Under, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No26_Under.Name = "txtM2_No26_Under"
        CType(Me.txtM2_No26_Under, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No26_Under.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM2_No26_Under, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No26_Under.TabIndex = 106
        Me.txtM2_No26_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No26_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM2_No26_Under, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM1_No26_Under
        '
        Me.txtM1_No26_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM1_No26_Under, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM1_No26_Under, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM1_No26_Under, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No26_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No26_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No26_Under.Location = New System.Drawing.Point(343, 882)
        CType(Me.txtM1_No26_Under, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM1_No26_Under, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No26_Under.Name = "txtM1_No26_Under"
        CType(Me.txtM1_No26_Under, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No26_Under.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM1_No26_Under, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No26_Under.TabIndex = 49
        Me.txtM1_No26_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No26_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM1_No26_Under, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM3_No26_Over
        '
        Me.txtM3_No26_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM3_No26_Over, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM3_No26_Over, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM3_No26_Over, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No26_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No26_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No26_Over.Location = New System.Drawing.Point(641, 867)
        CType(Me.txtM3_No26_Over, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM3_No26_Over, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No26_Over.Name = "txtM3_No26_Over"
        CType(Me.txtM3_No26_Over, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No26_Over.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM3_No26_Over, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No26_Over.TabIndex = 162
        Me.txtM3_No26_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No26_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM3_No26_Over, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM2_No26_Over
        '
        Me.txtM2_No26_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM2_No26_Over, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM2_No26_Over, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM2_No26_Over, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No26_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No26_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No26_Over.Location = New System.Drawing.Point(492, 867)
        CType(Me.txtM2_No26_Over, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM2_No26_Over, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No26_Over.Name = "txtM2_No26_Over"
        CType(Me.txtM2_No26_Over, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No26_Over.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM2_No26_Over, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No26_Over.TabIndex = 105
        Me.txtM2_No26_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No26_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM2_No26_Over, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM1_No26_Over
        '
        Me.txtM1_No26_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM1_No26_Over, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM1_No26_Over, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM1_No26_Over, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No26_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No26_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No26_Over.Location = New System.Drawing.Point(343, 867)
        CType(Me.txtM1_No26_Over, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM1_No26_Over, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No26_Over.Name = "txtM1_No26_Over"
        CType(Me.txtM1_No26_Over, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No26_Over.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM1_No26_Over, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No26_Over.TabIndex = 48
        Me.txtM1_No26_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No26_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM1_No26_Over, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM3_No28_Under
        '
        Me.txtM3_No28_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM3_No28_Under, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM3_No28_Under, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM3_No28_Under, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No28_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No28_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No28_Under.Location = New System.Drawing.Point(641, 943)
        CType(Me.txtM3_No28_Under, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM3_No28_Under, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No28_Under.Name = "txtM3_No28_Under"
        CType(Me.txtM3_No28_Under, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No28_Under.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM3_No28_Under, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No28_Under.TabIndex = 166
        Me.txtM3_No28_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No28_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM3_No28_Under, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM2_No28_Under
        '
        Me.txtM2_No28_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM2_No28_Under, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM2_No28_Under, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM2_No28_Under, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No28_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No28_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No28_Under.Location = New System.Drawing.Point(492, 943)
        CType(Me.txtM2_No28_Under, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM2_No28_Under, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No28_Under.Name = "txtM2_No28_Under"
        CType(Me.txtM2_No28_Under, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No28_Under.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM2_No28_Under, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No28_Under.TabIndex = 109
        Me.txtM2_No28_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No28_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM2_No28_Under, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM1_No28_Under
        '
        Me.txtM1_No28_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM1_No28_Under, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM1_No28_Under, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM1_No28_Under, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No28_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No28_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No28_Under.Location = New System.Drawing.Point(343, 943)
        CType(Me.txtM1_No28_Under, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM1_No28_Under, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No28_Under.Name = "txtM1_No28_Under"
        CType(Me.txtM1_No28_Under, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No28_Under.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM1_No28_Under, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No28_Under.TabIndex = 52
        Me.txtM1_No28_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No28_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM1_No28_Under, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM3_No28_Over
        '
        Me.txtM3_No28_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM3_No28_Over, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM3_No28_Over, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM3_No28_Over, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No28_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No28_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No28_Over.Location = New System.Drawing.Point(641, 928)
        CType(Me.txtM3_No28_Over, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM3_No28_Over, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No28_Over.Name = "txtM3_No28_Over"
        CType(Me.txtM3_No28_Over, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No28_Over.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM3_No28_Over, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No28_Over.TabIndex = 165
        Me.txtM3_No28_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No28_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM3_No28_Over, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM2_No28_Over
        '
        Me.txtM2_No28_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM2_No28_Over, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM2_No28_Over, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM2_No28_Over, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No28_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No28_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No28_Over.Location = New System.Drawing.Point(492, 928)
        CType(Me.txtM2_No28_Over, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM2_No28_Over, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM2_No28_Over.Name = "txtM2_No28_Over"
        CType(Me.txtM2_No28_Over, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No28_Over.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM2_No28_Over, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No28_Over.TabIndex = 108
        Me.txtM2_No28_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM2_No28_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM2_No28_Over, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM1_No28_Over
        '
        Me.txtM1_No28_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM1_No28_Over, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM1_No28_Over, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM1_No28_Over, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No28_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No28_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No28_Over.Location = New System.Drawing.Point(343, 928)
        CType(Me.txtM1_No28_Over, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM1_No28_Over, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM1_No28_Over.Name = "txtM1_No28_Over"
        CType(Me.txtM1_No28_Over, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No28_Over.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM1_No28_Over, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No28_Over.TabIndex = 51
        Me.txtM1_No28_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM1_No28_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM1_No28_Over, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM3_No30_Under
        '
        Me.txtM3_No30_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM3_No30_Under, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM3_No30_Under, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM3_No30_Under, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No30_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No30_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No30_Under.Location = New System.Drawing.Point(641, 1003)
        CType(Me.txtM3_No30_Under, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        CType(Me.txtM3_No30_Under, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtM3_No30_Under.Name = "txtM3_No30_Under"
        CType(Me.txtM3_No30_Under, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No30_Under.Size = New System.Drawing.Size(66, 13)
        CType(Me.txtM3_No30_Under, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No30_Under.TabIndex = 169
        Me.txtM3_No30_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM3_No30_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        CType(Me.txtM3_No30_Under, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtM2_No30_Under
        '
        Me.txtM2_No30_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtM2_No30_Under, GrapeCity.Win.Input.Number).ClearAction = CType(CByte(GrapeCity.Win.Input.ClearAction.ClearValue), GrapeCity.Win.Input.ClearAction)
        CType(Me.txtM2_No30_Under, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        CType(Me.txtM2_No30_Under, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No30_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No30_Under.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No30_Under.Location = New System.Drawing.Point(492, 1003)
    End Sub

End Class
