Partial Public Class frmHtsWB09x02
    Inherits frmHtsTreePageBase3

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'txtNo36_1
        '
        Me.txtNo36_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo36_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo36_1.Name = "txtNo36_1"
        Me.txtNo36_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo36_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo36_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo36_1.TabIndex = 62
        Me.txtNo36_1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo36_1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo36_1.Value = Nothing
        '
        'txtNo36_2
        '
        Me.txtNo36_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo36_2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo36_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo36_2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo36_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo36_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo36_2.Location = New System.Drawing.Point(389, 685)
        Me.txtNo36_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo36_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo36_2.Name = "txtNo36_2"
        Me.txtNo36_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo36_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo36_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo36_2.TabIndex = 63
        Me.txtNo36_2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo36_2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo36_2.Value = Nothing
        '
        'txtNo36_3
        '
        Me.txtNo36_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo36_3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo36_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo36_3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo36_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo36_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo36_3.Location = New System.Drawing.Point(507, 685)
        Me.txtNo36_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo36_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo36_3.Name = "txtNo36_3"
        Me.txtNo36_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo36_3.Size = New System.Drawing.Size(95, 15)
        Me.txtNo36_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo36_3.TabIndex = 64
        Me.txtNo36_3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo36_3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo36_3.Value = Nothing
        '
        'txtNo36_4
        '
        Me.txtNo36_4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo36_4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo36_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo36_4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo36_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo36_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo36_4.Location = New System.Drawing.Point(626, 685)
        Me.txtNo36_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo36_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo36_4.Name = "txtNo36_4"
        Me.txtNo36_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo36_4.Size = New System.Drawing.Size(95, 15)
        Me.txtNo36_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo36_4.TabIndex = 65
        Me.txtNo36_4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo36_4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo36_4.Value = Nothing
        '
        'txtNo37_1
        '
        Me.txtNo37_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo37_1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo37_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo37_1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo37_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo37_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo37_1.Location = New System.Drawing.Point(271, 704)
        Me.txtNo37_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo37_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo37_1.Name = "txtNo37_1"
        Me.txtNo37_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo37_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo37_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo37_1.TabIndex = 66
        Me.txtNo37_1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo37_1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo37_1.Value = Nothing
        '
        'txtNo37_2
        '
        Me.txtNo37_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo37_2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo37_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo37_2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo37_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo37_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo37_2.Location = New System.Drawing.Point(389, 704)
        Me.txtNo37_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo37_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo37_2.Name = "txtNo37_2"
        Me.txtNo37_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo37_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo37_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo37_2.TabIndex = 67
        Me.txtNo37_2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo37_2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo37_2.Value = Nothing
        '
        'txtNo37_3
        '
        Me.txtNo37_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo37_3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo37_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo37_3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo37_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo37_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo37_3.Location = New System.Drawing.Point(507, 704)
        Me.txtNo37_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo37_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo37_3.Name = "txtNo37_3"
        Me.txtNo37_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo37_3.Size = New System.Drawing.Size(95, 15)
        Me.txtNo37_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo37_3.TabIndex = 68
        Me.txtNo37_3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo37_3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo37_3.Value = Nothing
        '
        'txtNo37_4
        '
        Me.txtNo37_4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo37_4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo37_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo37_4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo37_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo37_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo37_4.Location = New System.Drawing.Point(626, 704)
        Me.txtNo37_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo37_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo37_4.Name = "txtNo37_4"
        Me.txtNo37_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo37_4.Size = New System.Drawing.Size(95, 15)
        Me.txtNo37_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo37_4.TabIndex = 69
        Me.txtNo37_4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo37_4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo37_4.Value = Nothing
        '
        'txtNo38_1
        '
        Me.txtNo38_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo38_1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo38_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo38_1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo38_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo38_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo38_1.Location = New System.Drawing.Point(271, 725)
        Me.txtNo38_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo38_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo38_1.Name = "txtNo38_1"
        Me.txtNo38_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo38_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo38_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo38_1.TabIndex = 70
        Me.txtNo38_1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo38_1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo38_1.Value = Nothing
        '
        'txtNo38_2
        '
        Me.txtNo38_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo38_2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo38_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo38_2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo38_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo38_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo38_2.Location = New System.Drawing.Point(389, 725)
        Me.txtNo38_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo38_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo38_2.Name = "txtNo38_2"
        Me.txtNo38_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo38_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo38_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo38_2.TabIndex = 71
        Me.txtNo38_2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo38_2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo38_2.Value = Nothing
        '
        'txtNo38_3
        '
        Me.txtNo38_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo38_3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo38_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo38_3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo38_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo38_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo38_3.Location = New System.Drawing.Point(507, 725)
        Me.txtNo38_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo38_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo38_3.Name = "txtNo38_3"
        Me.txtNo38_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo38_3.Size = New System.Drawing.Size(95, 15)
        Me.txtNo38_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo38_3.TabIndex = 72
        Me.txtNo38_3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo38_3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo38_3.Value = Nothing
        '
        'txtNo38_4
        '
        Me.txtNo38_4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo38_4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo38_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo38_4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo38_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo38_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo38_4.Location = New System.Drawing.Point(626, 725)
        Me.txtNo38_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo38_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo38_4.Name = "txtNo38_4"
        Me.txtNo38_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo38_4.Size = New System.Drawing.Size(95, 15)
        Me.txtNo38_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo38_4.TabIndex = 73
        Me.txtNo38_4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo38_4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo38_4.Value = Nothing
        '
        'txtNo39_1
        '
        Me.txtNo39_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo39_1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo39_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo39_1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo39_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo39_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo39_1.Location = New System.Drawing.Point(271, 781)
        Me.txtNo39_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo39_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo39_1.Name = "txtNo39_1"
        Me.txtNo39_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo39_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo39_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo39_1.TabIndex = 75
        Me.txtNo39_1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo39_1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo39_1.Value = Nothing
        '
        'txtNo39_2
        '
        Me.txtNo39_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo39_2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo39_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo39_2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo39_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo39_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo39_2.Location = New System.Drawing.Point(389, 781)
        Me.txtNo39_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo39_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo39_2.Name = "txtNo39_2"
        Me.txtNo39_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo39_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo39_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo39_2.TabIndex = 76
        Me.txtNo39_2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo39_2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo39_2.Value = Nothing
        '
        'txtNo39_3
        '
        Me.txtNo39_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo39_3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo39_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo39_3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo39_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo39_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo39_3.Location = New System.Drawing.Point(507, 781)
        Me.txtNo39_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo39_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo39_3.Name = "txtNo39_3"
        Me.txtNo39_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo39_3.Size = New System.Drawing.Size(95, 15)
        Me.txtNo39_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo39_3.TabIndex = 77
        Me.txtNo39_3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo39_3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo39_3.Value = Nothing
        '
        'txtNo39_4
        '
        Me.txtNo39_4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo39_4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo39_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo39_4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo39_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo39_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo39_4.Location = New System.Drawing.Point(626, 781)
        Me.txtNo39_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo39_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo39_4.Name = "txtNo39_4"
        Me.txtNo39_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo39_4.Size = New System.Drawing.Size(95, 15)
        Me.txtNo39_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo39_4.TabIndex = 78
        Me.txtNo39_4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo39_4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo39_4.Value = Nothing
        '
        'txtNo40_1
        '
        Me.txtNo40_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo40_1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo40_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo40_1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo40_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo40_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo40_1.Location = New System.Drawing.Point(271, 802)
        Me.txtNo40_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo40_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo40_1.Name = "txtNo40_1"
    End Sub
End Class
