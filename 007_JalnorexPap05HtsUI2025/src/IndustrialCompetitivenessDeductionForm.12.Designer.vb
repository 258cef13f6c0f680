Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'txtKyuyoChokaKoseigakuZenkiKei
        '
        Me.txtKyuyoChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoChokaKoseigakuZenkiKei.TabIndex = 40
        Me.txtKyuyoChokaKoseigakuZenkiKei.TabStop = False
        Me.txtKyuyoChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtKyuyoUpKojoKanogakuZenkiKei
        '
        Me.txtKyuyoUpKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoKanogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoUpKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoUpKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Location = New System.Drawing.Point(551, 327)
        Me.txtKyuyoUpKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Name = "txtKyuyoUpKojoKanogakuZenkiKei"
        Me.txtKyuyoUpKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogakuZenkiKei.TabIndex = 39
        Me.txtKyuyoUpKojoKanogakuZenkiKei.TabStop = False
        Me.txtKyuyoUpKojoKanogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoKanogakuZenkiKei.Value = Nothing
        '
        'txtKyuyoUpKojoChokaKoseigaku10
        '
        Me.txtKyuyoUpKojoChokaKoseigaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku10.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKyuyoUpKojoChokaKoseigaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoChokaKoseigaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku10.Location = New System.Drawing.Point(691, 284)
        Me.txtKyuyoUpKojoChokaKoseigaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoChokaKoseigaku10.Name = "txtKyuyoUpKojoChokaKoseigaku10"
        Me.txtKyuyoUpKojoChokaKoseigaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoChokaKoseigaku10.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoChokaKoseigaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku10.TabIndex = 38
        Me.txtKyuyoUpKojoChokaKoseigaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoChokaKoseigaku10.Value = Nothing
        '
        'txtKyuyoUpKojoKanogaku10
        '
        Me.txtKyuyoUpKojoKanogaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoKanogaku10.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKyuyoUpKojoKanogaku10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoUpKojoKanogaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku10.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoUpKojoKanogaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoKanogaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku10.Location = New System.Drawing.Point(551, 284)
        Me.txtKyuyoUpKojoKanogaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoKanogaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoKanogaku10.Name = "txtKyuyoUpKojoKanogaku10"
        Me.txtKyuyoUpKojoKanogaku10.ReadOnly = True
        Me.txtKyuyoUpKojoKanogaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoKanogaku10.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoKanogaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku10.TabIndex = 37
        Me.txtKyuyoUpKojoKanogaku10.TabStop = False
        Me.txtKyuyoUpKojoKanogaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoKanogaku10.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoTo10
        '
        Me.txtKyuyoUpKojoJigyonendoTo10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo10.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoTo10.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoTo10.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoTo10.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoTo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoTo10.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo10.Location = New System.Drawing.Point(404, 284)
        Me.txtKyuyoUpKojoJigyonendoTo10.Name = "txtKyuyoUpKojoJigyonendoTo10"
        Me.txtKyuyoUpKojoJigyonendoTo10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoTo10.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoTo10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoJigyonendoTo10.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoTo10.TabIndex = 36
        Me.txtKyuyoUpKojoJigyonendoTo10.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoTo10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoTo10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoJigyonendoTo10.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoFrom10
        '
        Me.txtKyuyoUpKojoJigyonendoFrom10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom10.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoFrom10.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoFrom10.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoFrom10.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoFrom10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoFrom10.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom10.Location = New System.Drawing.Point(264, 284)
        Me.txtKyuyoUpKojoJigyonendoFrom10.Name = "txtKyuyoUpKojoJigyonendoFrom10"
        Me.txtKyuyoUpKojoJigyonendoFrom10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoFrom10.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoFrom10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoJigyonendoFrom10.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoFrom10.TabIndex = 35
        Me.txtKyuyoUpKojoJigyonendoFrom10.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoFrom10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoFrom10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoJigyonendoFrom10.Value = Nothing
        '
        'txtKyuyoUpKojoChokaKoseigaku9
        '
        Me.txtKyuyoUpKojoChokaKoseigaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku9.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKyuyoUpKojoChokaKoseigaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoChokaKoseigaku9.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku9.Location = New System.Drawing.Point(691, 253)
        Me.txtKyuyoUpKojoChokaKoseigaku9.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku9.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoChokaKoseigaku9.Name = "txtKyuyoUpKojoChokaKoseigaku9"
        Me.txtKyuyoUpKojoChokaKoseigaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoChokaKoseigaku9.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoChokaKoseigaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku9.TabIndex = 34
        Me.txtKyuyoUpKojoChokaKoseigaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoChokaKoseigaku9.Value = Nothing
        '
        'txtKyuyoUpKojoKanogaku9
        '
        Me.txtKyuyoUpKojoKanogaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoKanogaku9.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKyuyoUpKojoKanogaku9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoUpKojoKanogaku9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku9.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoUpKojoKanogaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoKanogaku9.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku9.Location = New System.Drawing.Point(551, 253)
        Me.txtKyuyoUpKojoKanogaku9.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoKanogaku9.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoKanogaku9.Name = "txtKyuyoUpKojoKanogaku9"
        Me.txtKyuyoUpKojoKanogaku9.ReadOnly = True
        Me.txtKyuyoUpKojoKanogaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoKanogaku9.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoKanogaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku9.TabIndex = 33
        Me.txtKyuyoUpKojoKanogaku9.TabStop = False
        Me.txtKyuyoUpKojoKanogaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoKanogaku9.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoTo9
        '
        Me.txtKyuyoUpKojoJigyonendoTo9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo9.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoTo9.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoTo9.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoTo9.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoTo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoTo9.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo9.Location = New System.Drawing.Point(404, 253)
        Me.txtKyuyoUpKojoJigyonendoTo9.Name = "txtKyuyoUpKojoJigyonendoTo9"
        Me.txtKyuyoUpKojoJigyonendoTo9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoTo9.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoTo9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoJigyonendoTo9.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoTo9.TabIndex = 32
        Me.txtKyuyoUpKojoJigyonendoTo9.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoTo9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoTo9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoJigyonendoTo9.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoFrom9
        '
        Me.txtKyuyoUpKojoJigyonendoFrom9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom9.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoFrom9.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoFrom9.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoFrom9.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoFrom9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoFrom9.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom9.Location = New System.Drawing.Point(264, 253)
        Me.txtKyuyoUpKojoJigyonendoFrom9.Name = "txtKyuyoUpKojoJigyonendoFrom9"
        Me.txtKyuyoUpKojoJigyonendoFrom9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoFrom9.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoFrom9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoJigyonendoFrom9.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoFrom9.TabIndex = 31
        Me.txtKyuyoUpKojoJigyonendoFrom9.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoFrom9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoFrom9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoJigyonendoFrom9.Value = Nothing
        '
        'txtKyuyoUpKojoChokaKoseigaku8
        '
        Me.txtKyuyoUpKojoChokaKoseigaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku8.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKyuyoUpKojoChokaKoseigaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoChokaKoseigaku8.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku8.Location = New System.Drawing.Point(691, 222)
        Me.txtKyuyoUpKojoChokaKoseigaku8.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku8.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoChokaKoseigaku8.Name = "txtKyuyoUpKojoChokaKoseigaku8"
        Me.txtKyuyoUpKojoChokaKoseigaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoChokaKoseigaku8.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoChokaKoseigaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku8.TabIndex = 30
        Me.txtKyuyoUpKojoChokaKoseigaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoChokaKoseigaku8.Value = Nothing
        '
        'txtKyuyoUpKojoKanogaku8
        '
        Me.txtKyuyoUpKojoKanogaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoKanogaku8.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKyuyoUpKojoKanogaku8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoUpKojoKanogaku8.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku8.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoUpKojoKanogaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoKanogaku8.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku8.Location = New System.Drawing.Point(551, 222)
        Me.txtKyuyoUpKojoKanogaku8.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoKanogaku8.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoKanogaku8.Name = "txtKyuyoUpKojoKanogaku8"
        Me.txtKyuyoUpKojoKanogaku8.ReadOnly = True
        Me.txtKyuyoUpKojoKanogaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoKanogaku8.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoKanogaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku8.TabIndex = 29
        Me.txtKyuyoUpKojoKanogaku8.TabStop = False
        Me.txtKyuyoUpKojoKanogaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoKanogaku8.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoTo8
        '
        Me.txtKyuyoUpKojoJigyonendoTo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo8.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo8.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoTo8.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoTo8.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoTo8.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoTo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoTo8.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo8.Location = New System.Drawing.Point(404, 222)
        Me.txtKyuyoUpKojoJigyonendoTo8.Name = "txtKyuyoUpKojoJigyonendoTo8"
        Me.txtKyuyoUpKojoJigyonendoTo8.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoTo8.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoTo8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoJigyonendoTo8.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoTo8.TabIndex = 28
        Me.txtKyuyoUpKojoJigyonendoTo8.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoTo8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoTo8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoJigyonendoTo8.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoFrom8
        '
        Me.txtKyuyoUpKojoJigyonendoFrom8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom8.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom8.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, True, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoFrom8.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoFrom8.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoFrom8.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoFrom8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoFrom8.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom8.Location = New System.Drawing.Point(264, 222)
        Me.txtKyuyoUpKojoJigyonendoFrom8.Name = "txtKyuyoUpKojoJigyonendoFrom8"
        Me.txtKyuyoUpKojoJigyonendoFrom8.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoFrom8.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoFrom8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoJigyonendoFrom8.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoFrom8.TabIndex = 27
        Me.txtKyuyoUpKojoJigyonendoFrom8.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoFrom8.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoFrom8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoJigyonendoFrom8.Value = Nothing
        '
        'txtKyuyoUpKojoChokaKoseigaku7
        '
        Me.txtKyuyoUpKojoChokaKoseigaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku7.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKyuyoUpKojoChokaKoseigaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoChokaKoseigaku7.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku7.Location = New System.Drawing.Point(691, 191)
        Me.txtKyuyoUpKojoChokaKoseigaku7.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku7.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoChokaKoseigaku7.Name = "txtKyuyoUpKojoChokaKoseigaku7"
        Me.txtKyuyoUpKojoChokaKoseigaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.Tab, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtKyuyoUpKojoChokaKoseigaku7.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoChokaKoseigaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku7.TabIndex = 26
        Me.txtKyuyoUpKojoChokaKoseigaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoChokaKoseigaku7.Value = Nothing
        '
        'txtKyuyoUpKojoKanogaku7
        '
        Me.txtKyuyoUpKojoKanogaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoKanogaku7.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKyuyoUpKojoKanogaku7.Cursor = System.Windows.Forms.Cursors.IBeam
    End Sub

End Class
