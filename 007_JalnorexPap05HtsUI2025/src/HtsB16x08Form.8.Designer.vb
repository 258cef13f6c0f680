Partial Public Class frmHtsB16x08
    Inherits frmHtsTreePageBase

    '''<summary>
    '''コンポーネント デザイナーのサポートに必要なメソッドです。 このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'txtZenkiShokyakuGaku1
        '
        Me.txtZenkiShokyakuGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZenkiShokyakuGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShokyakuGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuGaku1.Location = New System.Drawing.Point(164, 760)
        Me.txtZenkiShokyakuGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiShokyakuGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiShokyakuGaku1.Name = "txtZenkiShokyakuGaku1"
        Me.txtZenkiShokyakuGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtZenkiShokyakuGaku1.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiShokyakuGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuGaku1.TabIndex = 12
        Me.txtZenkiShokyakuGaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiShokyakuGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenkiShokyakuGaku1.Value = Nothing
        '
        'txtZenkiShokyakuTuki6
        '
        Me.txtZenkiShokyakuTuki6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuTuki6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZenkiShokyakuTuki6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuTuki6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuTuki6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShokyakuTuki6.Format = New GrapeCity.Win.Input.NumberFormat("###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuTuki6.Location = New System.Drawing.Point(719, 792)
        Me.txtZenkiShokyakuTuki6.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtZenkiShokyakuTuki6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuTuki6.Name = "txtZenkiShokyakuTuki6"
        Me.txtZenkiShokyakuTuki6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtZenkiShokyakuTuki6.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiShokyakuTuki6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuTuki6.TabIndex = 76
        Me.txtZenkiShokyakuTuki6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiShokyakuTuki6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenkiShokyakuTuki6.Value = Nothing
        '
        'txtZenkiShokyakuTuki5
        '
        Me.txtZenkiShokyakuTuki5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuTuki5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZenkiShokyakuTuki5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuTuki5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuTuki5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShokyakuTuki5.Format = New GrapeCity.Win.Input.NumberFormat("###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuTuki5.Location = New System.Drawing.Point(608, 792)
        Me.txtZenkiShokyakuTuki5.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtZenkiShokyakuTuki5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuTuki5.Name = "txtZenkiShokyakuTuki5"
        Me.txtZenkiShokyakuTuki5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtZenkiShokyakuTuki5.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiShokyakuTuki5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuTuki5.TabIndex = 65
        Me.txtZenkiShokyakuTuki5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiShokyakuTuki5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenkiShokyakuTuki5.Value = Nothing
        '
        'txtZenkiShokyakuTuki4
        '
        Me.txtZenkiShokyakuTuki4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuTuki4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZenkiShokyakuTuki4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuTuki4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuTuki4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShokyakuTuki4.Format = New GrapeCity.Win.Input.NumberFormat("###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuTuki4.Location = New System.Drawing.Point(497, 792)
        Me.txtZenkiShokyakuTuki4.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtZenkiShokyakuTuki4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuTuki4.Name = "txtZenkiShokyakuTuki4"
        Me.txtZenkiShokyakuTuki4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtZenkiShokyakuTuki4.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiShokyakuTuki4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuTuki4.TabIndex = 52
        Me.txtZenkiShokyakuTuki4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiShokyakuTuki4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenkiShokyakuTuki4.Value = Nothing
        '
        'txtZenkiShokyakuTuki3
        '
        Me.txtZenkiShokyakuTuki3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuTuki3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZenkiShokyakuTuki3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuTuki3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuTuki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShokyakuTuki3.Format = New GrapeCity.Win.Input.NumberFormat("###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuTuki3.Location = New System.Drawing.Point(386, 792)
        Me.txtZenkiShokyakuTuki3.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtZenkiShokyakuTuki3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuTuki3.Name = "txtZenkiShokyakuTuki3"
        Me.txtZenkiShokyakuTuki3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtZenkiShokyakuTuki3.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiShokyakuTuki3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuTuki3.TabIndex = 39
        Me.txtZenkiShokyakuTuki3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiShokyakuTuki3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenkiShokyakuTuki3.Value = Nothing
        '
        'txtZenkiShokyakuTuki2
        '
        Me.txtZenkiShokyakuTuki2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuTuki2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZenkiShokyakuTuki2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuTuki2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuTuki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShokyakuTuki2.Format = New GrapeCity.Win.Input.NumberFormat("###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuTuki2.Location = New System.Drawing.Point(275, 792)
        Me.txtZenkiShokyakuTuki2.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtZenkiShokyakuTuki2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuTuki2.Name = "txtZenkiShokyakuTuki2"
        Me.txtZenkiShokyakuTuki2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtZenkiShokyakuTuki2.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiShokyakuTuki2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuTuki2.TabIndex = 26
        Me.txtZenkiShokyakuTuki2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiShokyakuTuki2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenkiShokyakuTuki2.Value = Nothing
        '
        'txtZenkiShokyakuTuki1
        '
        Me.txtZenkiShokyakuTuki1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuTuki1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZenkiShokyakuTuki1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuTuki1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuTuki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiShokyakuTuki1.Format = New GrapeCity.Win.Input.NumberFormat("###", "", "", "-", "", "", "")
        Me.txtZenkiShokyakuTuki1.Location = New System.Drawing.Point(164, 792)
        Me.txtZenkiShokyakuTuki1.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtZenkiShokyakuTuki1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiShokyakuTuki1.Name = "txtZenkiShokyakuTuki1"
        Me.txtZenkiShokyakuTuki1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtZenkiShokyakuTuki1.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiShokyakuTuki1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiShokyakuTuki1.TabIndex = 13
        Me.txtZenkiShokyakuTuki1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiShokyakuTuki1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenkiShokyakuTuki1.Value = Nothing
        '
        'txtYokuKiKurikoshiGaku6
        '
        Me.txtYokuKiKurikoshiGaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtYokuKiKurikoshiGaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokuKiKurikoshiGaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokuKiKurikoshiGaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuKiKurikoshiGaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuKiKurikoshiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuKiKurikoshiGaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuKiKurikoshiGaku6.Location = New System.Drawing.Point(719, 682)
        Me.txtYokuKiKurikoshiGaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuKiKurikoshiGaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuKiKurikoshiGaku6.Name = "txtYokuKiKurikoshiGaku6"
        Me.txtYokuKiKurikoshiGaku6.ReadOnly = True
        Me.txtYokuKiKurikoshiGaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtYokuKiKurikoshiGaku6.Size = New System.Drawing.Size(104, 22)
        Me.txtYokuKiKurikoshiGaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuKiKurikoshiGaku6.TabIndex = 74
        Me.txtYokuKiKurikoshiGaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokuKiKurikoshiGaku6.Value = Nothing
        '
        'txtYokuKiKurikoshiGaku5
        '
        Me.txtYokuKiKurikoshiGaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtYokuKiKurikoshiGaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokuKiKurikoshiGaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokuKiKurikoshiGaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuKiKurikoshiGaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuKiKurikoshiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuKiKurikoshiGaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuKiKurikoshiGaku5.Location = New System.Drawing.Point(608, 682)
        Me.txtYokuKiKurikoshiGaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuKiKurikoshiGaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuKiKurikoshiGaku5.Name = "txtYokuKiKurikoshiGaku5"
        Me.txtYokuKiKurikoshiGaku5.ReadOnly = True
        Me.txtYokuKiKurikoshiGaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtYokuKiKurikoshiGaku5.Size = New System.Drawing.Size(104, 22)
        Me.txtYokuKiKurikoshiGaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuKiKurikoshiGaku5.TabIndex = 63
        Me.txtYokuKiKurikoshiGaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokuKiKurikoshiGaku5.Value = Nothing
        '
        'txtYokuKiKurikoshiGaku4
        '
        Me.txtYokuKiKurikoshiGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtYokuKiKurikoshiGaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokuKiKurikoshiGaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokuKiKurikoshiGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuKiKurikoshiGaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuKiKurikoshiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuKiKurikoshiGaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuKiKurikoshiGaku4.Location = New System.Drawing.Point(497, 682)
        Me.txtYokuKiKurikoshiGaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuKiKurikoshiGaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuKiKurikoshiGaku4.Name = "txtYokuKiKurikoshiGaku4"
        Me.txtYokuKiKurikoshiGaku4.ReadOnly = True
        Me.txtYokuKiKurikoshiGaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtYokuKiKurikoshiGaku4.Size = New System.Drawing.Size(104, 22)
        Me.txtYokuKiKurikoshiGaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuKiKurikoshiGaku4.TabIndex = 50
        Me.txtYokuKiKurikoshiGaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokuKiKurikoshiGaku4.Value = Nothing
        '
        'txtYokuKiKurikoshiGaku2
        '
        Me.txtYokuKiKurikoshiGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtYokuKiKurikoshiGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokuKiKurikoshiGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokuKiKurikoshiGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuKiKurikoshiGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuKiKurikoshiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuKiKurikoshiGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuKiKurikoshiGaku2.Location = New System.Drawing.Point(275, 682)
        Me.txtYokuKiKurikoshiGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuKiKurikoshiGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuKiKurikoshiGaku2.Name = "txtYokuKiKurikoshiGaku2"
        Me.txtYokuKiKurikoshiGaku2.ReadOnly = True
        Me.txtYokuKiKurikoshiGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtYokuKiKurikoshiGaku2.Size = New System.Drawing.Size(104, 22)
        Me.txtYokuKiKurikoshiGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuKiKurikoshiGaku2.TabIndex = 24
        Me.txtYokuKiKurikoshiGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokuKiKurikoshiGaku2.Value = Nothing
        '
        'txtYokuKiKurikoshiGaku3
        '
        Me.txtYokuKiKurikoshiGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtYokuKiKurikoshiGaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokuKiKurikoshiGaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokuKiKurikoshiGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuKiKurikoshiGaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuKiKurikoshiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuKiKurikoshiGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuKiKurikoshiGaku3.Location = New System.Drawing.Point(386, 682)
        Me.txtYokuKiKurikoshiGaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuKiKurikoshiGaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuKiKurikoshiGaku3.Name = "txtYokuKiKurikoshiGaku3"
        Me.txtYokuKiKurikoshiGaku3.ReadOnly = True
        Me.txtYokuKiKurikoshiGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtYokuKiKurikoshiGaku3.Size = New System.Drawing.Size(104, 22)
        Me.txtYokuKiKurikoshiGaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuKiKurikoshiGaku3.TabIndex = 37
        Me.txtYokuKiKurikoshiGaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokuKiKurikoshiGaku3.Value = Nothing
        '
        'txtYokuKiKurikoshiGaku1
        '
        Me.txtYokuKiKurikoshiGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtYokuKiKurikoshiGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokuKiKurikoshiGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYokuKiKurikoshiGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuKiKurikoshiGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuKiKurikoshiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuKiKurikoshiGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokuKiKurikoshiGaku1.Location = New System.Drawing.Point(164, 682)
        Me.txtYokuKiKurikoshiGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokuKiKurikoshiGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokuKiKurikoshiGaku1.Name = "txtYokuKiKurikoshiGaku1"
        Me.txtYokuKiKurikoshiGaku1.ReadOnly = True
        Me.txtYokuKiKurikoshiGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtYokuKiKurikoshiGaku1.Size = New System.Drawing.Size(104, 22)
        Me.txtYokuKiKurikoshiGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuKiKurikoshiGaku1.TabIndex = 11
        Me.txtYokuKiKurikoshiGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokuKiKurikoshiGaku1.Value = Nothing
        '
        'txtTokiSonkinNinyoGaku6
        '
        Me.txtTokiSonkinNinyoGaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSonkinNinyoGaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSonkinNinyoGaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokiSonkinNinyoGaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinNinyoGaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinNinyoGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinNinyoGaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinNinyoGaku6.Location = New System.Drawing.Point(719, 610)
        Me.txtTokiSonkinNinyoGaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinNinyoGaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinNinyoGaku6.Name = "txtTokiSonkinNinyoGaku6"
        Me.txtTokiSonkinNinyoGaku6.ReadOnly = True
        Me.txtTokiSonkinNinyoGaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SelectAllAndFocusNext, GrapeCity.Win.Input.KeyActions.SelectAllAndFocusPrevious})
        Me.txtTokiSonkinNinyoGaku6.Size = New System.Drawing.Size(104, 22)
        Me.txtTokiSonkinNinyoGaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinNinyoGaku6.TabIndex = 73
        Me.txtTokiSonkinNinyoGaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiSonkinNinyoGaku6.Value = Nothing
        '
        'txtTokiSonkinNinyoGaku5
        '
        Me.txtTokiSonkinNinyoGaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSonkinNinyoGaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSonkinNinyoGaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokiSonkinNinyoGaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinNinyoGaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinNinyoGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinNinyoGaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinNinyoGaku5.Location = New System.Drawing.Point(608, 610)

    End Sub

End Class
