Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    '''<summary>
    ''' デザイナー サポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart6()
        '
        'txtTsuki15
        '
        Me.txtTsuki15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTsuki15.Value = Nothing
        '
        'txtJugyoshaTotal14
        '
        Me.txtJugyoshaTotal14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal14.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJugyoshaTotal14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal14.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal14.Location = New System.Drawing.Point(333, 675)
        Me.txtJugyoshaTotal14.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal14.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal14.Name = "txtJugyoshaTotal14"
        Me.txtJugyoshaTotal14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal14.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal14.TabIndex = 65
        Me.txtJugyoshaTotal14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJugyoshaTotal14.Value = Nothing
        '
        'txtTsuki14
        '
        Me.txtTsuki14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki14.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTsuki14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki14.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki14.Location = New System.Drawing.Point(303, 675)
        Me.txtTsuki14.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki14.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki14.Name = "txtTsuki14"
        Me.txtTsuki14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki14.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki14.TabIndex = 64
        Me.txtTsuki14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTsuki14.Value = Nothing
        '
        'txtJimushoName14
        '
        Me.txtJimushoName14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName14.HighlightText = True
        Me.txtJimushoName14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName14.Location = New System.Drawing.Point(99, 669)
        Me.txtJimushoName14.MaxLength = 24
        Me.txtJimushoName14.Name = "txtJimushoName14"
        Me.txtJimushoName14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName14.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName14.TabIndex = 62
        Me.txtJimushoName14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtJugyoshaTotal13
        '
        Me.txtJugyoshaTotal13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal13.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJugyoshaTotal13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal13.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal13.Location = New System.Drawing.Point(333, 637)
        Me.txtJugyoshaTotal13.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal13.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal13.Name = "txtJugyoshaTotal13"
        Me.txtJugyoshaTotal13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal13.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal13.TabIndex = 61
        Me.txtJugyoshaTotal13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJugyoshaTotal13.Value = Nothing
        '
        'txtJimushoName13
        '
        Me.txtJimushoName13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName13.HighlightText = True
        Me.txtJimushoName13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName13.Location = New System.Drawing.Point(99, 631)
        Me.txtJimushoName13.MaxLength = 24
        Me.txtJimushoName13.Name = "txtJimushoName13"
        Me.txtJimushoName13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName13.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName13.TabIndex = 58
        Me.txtJimushoName13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtTsuki13
        '
        Me.txtTsuki13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki13.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTsuki13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki13.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki13.Location = New System.Drawing.Point(303, 637)
        Me.txtTsuki13.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki13.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki13.Name = "txtTsuki13"
        Me.txtTsuki13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki13.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki13.TabIndex = 60
        Me.txtTsuki13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTsuki13.Value = Nothing
        '
        'txtJugyoshaTotal12
        '
        Me.txtJugyoshaTotal12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal12.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJugyoshaTotal12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal12.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal12.Location = New System.Drawing.Point(333, 599)
        Me.txtJugyoshaTotal12.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal12.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal12.Name = "txtJugyoshaTotal12"
        Me.txtJugyoshaTotal12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal12.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal12.TabIndex = 57
        Me.txtJugyoshaTotal12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJugyoshaTotal12.Value = Nothing
        '
        'txtTsuki12
        '
        Me.txtTsuki12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki12.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTsuki12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki12.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki12.Location = New System.Drawing.Point(303, 599)
        Me.txtTsuki12.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki12.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki12.Name = "txtTsuki12"
        Me.txtTsuki12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki12.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki12.TabIndex = 56
        Me.txtTsuki12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTsuki12.Value = Nothing
        '
        'txtJimushoName12
        '
        Me.txtJimushoName12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName12.HighlightText = True
        Me.txtJimushoName12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName12.Location = New System.Drawing.Point(99, 593)
        Me.txtJimushoName12.MaxLength = 24
        Me.txtJimushoName12.Name = "txtJimushoName12"
        Me.txtJimushoName12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName12.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName12.TabIndex = 54
        Me.txtJimushoName12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtJugyoshaTotal11
        '
        Me.txtJugyoshaTotal11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal11.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJugyoshaTotal11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal11.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal11.Location = New System.Drawing.Point(333, 561)
        Me.txtJugyoshaTotal11.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal11.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal11.Name = "txtJugyoshaTotal11"
        Me.txtJugyoshaTotal11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal11.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal11.TabIndex = 53
        Me.txtJugyoshaTotal11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJugyoshaTotal11.Value = Nothing
        '
        'txtJimushoName11
        '
        Me.txtJimushoName11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName11.HighlightText = True
        Me.txtJimushoName11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName11.Location = New System.Drawing.Point(99, 555)
        Me.txtJimushoName11.MaxLength = 24
        Me.txtJimushoName11.Name = "txtJimushoName11"
        Me.txtJimushoName11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName11.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName11.TabIndex = 50
        Me.txtJimushoName11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtTsuki11
        '
        Me.txtTsuki11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki11.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTsuki11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki11.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki11.Location = New System.Drawing.Point(303, 561)
        Me.txtTsuki11.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki11.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki11.Name = "txtTsuki11"
        Me.txtTsuki11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki11.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki11.TabIndex = 52
        Me.txtTsuki11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTsuki11.Value = Nothing
        '
        'txtJugyoshaTotal10
        '
        Me.txtJugyoshaTotal10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJugyoshaTotal10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal10.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal10.Location = New System.Drawing.Point(333, 523)
        Me.txtJugyoshaTotal10.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal10.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal10.Name = "txtJugyoshaTotal10"
        Me.txtJugyoshaTotal10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal10.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal10.TabIndex = 49
        Me.txtJugyoshaTotal10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJugyoshaTotal10.Value = Nothing
        '
        'txtJimushoName10
        '
        Me.txtJimushoName10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName10.HighlightText = True
        Me.txtJimushoName10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName10.Location = New System.Drawing.Point(99, 517)
        Me.txtJimushoName10.MaxLength = 24
        Me.txtJimushoName10.Name = "txtJimushoName10"
        Me.txtJimushoName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName10.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName10.TabIndex = 46
        Me.txtJimushoName10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtTsuki10
        '
        Me.txtTsuki10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTsuki10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki10.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki10.Location = New System.Drawing.Point(303, 523)
        Me.txtTsuki10.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki10.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki10.Name = "txtTsuki10"
        Me.txtTsuki10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki10.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki10.TabIndex = 48
        Me.txtTsuki10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTsuki10.Value = Nothing
        '
        'txtJugyoshaTotal09
        '
        Me.txtJugyoshaTotal09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal09.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJugyoshaTotal09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal09.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal09.Location = New System.Drawing.Point(333, 485)
        Me.txtJugyoshaTotal09.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal09.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal09.Name = "txtJugyoshaTotal09"
        Me.txtJugyoshaTotal09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal09.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal09.TabIndex = 45
        Me.txtJugyoshaTotal09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJugyoshaTotal09.Value = Nothing
        '
        'txtTsuki09
        '
        Me.txtTsuki09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki09.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTsuki09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki09.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki09.Location = New System.Drawing.Point(303, 485)
        Me.txtTsuki09.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki09.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki09.Name = "txtTsuki09"
        Me.txtTsuki09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTsuki09.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki09.TabIndex = 44
        Me.txtTsuki09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTsuki09.Value = Nothing
        '
        'txtJimushoName09
        '
        Me.txtJimushoName09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName09.HighlightText = True
        Me.txtJimushoName09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName09.Location = New System.Drawing.Point(99, 479)
        Me.txtJimushoName09.MaxLength = 24
        Me.txtJimushoName09.Name = "txtJimushoName09"
        Me.txtJimushoName09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoName09.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName09.TabIndex = 42
        Me.txtJimushoName09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtJugyoshaTotal08
        '
        Me.txtJugyoshaTotal08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal08.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJugyoshaTotal08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal08.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal08.Location = New System.Drawing.Point(333, 447)
        Me.txtJugyoshaTotal08.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal08.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal08.Name = "txtJugyoshaTotal08"
        Me.txtJugyoshaTotal08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaTotal08.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal08.TabIndex = 41
        Me.txtJugyoshaTotal08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJugyoshaTotal08.Value = Nothing
        '
        'txtJimushoName08
        '
        Me.txtJimushoName08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)

    End Sub

End Class
