Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region " Windows フォーム デザイナーで生成されたコード "

    '開発ツールのサポートのために必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使わないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Me.txtJimushoName21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName21.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName21.TabIndex = 90
        Me.txtJimushoName21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTsuki21
        '
        Me.txtTsuki21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki21.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTsuki21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki21.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki21.Location = New System.Drawing.Point(303, 941)
        Me.txtTsuki21.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki21.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki21.Name = "txtTsuki21"
        Me.txtTsuki21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki21.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki21.TabIndex = 92
        Me.txtTsuki21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki21.Value = Nothing
        '
        'txtJugyoshaTotal20
        '
        Me.txtJugyoshaTotal20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJugyoshaTotal20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal20.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal20.Location = New System.Drawing.Point(333, 903)
        Me.txtJugyoshaTotal20.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal20.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal20.Name = "txtJugyoshaTotal20"
        Me.txtJugyoshaTotal20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal20.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal20.TabIndex = 89
        Me.txtJugyoshaTotal20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoshaTotal20.Value = Nothing
        '
        'txtTsuki20
        '
        Me.txtTsuki20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTsuki20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki20.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki20.Location = New System.Drawing.Point(303, 903)
        Me.txtTsuki20.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki20.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki20.Name = "txtTsuki20"
        Me.txtTsuki20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki20.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki20.TabIndex = 88
        Me.txtTsuki20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki20.Value = Nothing
        '
        'txtJimushoName20
        '
        Me.txtJimushoName20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName20.HighlightText = True
        Me.txtJimushoName20.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName20.Location = New System.Drawing.Point(99, 897)
        Me.txtJimushoName20.MaxLength = 24
        Me.txtJimushoName20.Name = "txtJimushoName20"
        Me.txtJimushoName20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName20.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName20.TabIndex = 86
        Me.txtJimushoName20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJugyoshaTotal19
        '
        Me.txtJugyoshaTotal19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal19.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJugyoshaTotal19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal19.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtJugyoshaTotal19.Location = New System.Drawing.Point(333, 865)
        Me.txtJugyoshaTotal19.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal19.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal19.Name = "txtJugyoshaTotal19"
        Me.txtJugyoshaTotal19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal19.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal19.TabIndex = 85
        Me.txtJugyoshaTotal19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoshaTotal19.Value = Nothing
        '
        'txtJimushoName19
        '
        Me.txtJimushoName19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName19.HighlightText = True
        Me.txtJimushoName19.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName19.Location = New System.Drawing.Point(99, 859)
        Me.txtJimushoName19.MaxLength = 24
        Me.txtJimushoName19.Name = "txtJimushoName19"
        Me.txtJimushoName19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName19.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName19.TabIndex = 82
        Me.txtJimushoName19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTsuki19
        '
        Me.txtTsuki19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki19.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTsuki19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki19.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki19.Location = New System.Drawing.Point(303, 865)
        Me.txtTsuki19.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki19.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki19.Name = "txtTsuki19"
        Me.txtTsuki19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki19.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki19.TabIndex = 84
        Me.txtTsuki19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki19.Value = Nothing
        '
        'txtJugyoshaTotal18
        '
        Me.txtJugyoshaTotal18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJugyoshaTotal18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal18.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal18.Location = New System.Drawing.Point(333, 827)
        Me.txtJugyoshaTotal18.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal18.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal18.Name = "txtJugyoshaTotal18"
        Me.txtJugyoshaTotal18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal18.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal18.TabIndex = 81
        Me.txtJugyoshaTotal18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoshaTotal18.Value = Nothing
        '
        'txtJimushoName18
        '
        Me.txtJimushoName18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName18.HighlightText = True
        Me.txtJimushoName18.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName18.Location = New System.Drawing.Point(99, 821)
        Me.txtJimushoName18.MaxLength = 24
        Me.txtJimushoName18.Name = "txtJimushoName18"
        Me.txtJimushoName18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName18.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName18.TabIndex = 78
        Me.txtJimushoName18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTsuki18
        '
        Me.txtTsuki18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTsuki18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki18.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki18.Location = New System.Drawing.Point(303, 827)
        Me.txtTsuki18.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki18.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki18.Name = "txtTsuki18"
        Me.txtTsuki18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki18.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki18.TabIndex = 80
        Me.txtTsuki18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki18.Value = Nothing
        '
        'txtJugyoshaTotal17
        '
        Me.txtJugyoshaTotal17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJugyoshaTotal17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal17.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal17.Location = New System.Drawing.Point(333, 789)
        Me.txtJugyoshaTotal17.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal17.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal17.Name = "txtJugyoshaTotal17"
        Me.txtJugyoshaTotal17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal17.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal17.TabIndex = 77
        Me.txtJugyoshaTotal17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoshaTotal17.Value = Nothing
        '
        'txtTsuki17
        '
        Me.txtTsuki17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTsuki17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki17.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki17.Location = New System.Drawing.Point(303, 789)
        Me.txtTsuki17.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki17.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki17.Name = "txtTsuki17"
        Me.txtTsuki17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki17.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki17.TabIndex = 76
        Me.txtTsuki17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki17.Value = Nothing
        '
        'txtJimushoName17
        '
        Me.txtJimushoName17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName17.HighlightText = True
        Me.txtJimushoName17.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName17.Location = New System.Drawing.Point(99, 783)
        Me.txtJimushoName17.MaxLength = 24
        Me.txtJimushoName17.Name = "txtJimushoName17"
        Me.txtJimushoName17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName17.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName17.TabIndex = 74
        Me.txtJimushoName17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJugyoshaTotal16
        '
        Me.txtJugyoshaTotal16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal16.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJugyoshaTotal16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal16.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal16.Location = New System.Drawing.Point(333, 751)
        Me.txtJugyoshaTotal16.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal16.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal16.Name = "txtJugyoshaTotal16"
        Me.txtJugyoshaTotal16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal16.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal16.TabIndex = 73
        Me.txtJugyoshaTotal16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoshaTotal16.Value = Nothing
        '
        'txtJimushoName16
        '
        Me.txtJimushoName16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName16.HighlightText = True
        Me.txtJimushoName16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName16.Location = New System.Drawing.Point(99, 745)
        Me.txtJimushoName16.MaxLength = 24
        Me.txtJimushoName16.Name = "txtJimushoName16"
        Me.txtJimushoName16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName16.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName16.TabIndex = 70
        Me.txtJimushoName16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTsuki16
        '
        Me.txtTsuki16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki16.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTsuki16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki16.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki16.Location = New System.Drawing.Point(303, 751)
        Me.txtTsuki16.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki16.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki16.Name = "txtTsuki16"
        Me.txtTsuki16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki16.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki16.TabIndex = 72
        Me.txtTsuki16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki16.Value = Nothing
        '
        'txtJugyoshaTotal15
        '
        Me.txtJugyoshaTotal15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal15.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJugyoshaTotal15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal15.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal15.Location = New System.Drawing.Point(333, 713)
        Me.txtJugyoshaTotal15.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal15.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal15.Name = "txtJugyoshaTotal15"
        Me.txtJugyoshaTotal15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal15.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal15.TabIndex = 69
        Me.txtJugyoshaTotal15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoshaTotal15.Value = Nothing
        '
        'txtJimushoName15
        '
        Me.txtJimushoName15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName15.HighlightText = True
        Me.txtJimushoName15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName15.Location = New System.Drawing.Point(99, 707)
        Me.txtJimushoName15.MaxLength = 24
        Me.txtJimushoName15.Name = "txtJimushoName15"
        Me.txtJimushoName15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName15.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName15.TabIndex = 66
        Me.txtJimushoName15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTsuki15
        '
        Me.txtTsuki15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki15.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTsuki15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki15.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki15.Location = New System.Drawing.Point(303, 713)
        Me.txtTsuki15.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki15.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki15.Name = "txtTsuki15"
        Me.txtTsuki15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki15.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki15.TabIndex = 68
    End Sub

#End Region

End Class
