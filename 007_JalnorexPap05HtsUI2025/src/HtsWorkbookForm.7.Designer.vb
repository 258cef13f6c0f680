Partial Public Class frmHtsWB09x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.txtNo40_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo40_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo40_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo40_1.TabIndex = 80
        Me.txtNo40_1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo40_1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo40_1.Value = Nothing
        '
        'txtNo40_2
        '
        Me.txtNo40_2.CalculateValue = 0
        Me.txtNo40_2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo40_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo40_2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo40_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo40_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo40_2.Location = New System.Drawing.Point(389, 802)
        Me.txtNo40_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo40_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo40_2.Name = "txtNo40_2"
        Me.txtNo40_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo40_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo40_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo40_2.TabIndex = 81
        Me.txtNo40_2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo40_2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo40_2.Value = Nothing
        '
        'txtNo40_3
        '
        Me.txtNo40_3.CalculateValue = 0
        Me.txtNo40_3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo40_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo40_3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo40_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo40_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo40_3.Location = New System.Drawing.Point(507, 802)
        Me.txtNo40_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo40_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo40_3.Name = "txtNo40_3"
        Me.txtNo40_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo40_3.Size = New System.Drawing.Size(95, 15)
        Me.txtNo40_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo40_3.TabIndex = 82
        Me.txtNo40_3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo40_3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo40_3.Value = Nothing
        '
        'txtNo40_4
        '
        Me.txtNo40_4.CalculateValue = 0
        Me.txtNo40_4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo40_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo40_4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo40_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo40_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo40_4.Location = New System.Drawing.Point(626, 802)
        Me.txtNo40_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo40_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo40_4.Name = "txtNo40_4"
        Me.txtNo40_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo40_4.Size = New System.Drawing.Size(95, 15)
        Me.txtNo40_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo40_4.TabIndex = 83
        Me.txtNo40_4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo40_4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo40_4.Value = Nothing
        '
        'txtNo41_1
        '
        Me.txtNo41_1.CalculateValue = 0
        Me.txtNo41_1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo41_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo41_1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo41_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo41_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo41_1.Location = New System.Drawing.Point(271, 823)
        Me.txtNo41_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo41_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo41_1.Name = "txtNo41_1"
        Me.txtNo41_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo41_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo41_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo41_1.TabIndex = 85
        Me.txtNo41_1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo41_1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo41_1.Value = Nothing
        '
        'txtNo41_2
        '
        Me.txtNo41_2.CalculateValue = 0
        Me.txtNo41_2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo41_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo41_2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo41_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo41_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo41_2.Location = New System.Drawing.Point(389, 823)
        Me.txtNo41_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo41_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo41_2.Name = "txtNo41_2"
        Me.txtNo41_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo41_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo41_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo41_2.TabIndex = 86
        Me.txtNo41_2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo41_2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo41_2.Value = Nothing
        '
        'txtNo41_3
        '
        Me.txtNo41_3.CalculateValue = 0
        Me.txtNo41_3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo41_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo41_3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo41_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo41_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo41_3.Location = New System.Drawing.Point(507, 823)
        Me.txtNo41_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo41_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo41_3.Name = "txtNo41_3"
        Me.txtNo41_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo41_3.Size = New System.Drawing.Size(95, 15)
        Me.txtNo41_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo41_3.TabIndex = 87
        Me.txtNo41_3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo41_3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo41_3.Value = Nothing
        '
        'txtNo41_4
        '
        Me.txtNo41_4.CalculateValue = 0
        Me.txtNo41_4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo41_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo41_4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo41_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo41_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo41_4.Location = New System.Drawing.Point(626, 823)
        Me.txtNo41_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo41_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo41_4.Name = "txtNo41_4"
        Me.txtNo41_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo41_4.Size = New System.Drawing.Size(95, 15)
        Me.txtNo41_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo41_4.TabIndex = 88
        Me.txtNo41_4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo41_4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo41_4.Value = Nothing
        '
        'txtNo42_1
        '
        Me.txtNo42_1.CalculateValue = 0
        Me.txtNo42_1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo42_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo42_1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo42_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo42_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo42_1.Location = New System.Drawing.Point(271, 844)
        Me.txtNo42_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo42_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo42_1.Name = "txtNo42_1"
        Me.txtNo42_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo42_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo42_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo42_1.TabIndex = 90
        Me.txtNo42_1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo42_1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo42_1.Value = Nothing
        '
        'txtNo42_2
        '
        Me.txtNo42_2.CalculateValue = 0
        Me.txtNo42_2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo42_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo42_2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo42_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo42_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo42_2.Location = New System.Drawing.Point(389, 844)
        Me.txtNo42_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo42_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo42_2.Name = "txtNo42_2"
        Me.txtNo42_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo42_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo42_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo42_2.TabIndex = 91
        Me.txtNo42_2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo42_2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo42_2.Value = Nothing
        '
        'txtNo42_3
        '
        Me.txtNo42_3.CalculateValue = 0
        Me.txtNo42_3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo42_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo42_3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo42_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo42_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo42_3.Location = New System.Drawing.Point(507, 844)
        Me.txtNo42_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo42_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo42_3.Name = "txtNo42_3"
        Me.txtNo42_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo42_3.Size = New System.Drawing.Size(95, 15)
        Me.txtNo42_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo42_3.TabIndex = 92
        Me.txtNo42_3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo42_3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo42_3.Value = Nothing
        '
        'txtNo42_4
        '
        Me.txtNo42_4.CalculateValue = 0
        Me.txtNo42_4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo42_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo42_4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo42_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo42_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo42_4.Location = New System.Drawing.Point(626, 844)
        Me.txtNo42_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo42_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo42_4.Name = "txtNo42_4"
        Me.txtNo42_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo42_4.Size = New System.Drawing.Size(95, 15)
        Me.txtNo42_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo42_4.TabIndex = 93
        Me.txtNo42_4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo42_4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo42_4.Value = Nothing
        '
        'txtNo43_1
        '
        Me.txtNo43_1.CalculateValue = 0
        Me.txtNo43_1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo43_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo43_1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo43_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo43_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo43_1.Location = New System.Drawing.Point(271, 865)
        Me.txtNo43_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo43_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo43_1.Name = "txtNo43_1"
        Me.txtNo43_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo43_1.Size = New System.Drawing.Size(95, 15)
        Me.txtNo43_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo43_1.TabIndex = 94
        Me.txtNo43_1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo43_1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo43_1.Value = Nothing
        '
        'txtNo43_2
        '
        Me.txtNo43_2.CalculateValue = 0
        Me.txtNo43_2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo43_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo43_2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo43_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo43_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo43_2.Location = New System.Drawing.Point(389, 865)
        Me.txtNo43_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo43_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo43_2.Name = "txtNo43_2"
        Me.txtNo43_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo43_2.Size = New System.Drawing.Size(95, 15)
        Me.txtNo43_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo43_2.TabIndex = 95
        Me.txtNo43_2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo43_2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo43_2.Value = Nothing
        '
        'txtNo43_3
        '
        Me.txtNo43_3.CalculateValue = 0
        Me.txtNo43_3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo43_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo43_3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo43_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo43_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo43_3.Location = New System.Drawing.Point(507, 865)
        Me.txtNo43_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo43_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo43_3.Name = "txtNo43_3"
        Me.txtNo43_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo43_3.Size = New System.Drawing.Size(95, 15)
        Me.txtNo43_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo43_3.TabIndex = 96
        Me.txtNo43_3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo43_3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo43_3.Value = Nothing
        '
        'txtNo43_4
        '
        Me.txtNo43_4.CalculateValue = 0
        Me.txtNo43_4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo43_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo43_4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo43_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo43_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo43_4.Location = New System.Drawing.Point(626, 865)
        Me.txtNo43_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo43_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo43_4.Name = "txtNo43_4"
        Me.txtNo43_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo43_4.Size = New System.Drawing.Size(95, 15)
        Me.txtNo43_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo43_4.TabIndex = 97
        Me.txtNo43_4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo43_4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo43_4.Value = Nothing
        '
        'txtNo44_1
        '
        Me.txtNo44_1.CalculateValue = 0
        Me.txtNo44_1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo44_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo44_1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo44_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo44_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo44_1.Location = New System.Drawing.Point(271, 886)
        Me.txtNo44_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo44_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo44_1.Name = "txtNo44_1"
    End Sub
End Class
