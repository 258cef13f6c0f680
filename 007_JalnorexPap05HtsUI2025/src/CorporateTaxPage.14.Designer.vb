Partial Class frmHtsB05x02
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'txtRishizei6
        '
        Me.txtRishizei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRishizei6.Name = "txtRishizei6"
        Me.txtRishizei6.ReadOnly = True
        Me.txtRishizei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRishizei6.Size = New System.Drawing.Size(108, 21)
        Me.txtRishizei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRishizei6.TabIndex = 683
        Me.txtRishizei6.TabStop = False
        Me.txtRishizei6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtRishizei6.Value = Nothing
        '
        'txtSpace2Kin2
        '
        Me.txtSpace2Kin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace2Kin2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpace2Kin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace2Kin2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace2Kin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace2Kin2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace2Kin2.Location = New System.Drawing.Point(269, 1006)
        Me.txtSpace2Kin2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace2Kin2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace2Kin2.Name = "txtSpace2Kin2"
        Me.txtSpace2Kin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace2Kin2.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace2Kin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace2Kin2.TabIndex = 122
        Me.txtSpace2Kin2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSpace2Kin2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpace2Kin2.Value = Nothing
        '
        'txtSpace2Kin1
        '
        Me.txtSpace2Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace2Kin1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpace2Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace2Kin1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace2Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace2Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace2Kin1.Location = New System.Drawing.Point(158, 1006)
        Me.txtSpace2Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace2Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace2Kin1.Name = "txtSpace2Kin1"
        Me.txtSpace2Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace2Kin1.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace2Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace2Kin1.TabIndex = 121
        Me.txtSpace2Kin1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSpace2Kin1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpace2Kin1.Value = Nothing
        '
        'txtSpace2Kin4
        '
        Me.txtSpace2Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace2Kin4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpace2Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace2Kin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace2Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace2Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace2Kin4.Location = New System.Drawing.Point(491, 1006)
        Me.txtSpace2Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace2Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace2Kin4.Name = "txtSpace2Kin4"
        Me.txtSpace2Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace2Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace2Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace2Kin4.TabIndex = 124
        Me.txtSpace2Kin4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSpace2Kin4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpace2Kin4.Value = Nothing
        '
        'txtSpace2Kin5
        '
        Me.txtSpace2Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace2Kin5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpace2Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace2Kin5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace2Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace2Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace2Kin5.Location = New System.Drawing.Point(602, 1006)
        Me.txtSpace2Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace2Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace2Kin5.Name = "txtSpace2Kin5"
        Me.txtSpace2Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace2Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace2Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace2Kin5.TabIndex = 125
        Me.txtSpace2Kin5.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSpace2Kin5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpace2Kin5.Value = Nothing
        '
        'txtSpace2Kin3
        '
        Me.txtSpace2Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace2Kin3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpace2Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace2Kin3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace2Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace2Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace2Kin3.Location = New System.Drawing.Point(380, 1006)
        Me.txtSpace2Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace2Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace2Kin3.Name = "txtSpace2Kin3"
        Me.txtSpace2Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace2Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace2Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace2Kin3.TabIndex = 123
        Me.txtSpace2Kin3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSpace2Kin3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpace2Kin3.Value = Nothing
        '
        'txtSpace1Kin2
        '
        Me.txtSpace1Kin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace1Kin2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpace1Kin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace1Kin2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace1Kin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace1Kin2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace1Kin2.Location = New System.Drawing.Point(269, 982)
        Me.txtSpace1Kin2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace1Kin2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace1Kin2.Name = "txtSpace1Kin2"
        Me.txtSpace1Kin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace1Kin2.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace1Kin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace1Kin2.TabIndex = 116
        Me.txtSpace1Kin2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSpace1Kin2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpace1Kin2.Value = Nothing
        '
        'txtSpace1Kin1
        '
        Me.txtSpace1Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace1Kin1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpace1Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace1Kin1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace1Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace1Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace1Kin1.Location = New System.Drawing.Point(158, 982)
        Me.txtSpace1Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace1Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace1Kin1.Name = "txtSpace1Kin1"
        Me.txtSpace1Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace1Kin1.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace1Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace1Kin1.TabIndex = 115
        Me.txtSpace1Kin1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSpace1Kin1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpace1Kin1.Value = Nothing
        '
        'txtSpace1Kin4
        '
        Me.txtSpace1Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace1Kin4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpace1Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace1Kin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace1Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace1Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace1Kin4.Location = New System.Drawing.Point(491, 982)
        Me.txtSpace1Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace1Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace1Kin4.Name = "txtSpace1Kin4"
        Me.txtSpace1Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace1Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace1Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace1Kin4.TabIndex = 118
        Me.txtSpace1Kin4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSpace1Kin4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpace1Kin4.Value = Nothing
        '
        'txtSpace1Kin5
        '
        Me.txtSpace1Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace1Kin5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpace1Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace1Kin5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace1Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace1Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace1Kin5.Location = New System.Drawing.Point(602, 982)
        Me.txtSpace1Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace1Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace1Kin5.Name = "txtSpace1Kin5"
        Me.txtSpace1Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace1Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace1Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace1Kin5.TabIndex = 119
        Me.txtSpace1Kin5.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSpace1Kin5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpace1Kin5.Value = Nothing
        '
        'txtSpace1Kin3
        '
        Me.txtSpace1Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace1Kin3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSpace1Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace1Kin3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace1Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace1Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace1Kin3.Location = New System.Drawing.Point(380, 982)
        Me.txtSpace1Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace1Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace1Kin3.Name = "txtSpace1Kin3"
        Me.txtSpace1Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace1Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace1Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSpace1Kin3.TabIndex = 117
        Me.txtSpace1Kin3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSpace1Kin3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSpace1Kin3.Value = Nothing
        '
        'txtEntaiKin1_2
        '
        Me.txtEntaiKin1_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaiKin1_2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtEntaiKin1_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin1_2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaiKin1_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin1_2.Location = New System.Drawing.Point(269, 958)
        Me.txtEntaiKin1_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaiKin1_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaiKin1_2.Name = "txtEntaiKin1_2"
        Me.txtEntaiKin1_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtEntaiKin1_2.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaiKin1_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin1_2.TabIndex = 110
        Me.txtEntaiKin1_2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtEntaiKin1_2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtEntaiKin1_2.Value = Nothing
        '
        'txtEntaiKin1_1
        '
        Me.txtEntaiKin1_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaiKin1_1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtEntaiKin1_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin1_1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaiKin1_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin1_1.Location = New System.Drawing.Point(158, 958)
        Me.txtEntaiKin1_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaiKin1_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaiKin1_1.Name = "txtEntaiKin1_1"
        Me.txtEntaiKin1_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtEntaiKin1_1.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaiKin1_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin1_1.TabIndex = 109
        Me.txtEntaiKin1_1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtEntaiKin1_1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtEntaiKin1_1.Value = Nothing
        '
        'txtEntaiKin1_4
        '
        Me.txtEntaiKin1_4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaiKin1_4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtEntaiKin1_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin1_4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin1_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaiKin1_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin1_4.Location = New System.Drawing.Point(491, 958)
        Me.txtEntaiKin1_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaiKin1_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaiKin1_4.Name = "txtEntaiKin1_4"
        Me.txtEntaiKin1_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtEntaiKin1_4.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaiKin1_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin1_4.TabIndex = 112
        Me.txtEntaiKin1_4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtEntaiKin1_4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtEntaiKin1_4.Value = Nothing
        '
        'txtEntaiKin1_5
        '
        Me.txtEntaiKin1_5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaiKin1_5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtEntaiKin1_5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin1_5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin1_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaiKin1_5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin1_5.Location = New System.Drawing.Point(602, 958)
        Me.txtEntaiKin1_5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaiKin1_5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaiKin1_5.Name = "txtEntaiKin1_5"
        Me.txtEntaiKin1_5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtEntaiKin1_5.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaiKin1_5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin1_5.TabIndex = 113
        Me.txtEntaiKin1_5.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtEntaiKin1_5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtEntaiKin1_5.Value = Nothing
        '
        'txtEntaiKin1_3
        '
        Me.txtEntaiKin1_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaiKin1_3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtEntaiKin1_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin1_3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaiKin1_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin1_3.Location = New System.Drawing.Point(380, 958)
        Me.txtEntaiKin1_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaiKin1_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaiKin1_3.Name = "txtEntaiKin1_3"
        Me.txtEntaiKin1_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtEntaiKin1_3.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaiKin1_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin1_3.TabIndex = 111
        Me.txtEntaiKin1_3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtEntaiKin1_3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtEntaiKin1_3.Value = Nothing
    End Sub

End Class
