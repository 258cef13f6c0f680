Partial Public Class frmHtsB16x10
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'txtSonkinChokaNinyogaku1
        '
        Me.txtSonkinChokaNinyogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaNinyogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSonkinChokaNinyogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaNinyogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaNinyogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaNinyogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaNinyogaku1.Location = New System.Drawing.Point(164, 472)
        Me.txtSonkinChokaNinyogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaNinyogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaNinyogaku1.Name = "txtSonkinChokaNinyogaku1"
        Me.txtSonkinChokaNinyogaku1.ReadOnly = True
        Me.txtSonkinChokaNinyogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSonkinChokaNinyogaku1.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinChokaNinyogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaNinyogaku1.TabIndex = 8
        Me.txtSonkinChokaNinyogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonkinChokaNinyogaku1.Value = Nothing
        '
        'txtSonkinChokaZenkiKurikoshigaku6
        '
        Me.txtSonkinChokaZenkiKurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaZenkiKurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSonkinChokaZenkiKurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaZenkiKurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaZenkiKurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaZenkiKurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaZenkiKurikoshigaku6.Location = New System.Drawing.Point(719, 408)
        Me.txtSonkinChokaZenkiKurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaZenkiKurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaZenkiKurikoshigaku6.Name = "txtSonkinChokaZenkiKurikoshigaku6"
        Me.txtSonkinChokaZenkiKurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSonkinChokaZenkiKurikoshigaku6.Size = New System.Drawing.Size(104, 21)
        Me.txtSonkinChokaZenkiKurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaZenkiKurikoshigaku6.TabIndex = 59
        Me.txtSonkinChokaZenkiKurikoshigaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonkinChokaZenkiKurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonkinChokaZenkiKurikoshigaku6.Value = Nothing
        '
        'txtSonkinChokaZenkiKurikoshigaku5
        '
        Me.txtSonkinChokaZenkiKurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaZenkiKurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSonkinChokaZenkiKurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaZenkiKurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaZenkiKurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaZenkiKurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaZenkiKurikoshigaku5.Location = New System.Drawing.Point(608, 408)
        Me.txtSonkinChokaZenkiKurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaZenkiKurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaZenkiKurikoshigaku5.Name = "txtSonkinChokaZenkiKurikoshigaku5"
        Me.txtSonkinChokaZenkiKurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSonkinChokaZenkiKurikoshigaku5.Size = New System.Drawing.Size(104, 21)
        Me.txtSonkinChokaZenkiKurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaZenkiKurikoshigaku5.TabIndex = 51
        Me.txtSonkinChokaZenkiKurikoshigaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonkinChokaZenkiKurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonkinChokaZenkiKurikoshigaku5.Value = Nothing
        '
        'txtSonkinChokaZenkiKurikoshigaku4
        '
        Me.txtSonkinChokaZenkiKurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaZenkiKurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSonkinChokaZenkiKurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaZenkiKurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaZenkiKurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaZenkiKurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaZenkiKurikoshigaku4.Location = New System.Drawing.Point(497, 408)
        Me.txtSonkinChokaZenkiKurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaZenkiKurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaZenkiKurikoshigaku4.Name = "txtSonkinChokaZenkiKurikoshigaku4"
        Me.txtSonkinChokaZenkiKurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSonkinChokaZenkiKurikoshigaku4.Size = New System.Drawing.Size(104, 21)
        Me.txtSonkinChokaZenkiKurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaZenkiKurikoshigaku4.TabIndex = 40
        Me.txtSonkinChokaZenkiKurikoshigaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonkinChokaZenkiKurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonkinChokaZenkiKurikoshigaku4.Value = Nothing
        '
        'txtSonkinChokaZenkiKurikoshigaku3
        '
        Me.txtSonkinChokaZenkiKurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaZenkiKurikoshigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSonkinChokaZenkiKurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaZenkiKurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaZenkiKurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaZenkiKurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaZenkiKurikoshigaku3.Location = New System.Drawing.Point(386, 408)
        Me.txtSonkinChokaZenkiKurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaZenkiKurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaZenkiKurikoshigaku3.Name = "txtSonkinChokaZenkiKurikoshigaku3"
        Me.txtSonkinChokaZenkiKurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSonkinChokaZenkiKurikoshigaku3.Size = New System.Drawing.Size(104, 21)
        Me.txtSonkinChokaZenkiKurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaZenkiKurikoshigaku3.TabIndex = 29
        Me.txtSonkinChokaZenkiKurikoshigaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonkinChokaZenkiKurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonkinChokaZenkiKurikoshigaku3.Value = Nothing
        '
        'txtSonkinChokaZenkiKurikoshigaku2
        '
        Me.txtSonkinChokaZenkiKurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaZenkiKurikoshigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSonkinChokaZenkiKurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaZenkiKurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaZenkiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaZenkiKurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaZenkiKurikoshigaku2.Location = New System.Drawing.Point(275, 408)
        Me.txtSonkinChokaZenkiKurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaZenkiKurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaZenkiKurikoshigaku2.Name = "txtSonkinChokaZenkiKurikoshigaku2"
        Me.txtSonkinChokaZenkiKurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSonkinChokaZenkiKurikoshigaku2.Size = New System.Drawing.Size(104, 21)
        Me.txtSonkinChokaZenkiKurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaZenkiKurikoshigaku2.TabIndex = 18
        Me.txtSonkinChokaZenkiKurikoshigaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonkinChokaZenkiKurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonkinChokaZenkiKurikoshigaku2.Value = Nothing
        '
        'txtSonkinChokaZenkiKurikoshigaku1
        '
        Me.txtSonkinChokaZenkiKurikoshigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaZenkiKurikoshigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSonkinChokaZenkiKurikoshigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaZenkiKurikoshigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaZenkiKurikoshigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaZenkiKurikoshigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaZenkiKurikoshigaku1.Location = New System.Drawing.Point(164, 408)
        Me.txtSonkinChokaZenkiKurikoshigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaZenkiKurikoshigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaZenkiKurikoshigaku1.Name = "txtSonkinChokaZenkiKurikoshigaku1"
        Me.txtSonkinChokaZenkiKurikoshigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSonkinChokaZenkiKurikoshigaku1.Size = New System.Drawing.Size(104, 21)
        Me.txtSonkinChokaZenkiKurikoshigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaZenkiKurikoshigaku1.TabIndex = 7
        Me.txtSonkinChokaZenkiKurikoshigaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSonkinChokaZenkiKurikoshigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonkinChokaZenkiKurikoshigaku1.Value = Nothing
        '
        'txtSashihikiSonkinSanyuChokagaku6
        '
        Me.txtSashihikiSonkinSanyuChokagaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiSonkinSanyuChokagaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiSonkinSanyuChokagaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiSonkinSanyuChokagaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuChokagaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuChokagaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSonkinSanyuChokagaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuChokagaku6.Location = New System.Drawing.Point(719, 344)
        Me.txtSashihikiSonkinSanyuChokagaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSonkinSanyuChokagaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSonkinSanyuChokagaku6.Name = "txtSashihikiSonkinSanyuChokagaku6"
        Me.txtSashihikiSonkinSanyuChokagaku6.ReadOnly = True
        Me.txtSashihikiSonkinSanyuChokagaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSashihikiSonkinSanyuChokagaku6.Size = New System.Drawing.Size(104, 22)
        Me.txtSashihikiSonkinSanyuChokagaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuChokagaku6.TabIndex = 58
        Me.txtSashihikiSonkinSanyuChokagaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiSonkinSanyuChokagaku6.Value = Nothing
        '
        'txtSashihikiSonkinSanyuChokagaku5
        '
        Me.txtSashihikiSonkinSanyuChokagaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiSonkinSanyuChokagaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiSonkinSanyuChokagaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiSonkinSanyuChokagaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuChokagaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuChokagaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSonkinSanyuChokagaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuChokagaku5.Location = New System.Drawing.Point(608, 344)
        Me.txtSashihikiSonkinSanyuChokagaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSonkinSanyuChokagaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSonkinSanyuChokagaku5.Name = "txtSashihikiSonkinSanyuChokagaku5"
        Me.txtSashihikiSonkinSanyuChokagaku5.ReadOnly = True
        Me.txtSashihikiSonkinSanyuChokagaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSashihikiSonkinSanyuChokagaku5.Size = New System.Drawing.Size(104, 22)
        Me.txtSashihikiSonkinSanyuChokagaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuChokagaku5.TabIndex = 50
        Me.txtSashihikiSonkinSanyuChokagaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiSonkinSanyuChokagaku5.Value = Nothing
        '
        'txtSashihikiSonkinSanyuChokagaku4
        '
        Me.txtSashihikiSonkinSanyuChokagaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiSonkinSanyuChokagaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiSonkinSanyuChokagaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiSonkinSanyuChokagaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuChokagaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuChokagaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSonkinSanyuChokagaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuChokagaku4.Location = New System.Drawing.Point(497, 344)
        Me.txtSashihikiSonkinSanyuChokagaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSonkinSanyuChokagaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSonkinSanyuChokagaku4.Name = "txtSashihikiSonkinSanyuChokagaku4"
        Me.txtSashihikiSonkinSanyuChokagaku4.ReadOnly = True
        Me.txtSashihikiSonkinSanyuChokagaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSashihikiSonkinSanyuChokagaku4.Size = New System.Drawing.Size(104, 22)
        Me.txtSashihikiSonkinSanyuChokagaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuChokagaku4.TabIndex = 39
        Me.txtSashihikiSonkinSanyuChokagaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiSonkinSanyuChokagaku4.Value = Nothing
        '
        'txtSashihikiSonkinSanyuChokagaku2
        '
        Me.txtSashihikiSonkinSanyuChokagaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiSonkinSanyuChokagaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiSonkinSanyuChokagaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiSonkinSanyuChokagaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuChokagaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuChokagaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSonkinSanyuChokagaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuChokagaku2.Location = New System.Drawing.Point(275, 344)
        Me.txtSashihikiSonkinSanyuChokagaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSonkinSanyuChokagaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSonkinSanyuChokagaku2.Name = "txtSashihikiSonkinSanyuChokagaku2"
        Me.txtSashihikiSonkinSanyuChokagaku2.ReadOnly = True
        Me.txtSashihikiSonkinSanyuChokagaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSashihikiSonkinSanyuChokagaku2.Size = New System.Drawing.Size(104, 22)
        Me.txtSashihikiSonkinSanyuChokagaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuChokagaku2.TabIndex = 17
        Me.txtSashihikiSonkinSanyuChokagaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiSonkinSanyuChokagaku2.Value = Nothing
        '
        'txtSashihikiSonkinSanyuChokagaku3
        '
        Me.txtSashihikiSonkinSanyuChokagaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiSonkinSanyuChokagaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiSonkinSanyuChokagaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiSonkinSanyuChokagaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuChokagaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuChokagaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSonkinSanyuChokagaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuChokagaku3.Location = New System.Drawing.Point(386, 344)
        Me.txtSashihikiSonkinSanyuChokagaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSonkinSanyuChokagaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSonkinSanyuChokagaku3.Name = "txtSashihikiSonkinSanyuChokagaku3"
        Me.txtSashihikiSonkinSanyuChokagaku3.ReadOnly = True
        Me.txtSashihikiSonkinSanyuChokagaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSashihikiSonkinSanyuChokagaku3.Size = New System.Drawing.Size(104, 22)
        Me.txtSashihikiSonkinSanyuChokagaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuChokagaku3.TabIndex = 28
        Me.txtSashihikiSonkinSanyuChokagaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiSonkinSanyuChokagaku3.Value = Nothing
        '
        'txtSashihikiSonkinSanyuChokagaku1
        '
        Me.txtSashihikiSonkinSanyuChokagaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiSonkinSanyuChokagaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiSonkinSanyuChokagaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiSonkinSanyuChokagaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuChokagaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuChokagaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSonkinSanyuChokagaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuChokagaku1.Location = New System.Drawing.Point(164, 344)
        Me.txtSashihikiSonkinSanyuChokagaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSonkinSanyuChokagaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSonkinSanyuChokagaku1.Name = "txtSashihikiSonkinSanyuChokagaku1"
        Me.txtSashihikiSonkinSanyuChokagaku1.ReadOnly = True
        Me.txtSashihikiSonkinSanyuChokagaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ReleaseFocus, GrapeCity.Win.Input.KeyActions.ReleaseFocusToParent})
        Me.txtSashihikiSonkinSanyuChokagaku1.Size = New System.Drawing.Size(104, 22)
        Me.txtSashihikiSonkinSanyuChokagaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuChokagaku1.TabIndex = 6
        Me.txtSashihikiSonkinSanyuChokagaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiSonkinSanyuChokagaku1.Value = Nothing
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine16.LineWidth = 2
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 1023)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine16.TabIndex = 1504
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(160, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 640)
        Me.JalnorexLine5.TabIndex = 69
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 576)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine15.TabIndex = 1439
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine13.Location = New System.Drawing.Point(24, 448)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(802, 1)

    End Sub

End Class
