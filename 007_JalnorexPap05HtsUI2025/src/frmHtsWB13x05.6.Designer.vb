Partial Public Class frmHtsWB13x05
    Inherits frmHtsTreePageBase3

    ' メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    ' 変更するには、Windows フォーム デザイナーを使用してください。  
    ' コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'txtM2_No25
        '
        Me.txtM2_No25.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No25.Location = New System.Drawing.Point(377, 696)
        Me.txtM2_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No25.Name = "txtM2_No25"
        Me.txtM2_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No25.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No25.TabIndex = 58
        Me.txtM2_No25.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No25.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No25.Value = Nothing
        '
        'txtM1_No25
        '
        Me.txtM1_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No25.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No25.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No25.Location = New System.Drawing.Point(286, 696)
        Me.txtM1_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No25.Name = "txtM1_No25"
        Me.txtM1_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No25.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No25.TabIndex = 26
        Me.txtM1_No25.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No25.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No25.Value = Nothing
        '
        'txtM5_No26
        '
        Me.txtM5_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No26.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM5_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No26.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No26.Location = New System.Drawing.Point(651, 717)
        Me.txtM5_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No26.Name = "txtM5_No26"
        Me.txtM5_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM5_No26.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No26.TabIndex = 141
        Me.txtM5_No26.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM5_No26.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM5_No26.Value = Nothing
        '
        'txtM4_No26
        '
        Me.txtM4_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No26.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM4_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No26.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No26.Location = New System.Drawing.Point(560, 717)
        Me.txtM4_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No26.Name = "txtM4_No26"
        Me.txtM4_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No26.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No26.TabIndex = 121
        Me.txtM4_No26.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM4_No26.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM4_No26.Value = Nothing
        '
        'txtM3_No26
        '
        Me.txtM3_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No26.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No26.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No26.Location = New System.Drawing.Point(469, 717)
        Me.txtM3_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No26.Name = "txtM3_No26"
        Me.txtM3_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No26.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No26.TabIndex = 90
        Me.txtM3_No26.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No26.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No26.Value = Nothing
        '
        'txtM2_No26
        '
        Me.txtM2_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No26.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No26.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No26.Location = New System.Drawing.Point(377, 717)
        Me.txtM2_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No26.Name = "txtM2_No26"
        Me.txtM2_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No26.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No26.TabIndex = 59
        Me.txtM2_No26.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No26.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No26.Value = Nothing
        '
        'txtM1_No26
        '
        Me.txtM1_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No26.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No26.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No26.Location = New System.Drawing.Point(286, 717)
        Me.txtM1_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No26.Name = "txtM1_No26"
        Me.txtM1_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No26.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No26.TabIndex = 27
        Me.txtM1_No26.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No26.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No26.Value = Nothing
        '
        'txtM5_No27
        '
        Me.txtM5_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No27.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM5_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No27.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No27.Location = New System.Drawing.Point(651, 739)
        Me.txtM5_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No27.Name = "txtM5_No27"
        Me.txtM5_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM5_No27.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No27.TabIndex = 142
        Me.txtM5_No27.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM5_No27.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM5_No27.Value = Nothing
        '
        'txtM4_No27
        '
        Me.txtM4_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No27.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM4_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No27.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No27.Location = New System.Drawing.Point(560, 739)
        Me.txtM4_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No27.Name = "txtM4_No27"
        Me.txtM4_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No27.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No27.TabIndex = 122
        Me.txtM4_No27.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM4_No27.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM4_No27.Value = Nothing
        '
        'txtM3_No27
        '
        Me.txtM3_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No27.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No27.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No27.Location = New System.Drawing.Point(469, 739)
        Me.txtM3_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No27.Name = "txtM3_No27"
        Me.txtM3_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No27.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No27.TabIndex = 91
        Me.txtM3_No27.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No27.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No27.Value = Nothing
        '
        'txtM2_No27
        '
        Me.txtM2_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No27.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No27.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No27.Location = New System.Drawing.Point(377, 739)
        Me.txtM2_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No27.Name = "txtM2_No27"
        Me.txtM2_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No27.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No27.TabIndex = 60
        Me.txtM2_No27.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No27.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No27.Value = Nothing
        '
        'txtM1_No27
        '
        Me.txtM1_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No27.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No27.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM1_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No27.Location = New System.Drawing.Point(286, 739)
        Me.txtM1_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM1_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM1_No27.Name = "txtM1_No27"
        Me.txtM1_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM1_No27.Size = New System.Drawing.Size(80, 15)
        Me.txtM1_No27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No27.TabIndex = 28
        Me.txtM1_No27.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM1_No27.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM1_No27.Value = Nothing
        '
        'txtM5_No28
        '
        Me.txtM5_No28.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM5_No28.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM5_No28.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No28.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No28.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM5_No28.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM5_No28.Location = New System.Drawing.Point(651, 765)
        Me.txtM5_No28.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM5_No28.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM5_No28.Name = "txtM5_No28"
        Me.txtM5_No28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM5_No28.Size = New System.Drawing.Size(80, 15)
        Me.txtM5_No28.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM5_No28.TabIndex = 143
        Me.txtM5_No28.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM5_No28.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM5_No28.Value = Nothing
        '
        'txtM4_No28
        '
        Me.txtM4_No28.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No28.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM4_No28.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No28.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No28.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No28.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM4_No28.Location = New System.Drawing.Point(560, 765)
        Me.txtM4_No28.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM4_No28.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM4_No28.Name = "txtM4_No28"
        Me.txtM4_No28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM4_No28.Size = New System.Drawing.Size(80, 15)
        Me.txtM4_No28.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No28.TabIndex = 123
        Me.txtM4_No28.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM4_No28.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM4_No28.Value = Nothing
        '
        'txtM3_No28
        '
        Me.txtM3_No28.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No28.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM3_No28.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No28.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No28.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No28.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM3_No28.Location = New System.Drawing.Point(469, 765)
        Me.txtM3_No28.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM3_No28.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM3_No28.Name = "txtM3_No28"
        Me.txtM3_No28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM3_No28.Size = New System.Drawing.Size(80, 15)
        Me.txtM3_No28.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No28.TabIndex = 92
        Me.txtM3_No28.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM3_No28.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM3_No28.Value = Nothing
        '
        'txtM2_No28
        '
        Me.txtM2_No28.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No28.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM2_No28.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No28.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No28.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No28.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM2_No28.Location = New System.Drawing.Point(377, 765)
        Me.txtM2_No28.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM2_No28.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM2_No28.Name = "txtM2_No28"
        Me.txtM2_No28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM2_No28.Size = New System.Drawing.Size(80, 15)
        Me.txtM2_No28.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No28.TabIndex = 61
        Me.txtM2_No28.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtM2_No28.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtM2_No28.Value = Nothing
        '
        'txtM1_No28
        '
        Me.txtM1_No28.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM1_No28.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtM1_No28.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM1_No28.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtM1_No28.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
