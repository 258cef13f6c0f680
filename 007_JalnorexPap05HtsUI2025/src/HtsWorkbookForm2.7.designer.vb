Partial Public Class frmHtsWB12x13
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.txtM22_No33.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM22_No33.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM22_No33.Name = "txtM22_No33"
        Me.txtM22_No33.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM22_No33.Size = New System.Drawing.Size(93, 14)
        Me.txtM22_No33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM22_No33.TabIndex = 93
        Me.txtM22_No33.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM22_No33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM22_No33.Value = Nothing
        '
        'txtM11_No33
        '
        Me.txtM11_No33.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM11_No33.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtM11_No33.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM11_No33.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM11_No33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM11_No33.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM11_No33.Location = New System.Drawing.Point(369, 843)
        Me.txtM11_No33.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM11_No33.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM11_No33.Name = "txtM11_No33"
        Me.txtM11_No33.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM11_No33.Size = New System.Drawing.Size(93, 14)
        Me.txtM11_No33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM11_No33.TabIndex = 84
        Me.txtM11_No33.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM11_No33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM11_No33.Value = Nothing
        '
        'txtKei_No34
        '
        Me.txtKei_No34.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No34.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtKei_No34.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No34.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No34.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No34.Location = New System.Drawing.Point(656, 866)
        Me.txtKei_No34.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No34.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No34.Name = "txtKei_No34"
        Me.txtKei_No34.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKei_No34.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No34.TabIndex = 110
        Me.txtKei_No34.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei_No34.Value = Nothing
        '
        'txtKei_No35
        '
        Me.txtKei_No35.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No35.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtKei_No35.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No35.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No35.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No35.Location = New System.Drawing.Point(656, 889)
        Me.txtKei_No35.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No35.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No35.Name = "txtKei_No35"
        Me.txtKei_No35.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKei_No35.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No35.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No35.TabIndex = 111
        Me.txtKei_No35.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No35.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei_No35.Value = Nothing
        '
        'txtKei_No36
        '
        Me.txtKei_No36.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No36.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtKei_No36.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No36.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No36.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No36.Location = New System.Drawing.Point(656, 912)
        Me.txtKei_No36.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No36.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No36.Name = "txtKei_No36"
        Me.txtKei_No36.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKei_No36.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No36.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No36.TabIndex = 112
        Me.txtKei_No36.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No36.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei_No36.Value = Nothing
        '
        'txtKei_No37
        '
        Me.txtKei_No37.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No37.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtKei_No37.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No37.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No37.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No37.Location = New System.Drawing.Point(656, 935)
        Me.txtKei_No37.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No37.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No37.Name = "txtKei_No37"
        Me.txtKei_No37.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKei_No37.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No37.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No37.TabIndex = 113
        Me.txtKei_No37.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No37.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei_No37.Value = Nothing
        '
        'txtKei_No38
        '
        Me.txtKei_No38.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No38.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtKei_No38.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No38.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No38.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No38.Location = New System.Drawing.Point(656, 958)
        Me.txtKei_No38.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No38.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No38.Name = "txtKei_No38"
        Me.txtKei_No38.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKei_No38.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No38.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No38.TabIndex = 114
        Me.txtKei_No38.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No38.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei_No38.Value = Nothing
        '
        'txtKei_No39
        '
        Me.txtKei_No39.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No39.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtKei_No39.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No39.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No39.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No39.Location = New System.Drawing.Point(656, 986)
        Me.txtKei_No39.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No39.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No39.Name = "txtKei_No39"
        Me.txtKei_No39.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKei_No39.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No39.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No39.TabIndex = 115
        Me.txtKei_No39.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No39.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei_No39.Value = Nothing
        '
        'txtM33_No39
        '
        Me.txtM33_No39.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM33_No39.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtM33_No39.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No39.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM33_No39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM33_No39.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No39.Location = New System.Drawing.Point(560, 986)
        Me.txtM33_No39.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM33_No39.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM33_No39.Name = "txtM33_No39"
        Me.txtM33_No39.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM33_No39.Size = New System.Drawing.Size(93, 14)
        Me.txtM33_No39.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM33_No39.TabIndex = 103
        Me.txtM33_No39.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM33_No39.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM33_No39.Value = Nothing
        '
        'txtM22_No39
        '
        Me.txtM22_No39.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM22_No39.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtM22_No39.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No39.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM22_No39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM22_No39.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No39.Location = New System.Drawing.Point(464, 986)
        Me.txtM22_No39.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM22_No39.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM22_No39.Name = "txtM22_No39"
        Me.txtM22_No39.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM22_No39.Size = New System.Drawing.Size(93, 14)
        Me.txtM22_No39.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM22_No39.TabIndex = 94
        Me.txtM22_No39.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM22_No39.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM22_No39.Value = Nothing
        '
        'txtM11_No39
        '
        Me.txtM11_No39.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM11_No39.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtM11_No39.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM11_No39.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM11_No39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM11_No39.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM11_No39.Location = New System.Drawing.Point(369, 986)
        Me.txtM11_No39.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM11_No39.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM11_No39.Name = "txtM11_No39"
        Me.txtM11_No39.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM11_No39.Size = New System.Drawing.Size(93, 14)
        Me.txtM11_No39.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM11_No39.TabIndex = 85
        Me.txtM11_No39.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM11_No39.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM11_No39.Value = Nothing
        '
        'txtM33_No41
        '
        Me.txtM33_No41.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM33_No41.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtM33_No41.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No41.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM33_No41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM33_No41.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No41.Location = New System.Drawing.Point(560, 1026)
        Me.txtM33_No41.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM33_No41.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM33_No41.Name = "txtM33_No41"
        Me.txtM33_No41.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM33_No41.Size = New System.Drawing.Size(93, 14)
        Me.txtM33_No41.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM33_No41.TabIndex = 104
        Me.txtM33_No41.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM33_No41.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM33_No41.Value = Nothing
        '
        'txtM22_No41
        '
        Me.txtM22_No41.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM22_No41.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtM22_No41.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No41.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM22_No41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM22_No41.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No41.Location = New System.Drawing.Point(464, 1026)
        Me.txtM22_No41.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM22_No41.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM22_No41.Name = "txtM22_No41"
        Me.txtM22_No41.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM22_No41.Size = New System.Drawing.Size(93, 14)
        Me.txtM22_No41.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM22_No41.TabIndex = 95
        Me.txtM22_No41.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM22_No41.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM22_No41.Value = Nothing
        '
        'txtM11_No41
        '
        Me.txtM11_No41.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM11_No41.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtM11_No41.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM11_No41.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM11_No41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM11_No41.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM11_No41.Location = New System.Drawing.Point(369, 1026)
        Me.txtM11_No41.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM11_No41.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM11_No41.Name = "txtM11_No41"
        Me.txtM11_No41.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM11_No41.Size = New System.Drawing.Size(93, 14)
        Me.txtM11_No41.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM11_No41.TabIndex = 86
        Me.txtM11_No41.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM11_No41.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM11_No41.Value = Nothing
        '
        'txtKei_No42
        '
        Me.txtKei_No42.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No42.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtKei_No42.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No42.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No42.Location = New System.Drawing.Point(656, 1058)
        Me.txtKei_No42.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No42.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No42.Name = "txtKei_No42"
        Me.txtKei_No42.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKei_No42.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No42.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKei_No42.TabIndex = 117
        Me.txtKei_No42.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No42.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKei_No42.Value = Nothing
        '
        'txtM33_No42
        '
        Me.txtM33_No42.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM33_No42.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtM33_No42.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM33_No42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM33_No42.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM33_No42.Location = New System.Drawing.Point(560, 1058)
        Me.txtM33_No42.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM33_No42.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM33_No42.Name = "txtM33_No42"
        Me.txtM33_No42.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtM33_No42.Size = New System.Drawing.Size(93, 14)
        Me.txtM33_No42.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM33_No42.TabIndex = 105
        Me.txtM33_No42.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM33_No42.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtM33_No42.Value = Nothing
        '
        'txtM22_No42
        '
        Me.txtM22_No42.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM22_No42.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtM22_No42.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtM22_No42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM22_No42.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM22_No42.Location = New System.Drawing.Point(464, 1058)
        Me.txtM22_No42.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM22_No42.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM22_No42.Name = "txtM22_No42"
    End Sub

End Class
