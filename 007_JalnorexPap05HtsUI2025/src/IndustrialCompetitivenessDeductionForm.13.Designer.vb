Partial Class frmHtsB06x06f
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは、Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtKyuyoUpKojoKanogaku7
        '
        Me.txtKyuyoUpKojoKanogaku7.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku7.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoUpKojoKanogaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoKanogaku7.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku7.Location = New System.Drawing.Point(551, 191)
        Me.txtKyuyoUpKojoKanogaku7.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoKanogaku7.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoKanogaku7.Name = "txtKyuyoUpKojoKanogaku7"
        Me.txtKyuyoUpKojoKanogaku7.ReadOnly = True
        Me.txtKyuyoUpKojoKanogaku7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoKanogaku7.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoKanogaku7.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku7.TabIndex = 25
        Me.txtKyuyoUpKojoKanogaku7.TabStop = False
        Me.txtKyuyoUpKojoKanogaku7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoKanogaku7.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoTo7
        '
        Me.txtKyuyoUpKojoJigyonendoTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo7.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo7.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoTo7.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoTo7.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoTo7.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoTo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoTo7.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo7.Location = New System.Drawing.Point(404, 191)
        Me.txtKyuyoUpKojoJigyonendoTo7.Name = "txtKyuyoUpKojoJigyonendoTo7"
        Me.txtKyuyoUpKojoJigyonendoTo7.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoTo7.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoTo7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoJigyonendoTo7.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoTo7.TabIndex = 24
        Me.txtKyuyoUpKojoJigyonendoTo7.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoTo7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoTo7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoJigyonendoTo7.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoFrom7
        '
        Me.txtKyuyoUpKojoJigyonendoFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom7.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom7.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoFrom7.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoFrom7.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoFrom7.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoFrom7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoFrom7.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom7.Location = New System.Drawing.Point(264, 191)
        Me.txtKyuyoUpKojoJigyonendoFrom7.Name = "txtKyuyoUpKojoJigyonendoFrom7"
        Me.txtKyuyoUpKojoJigyonendoFrom7.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoFrom7.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoFrom7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoJigyonendoFrom7.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoFrom7.TabIndex = 23
        Me.txtKyuyoUpKojoJigyonendoFrom7.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoFrom7.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoFrom7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoJigyonendoFrom7.Value = Nothing
        '
        'txtKyuyoUpKojoChokaKoseigaku6
        '
        Me.txtKyuyoUpKojoChokaKoseigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKyuyoUpKojoChokaKoseigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoChokaKoseigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku6.Location = New System.Drawing.Point(691, 160)
        Me.txtKyuyoUpKojoChokaKoseigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoChokaKoseigaku6.Name = "txtKyuyoUpKojoChokaKoseigaku6"
        Me.txtKyuyoUpKojoChokaKoseigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoChokaKoseigaku6.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoChokaKoseigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku6.TabIndex = 22
        Me.txtKyuyoUpKojoChokaKoseigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoChokaKoseigaku6.Value = Nothing
        '
        'txtKyuyoUpKojoKanogaku6
        '
        Me.txtKyuyoUpKojoKanogaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoKanogaku6.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKyuyoUpKojoKanogaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoUpKojoKanogaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoUpKojoKanogaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoKanogaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku6.Location = New System.Drawing.Point(551, 160)
        Me.txtKyuyoUpKojoKanogaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoKanogaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoKanogaku6.Name = "txtKyuyoUpKojoKanogaku6"
        Me.txtKyuyoUpKojoKanogaku6.ReadOnly = True
        Me.txtKyuyoUpKojoKanogaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoKanogaku6.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoKanogaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku6.TabIndex = 21
        Me.txtKyuyoUpKojoKanogaku6.TabStop = False
        Me.txtKyuyoUpKojoKanogaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoKanogaku6.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoTo6
        '
        Me.txtKyuyoUpKojoJigyonendoTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo6.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoTo6.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoTo6.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoTo6.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoTo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoTo6.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo6.Location = New System.Drawing.Point(404, 160)
        Me.txtKyuyoUpKojoJigyonendoTo6.Name = "txtKyuyoUpKojoJigyonendoTo6"
        Me.txtKyuyoUpKojoJigyonendoTo6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoTo6.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoTo6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoJigyonendoTo6.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoTo6.TabIndex = 20
        Me.txtKyuyoUpKojoJigyonendoTo6.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoTo6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoTo6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoJigyonendoTo6.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoFrom6
        '
        Me.txtKyuyoUpKojoJigyonendoFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom6.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoFrom6.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoFrom6.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoFrom6.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoFrom6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoFrom6.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom6.Location = New System.Drawing.Point(264, 160)
        Me.txtKyuyoUpKojoJigyonendoFrom6.Name = "txtKyuyoUpKojoJigyonendoFrom6"
        Me.txtKyuyoUpKojoJigyonendoFrom6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoFrom6.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoFrom6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoJigyonendoFrom6.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoFrom6.TabIndex = 19
        Me.txtKyuyoUpKojoJigyonendoFrom6.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoFrom6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoFrom6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoJigyonendoFrom6.Value = Nothing
        '
        'txtKyuyoUpKojoChokaKoseigaku5
        '
        Me.txtKyuyoUpKojoChokaKoseigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKyuyoUpKojoChokaKoseigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoChokaKoseigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku5.Location = New System.Drawing.Point(691, 129)
        Me.txtKyuyoUpKojoChokaKoseigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoChokaKoseigaku5.Name = "txtKyuyoUpKojoChokaKoseigaku5"
        Me.txtKyuyoUpKojoChokaKoseigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoChokaKoseigaku5.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoChokaKoseigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku5.TabIndex = 18
        Me.txtKyuyoUpKojoChokaKoseigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoChokaKoseigaku5.Value = Nothing
        '
        'txtKyuyoUpKojoKanogaku5
        '
        Me.txtKyuyoUpKojoKanogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoKanogaku5.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKyuyoUpKojoKanogaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoUpKojoKanogaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoUpKojoKanogaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoKanogaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku5.Location = New System.Drawing.Point(551, 129)
        Me.txtKyuyoUpKojoKanogaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoKanogaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoKanogaku5.Name = "txtKyuyoUpKojoKanogaku5"
        Me.txtKyuyoUpKojoKanogaku5.ReadOnly = True
        Me.txtKyuyoUpKojoKanogaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoKanogaku5.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoKanogaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku5.TabIndex = 17
        Me.txtKyuyoUpKojoKanogaku5.TabStop = False
        Me.txtKyuyoUpKojoKanogaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoKanogaku5.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoTo5
        '
        Me.txtKyuyoUpKojoJigyonendoTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo5.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoTo5.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoTo5.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoTo5.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoTo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoTo5.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo5.Location = New System.Drawing.Point(404, 129)
        Me.txtKyuyoUpKojoJigyonendoTo5.Name = "txtKyuyoUpKojoJigyonendoTo5"
        Me.txtKyuyoUpKojoJigyonendoTo5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoTo5.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoTo5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoJigyonendoTo5.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoTo5.TabIndex = 16
        Me.txtKyuyoUpKojoJigyonendoTo5.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoTo5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoTo5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoJigyonendoTo5.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoFrom5
        '
        Me.txtKyuyoUpKojoJigyonendoFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom5.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoFrom5.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoFrom5.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoFrom5.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoFrom5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoFrom5.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom5.Location = New System.Drawing.Point(264, 129)
        Me.txtKyuyoUpKojoJigyonendoFrom5.Name = "txtKyuyoUpKojoJigyonendoFrom5"
        Me.txtKyuyoUpKojoJigyonendoFrom5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoFrom5.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoFrom5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoJigyonendoFrom5.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoFrom5.TabIndex = 15
        Me.txtKyuyoUpKojoJigyonendoFrom5.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoFrom5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoFrom5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoJigyonendoFrom5.Value = Nothing
        '
        'txtKyuyoUpKojoChokaKoseigaku4
        '
        Me.txtKyuyoUpKojoChokaKoseigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKyuyoUpKojoChokaKoseigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoChokaKoseigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoChokaKoseigaku4.Location = New System.Drawing.Point(691, 98)
        Me.txtKyuyoUpKojoChokaKoseigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoChokaKoseigaku4.Name = "txtKyuyoUpKojoChokaKoseigaku4"
        Me.txtKyuyoUpKojoChokaKoseigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoChokaKoseigaku4.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoChokaKoseigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoChokaKoseigaku4.TabIndex = 14
        Me.txtKyuyoUpKojoChokaKoseigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoChokaKoseigaku4.Value = Nothing
        '
        'txtKyuyoUpKojoKanogaku4
        '
        Me.txtKyuyoUpKojoKanogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoKanogaku4.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKyuyoUpKojoKanogaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoUpKojoKanogaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoUpKojoKanogaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoKanogaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogaku4.Location = New System.Drawing.Point(551, 98)
        Me.txtKyuyoUpKojoKanogaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoKanogaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoKanogaku4.Name = "txtKyuyoUpKojoKanogaku4"
        Me.txtKyuyoUpKojoKanogaku4.ReadOnly = True
        Me.txtKyuyoUpKojoKanogaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoKanogaku4.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoKanogaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogaku4.TabIndex = 13
        Me.txtKyuyoUpKojoKanogaku4.TabStop = False
        Me.txtKyuyoUpKojoKanogaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoKanogaku4.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoTo4
        '
        Me.txtKyuyoUpKojoJigyonendoTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoTo4.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoTo4.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoTo4.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoTo4.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoTo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoTo4.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoTo4.Location = New System.Drawing.Point(404, 98)
        Me.txtKyuyoUpKojoJigyonendoTo4.Name = "txtKyuyoUpKojoJigyonendoTo4"
        Me.txtKyuyoUpKojoJigyonendoTo4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoTo4.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoTo4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoJigyonendoTo4.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoTo4.TabIndex = 12
        Me.txtKyuyoUpKojoJigyonendoTo4.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoTo4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoTo4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoJigyonendoTo4.Value = Nothing
        '
        'txtKyuyoUpKojoJigyonendoFrom4
        '
        Me.txtKyuyoUpKojoJigyonendoFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoJigyonendoFrom4.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoJigyonendoFrom4.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKyuyoUpKojoJigyonendoFrom4.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKyuyoUpKojoJigyonendoFrom4.DropDownCalendar.UseHeaderFormat = True
        Me.txtKyuyoUpKojoJigyonendoFrom4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoJigyonendoFrom4.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKyuyoUpKojoJigyonendoFrom4.Location = New System.Drawing.Point(264, 98)
        Me.txtKyuyoUpKojoJigyonendoFrom4.Name = "txtKyuyoUpKojoJigyonendoFrom4"
        Me.txtKyuyoUpKojoJigyonendoFrom4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKyuyoUpKojoJigyonendoFrom4.ReadOnly = True
        Me.txtKyuyoUpKojoJigyonendoFrom4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtKyuyoUpKojoJigyonendoFrom4.Size = New System.Drawing.Size(112, 21)
        Me.txtKyuyoUpKojoJigyonendoFrom4.TabIndex = 11
        Me.txtKyuyoUpKojoJigyonendoFrom4.TabStop = False
        Me.txtKyuyoUpKojoJigyonendoFrom4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKyuyoUpKojoJigyonendoFrom4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKyuyoUpKojoJigyonendoFrom4.Value = Nothing
        '
        'txtKyuyoUpKojoChokaKoseigaku3
        '
        Me.txtKyuyoUpKojoChokaKoseigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoChokaKoseigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKyuyoUpKojoChokaKoseigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
    End Sub
End Class
