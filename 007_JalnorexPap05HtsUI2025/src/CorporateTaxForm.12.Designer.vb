Partial Class frmHtsC20
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim appearance522 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance523 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance524 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance525 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance532 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance540 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance536 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance545 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance551 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblShuseiShinkokuKisoDateMonth
        '
        Me.lblShuseiShinkokuKisoDateMonth.JustifyPaddingRight = 5
        Me.lblShuseiShinkokuKisoDateMonth.Location = New System.Drawing.Point(672, 65)
        Me.lblShuseiShinkokuKisoDateMonth.Name = "lblShuseiShinkokuKisoDateMonth"
        Me.lblShuseiShinkokuKisoDateMonth.Size = New System.Drawing.Size(12, 13)
        Me.lblShuseiShinkokuKisoDateMonth.TabIndex = 2527
        Me.lblShuseiShinkokuKisoDateMonth.Text = "月"
        '
        'lblShuseiShinkokuKisoDateYear
        '
        appearance522.TextVAlignAsString = "Middle"
        Me.lblShuseiShinkokuKisoDateYear.Appearance = appearance522
        Me.lblShuseiShinkokuKisoDateYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiShinkokuKisoDateYear.JustifyPaddingLeft = 5
        Me.lblShuseiShinkokuKisoDateYear.JustifyPaddingRight = 5
        Me.lblShuseiShinkokuKisoDateYear.Location = New System.Drawing.Point(640, 65)
        Me.lblShuseiShinkokuKisoDateYear.Name = "lblShuseiShinkokuKisoDateYear"
        Me.lblShuseiShinkokuKisoDateYear.Size = New System.Drawing.Size(12, 13)
        Me.lblShuseiShinkokuKisoDateYear.TabIndex = 2526
        Me.lblShuseiShinkokuKisoDateYear.Text = "年"
        '
        'txtShinkokuKisoKbn
        '
        Me.txtShinkokuKisoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoKbn.EqualizeLength = 6
        Me.txtShinkokuKisoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoKbn.Location = New System.Drawing.Point(732, 96)
        Me.txtShinkokuKisoKbn.Name = "txtShinkokuKisoKbn"
        Me.txtShinkokuKisoKbn.ReadOnly = True
        Me.txtShinkokuKisoKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShinkokuKisoKbn.Size = New System.Drawing.Size(50, 20)
        Me.txtShinkokuKisoKbn.TabIndex = 2525
        Me.txtShinkokuKisoKbn.TabStop = False
        Me.txtShinkokuKisoKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtShinkokuKisoKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtShinkokuKisoDateDay
        '
        Me.txtShinkokuKisoDateDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateDay.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShinkokuKisoDateDay.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoDateDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateDay.Location = New System.Drawing.Point(688, 97)
        Me.txtShinkokuKisoDateDay.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtShinkokuKisoDateDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateDay.Name = "txtShinkokuKisoDateDay"
        Me.txtShinkokuKisoDateDay.ReadOnly = True
        Me.txtShinkokuKisoDateDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShinkokuKisoDateDay.Size = New System.Drawing.Size(16, 18)
        Me.txtShinkokuKisoDateDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateDay.TabIndex = 2524
        Me.txtShinkokuKisoDateDay.TabStop = False
        Me.txtShinkokuKisoDateDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShinkokuKisoDateDay.Value = Nothing
        '
        'txtShinkokuKisoDateMonth
        '
        Me.txtShinkokuKisoDateMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateMonth.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShinkokuKisoDateMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoDateMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateMonth.Location = New System.Drawing.Point(656, 97)
        Me.txtShinkokuKisoDateMonth.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtShinkokuKisoDateMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateMonth.Name = "txtShinkokuKisoDateMonth"
        Me.txtShinkokuKisoDateMonth.ReadOnly = True
        Me.txtShinkokuKisoDateMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShinkokuKisoDateMonth.Size = New System.Drawing.Size(16, 18)
        Me.txtShinkokuKisoDateMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateMonth.TabIndex = 2523
        Me.txtShinkokuKisoDateMonth.TabStop = False
        Me.txtShinkokuKisoDateMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShinkokuKisoDateMonth.Value = Nothing
        '
        'txtShinkokuKisoDateYear
        '
        Me.txtShinkokuKisoDateYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateYear.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateYear.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShinkokuKisoDateYear.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateYear.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateYear.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoDateYear.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateYear.Location = New System.Drawing.Point(624, 97)
        Me.txtShinkokuKisoDateYear.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtShinkokuKisoDateYear.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateYear.Name = "txtShinkokuKisoDateYear"
        Me.txtShinkokuKisoDateYear.ReadOnly = True
        Me.txtShinkokuKisoDateYear.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShinkokuKisoDateYear.Size = New System.Drawing.Size(16, 18)
        Me.txtShinkokuKisoDateYear.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateYear.TabIndex = 2522
        Me.txtShinkokuKisoDateYear.TabStop = False
        Me.txtShinkokuKisoDateYear.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShinkokuKisoDateYear.Value = Nothing
        '
        'txtShuseiShinkokuKisoDateDay
        '
        Me.txtShuseiShinkokuKisoDateDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuseiShinkokuKisoDateDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiShinkokuKisoDateDay.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShuseiShinkokuKisoDateDay.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuseiShinkokuKisoDateDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShuseiShinkokuKisoDateDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiShinkokuKisoDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuseiShinkokuKisoDateDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtShuseiShinkokuKisoDateDay.Location = New System.Drawing.Point(688, 62)
        Me.txtShuseiShinkokuKisoDateDay.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtShuseiShinkokuKisoDateDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiShinkokuKisoDateDay.Name = "txtShuseiShinkokuKisoDateDay"
        Me.txtShuseiShinkokuKisoDateDay.ReadOnly = True
        Me.txtShuseiShinkokuKisoDateDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShuseiShinkokuKisoDateDay.Size = New System.Drawing.Size(16, 18)
        Me.txtShuseiShinkokuKisoDateDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiShinkokuKisoDateDay.TabIndex = 2521
        Me.txtShuseiShinkokuKisoDateDay.TabStop = False
        Me.txtShuseiShinkokuKisoDateDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShuseiShinkokuKisoDateDay.Value = Nothing
        '
        'txtShuseiShinkokuKisoDateMonth
        '
        Me.txtShuseiShinkokuKisoDateMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuseiShinkokuKisoDateMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiShinkokuKisoDateMonth.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShuseiShinkokuKisoDateMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuseiShinkokuKisoDateMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShuseiShinkokuKisoDateMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiShinkokuKisoDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuseiShinkokuKisoDateMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtShuseiShinkokuKisoDateMonth.Location = New System.Drawing.Point(656, 62)
        Me.txtShuseiShinkokuKisoDateMonth.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtShuseiShinkokuKisoDateMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiShinkokuKisoDateMonth.Name = "txtShuseiShinkokuKisoDateMonth"
        Me.txtShuseiShinkokuKisoDateMonth.ReadOnly = True
        Me.txtShuseiShinkokuKisoDateMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShuseiShinkokuKisoDateMonth.Size = New System.Drawing.Size(16, 18)
        Me.txtShuseiShinkokuKisoDateMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiShinkokuKisoDateMonth.TabIndex = 2520
        Me.txtShuseiShinkokuKisoDateMonth.TabStop = False
        Me.txtShuseiShinkokuKisoDateMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShuseiShinkokuKisoDateMonth.Value = Nothing
        '
        'txtShuseiShinkokuKisoDateYear
        '
        Me.txtShuseiShinkokuKisoDateYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuseiShinkokuKisoDateYear.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiShinkokuKisoDateYear.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShuseiShinkokuKisoDateYear.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuseiShinkokuKisoDateYear.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShuseiShinkokuKisoDateYear.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiShinkokuKisoDateYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuseiShinkokuKisoDateYear.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtShuseiShinkokuKisoDateYear.Location = New System.Drawing.Point(624, 62)
        Me.txtShuseiShinkokuKisoDateYear.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtShuseiShinkokuKisoDateYear.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiShinkokuKisoDateYear.Name = "txtShuseiShinkokuKisoDateYear"
        Me.txtShuseiShinkokuKisoDateYear.ReadOnly = True
        Me.txtShuseiShinkokuKisoDateYear.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShuseiShinkokuKisoDateYear.Size = New System.Drawing.Size(16, 18)
        Me.txtShuseiShinkokuKisoDateYear.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiShinkokuKisoDateYear.TabIndex = 2519
        Me.txtShuseiShinkokuKisoDateYear.TabStop = False
        Me.txtShuseiShinkokuKisoDateYear.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShuseiShinkokuKisoDateYear.Value = Nothing
        '
        'lblShinkokuKiso5
        '
        appearance523.TextVAlignAsString = "Middle"
        Me.lblShinkokuKiso5.Appearance = appearance523
        Me.lblShinkokuKiso5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKiso5.JustifyPaddingLeft = 5
        Me.lblShinkokuKiso5.JustifyPaddingRight = 5
        Me.lblShinkokuKiso5.Location = New System.Drawing.Point(784, 100)
        Me.lblShinkokuKiso5.Name = "lblShinkokuKiso5"
        Me.lblShinkokuKiso5.Size = New System.Drawing.Size(39, 13)
        Me.lblShinkokuKiso5.TabIndex = 2515
        Me.lblShinkokuKiso5.Text = "による"
        '
        'lblShinkokuKisoDateDay
        '
        appearance524.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDateDay.Appearance = appearance524
        Me.lblShinkokuKisoDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDateDay.JustifyPaddingLeft = 5
        Me.lblShinkokuKisoDateDay.JustifyPaddingRight = 5
        Me.lblShinkokuKisoDateDay.Location = New System.Drawing.Point(704, 100)
        Me.lblShinkokuKisoDateDay.Name = "lblShinkokuKisoDateDay"
        Me.lblShinkokuKisoDateDay.Size = New System.Drawing.Size(28, 13)
        Me.lblShinkokuKisoDateDay.TabIndex = 2514
        Me.lblShinkokuKisoDateDay.Text = "日の"
        '
        'lblShinkokuKisoDateMonth
        '
        appearance525.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDateMonth.Appearance = appearance525
        Me.lblShinkokuKisoDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDateMonth.JustifyPaddingLeft = 5
        Me.lblShinkokuKisoDateMonth.JustifyPaddingRight = 5
        Me.lblShinkokuKisoDateMonth.Location = New System.Drawing.Point(672, 100)
        Me.lblShinkokuKisoDateMonth.Name = "lblShinkokuKisoDateMonth"
        Me.lblShinkokuKisoDateMonth.Size = New System.Drawing.Size(12, 13)
        Me.lblShinkokuKisoDateMonth.TabIndex = 2513
        Me.lblShinkokuKisoDateMonth.Text = "月"
        '
        'lblShinkokuKisoDateYear
        '
        appearance532.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDateYear.Appearance = appearance532
        Me.lblShinkokuKisoDateYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDateYear.JustifyPaddingLeft = 5
        Me.lblShinkokuKisoDateYear.JustifyPaddingRight = 5
        Me.lblShinkokuKisoDateYear.Location = New System.Drawing.Point(640, 100)
        Me.lblShinkokuKisoDateYear.Name = "lblShinkokuKisoDateYear"
        Me.lblShinkokuKisoDateYear.Size = New System.Drawing.Size(12, 13)
        Me.lblShinkokuKisoDateYear.TabIndex = 2512
        Me.lblShinkokuKisoDateYear.Text = "年"
        '
        'txtEltaxTeishutsusakiGuide
        '
        Me.txtEltaxTeishutsusakiGuide.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEltaxTeishutsusakiGuide.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtEltaxTeishutsusakiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEltaxTeishutsusakiGuide.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEltaxTeishutsusakiGuide.Location = New System.Drawing.Point(89, 32)
        Me.txtEltaxTeishutsusakiGuide.MaxLength = 5
        Me.txtEltaxTeishutsusakiGuide.Name = "txtEltaxTeishutsusakiGuide"
        Me.txtEltaxTeishutsusakiGuide.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtEltaxTeishutsusakiGuide.Size = New System.Drawing.Size(16, 20)
        Me.txtEltaxTeishutsusakiGuide.TabIndex = 2
        '
        'lblEltaxTeishutsusaki
        '
        Me.lblEltaxTeishutsusaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEltaxTeishutsusaki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEltaxTeishutsusaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblEltaxTeishutsusaki.Location = New System.Drawing.Point(21, 32)
        Me.lblEltaxTeishutsusaki.Name = "lblEltaxTeishutsusaki"
        Me.lblEltaxTeishutsusaki.Size = New System.Drawing.Size(72, 23)
        Me.lblEltaxTeishutsusaki.TabIndex = 2511
        Me.lblEltaxTeishutsusaki.Text = "電子申告の　場合の提出先"
        '
        'txtEltaxTeishutsusaki
        '
        Me.txtEltaxTeishutsusaki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEltaxTeishutsusaki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtEltaxTeishutsusaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEltaxTeishutsusaki.Location = New System.Drawing.Point(104, 32)
        Me.txtEltaxTeishutsusaki.MaxLength = 30
        Me.txtEltaxTeishutsusaki.Name = "txtEltaxTeishutsusaki"
        Me.txtEltaxTeishutsusaki.ReadOnly = True
        Me.txtEltaxTeishutsusaki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtEltaxTeishutsusaki.Size = New System.Drawing.Size(228, 20)
        Me.txtEltaxTeishutsusaki.TabIndex = 2510
        Me.txtEltaxTeishutsusaki.TabStop = False
        Me.txtEltaxTeishutsusaki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine131.Location = New System.Drawing.Point(796, 27)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine131.TabIndex = 1901
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine132.Location = New System.Drawing.Point(770, 27)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine132.TabIndex = 1903
        Me.JalnorexLine132.TabStop = False
        '
        'pnlHeadNew
        '
        Me.pnlHeadNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHeadNew.Controls.Add(Me.lblKimatsuShihonGassan2)
        Me.pnlHeadNew.Controls.Add(Me.lblKimatsuShihonGassan1)
        Me.pnlHeadNew.Controls.Add(Me.txtKimatsuShihonGassan)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadKimatsuShihonKingaku2)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine150)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine152)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine153)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine154)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine155)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine157)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadKimatsuShihonKingaku1)
        Me.pnlHeadNew.Controls.Add(Me.txtHeadKimatsuShihonKingaku)
        Me.pnlHeadNew.Location = New System.Drawing.Point(451, 145)
        Me.pnlHeadNew.Name = "pnlHeadNew"
        Me.pnlHeadNew.Size = New System.Drawing.Size(371, 79)
        Me.pnlHeadNew.TabIndex = 1957
        '
        'lblKimatsuShihonGassan2
        '
        appearance540.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonGassan2.Appearance = appearance540
        Me.lblKimatsuShihonGassan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonGassan2.JustifyFull = True
        Me.lblKimatsuShihonGassan2.Location = New System.Drawing.Point(11, 58)
        Me.lblKimatsuShihonGassan2.Name = "lblKimatsuShihonGassan2"
        Me.lblKimatsuShihonGassan2.Size = New System.Drawing.Size(189, 16)
        Me.lblKimatsuShihonGassan2.TabIndex = 1933
        Me.lblKimatsuShihonGassan2.Text = "資本準備金の額の合算額"
        '
        'lblKimatsuShihonGassan1
        '
        appearance536.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonGassan1.Appearance = appearance536
        Me.lblKimatsuShihonGassan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonGassan1.JustifyFull = True
        Me.lblKimatsuShihonGassan1.Location = New System.Drawing.Point(11, 45)
        Me.lblKimatsuShihonGassan1.Name = "lblKimatsuShihonGassan1"
        Me.lblKimatsuShihonGassan1.Size = New System.Drawing.Size(189, 16)
        Me.lblKimatsuShihonGassan1.TabIndex = 1932
        Me.lblKimatsuShihonGassan1.Text = "期末現在の資本金の額及び"
        '
        'txtKimatsuShihonGassan
        '
        Me.txtKimatsuShihonGassan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonGassan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShihonGassan.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKimatsuShihonGassan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKimatsuShihonGassan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonGassan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKimatsuShihonGassan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonGassan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonGassan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonGassan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonGassan.Location = New System.Drawing.Point(230, 48)
        Me.txtKimatsuShihonGassan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuShihonGassan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuShihonGassan.Name = "txtKimatsuShihonGassan"
        Me.txtKimatsuShihonGassan.ReadOnly = True
        Me.txtKimatsuShihonGassan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKimatsuShihonGassan.Size = New System.Drawing.Size(137, 21)
        Me.txtKimatsuShihonGassan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Side1, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonGassan.TabIndex = 1931
        Me.txtKimatsuShihonGassan.TabStop = False
        Me.txtKimatsuShihonGassan.Value = Nothing
        '
        'lblHeadKimatsuShihonKingaku2
        '
        appearance545.TextVAlignAsString = "Middle"
        Me.lblHeadKimatsuShihonKingaku2.Appearance = appearance545
        Me.lblHeadKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKimatsuShihonKingaku2.JustifyFull = True
        Me.lblHeadKimatsuShihonKingaku2.Location = New System.Drawing.Point(11, 19)
        Me.lblHeadKimatsuShihonKingaku2.Name = "lblHeadKimatsuShihonKingaku2"
        Me.lblHeadKimatsuShihonKingaku2.Size = New System.Drawing.Size(189, 16)
        Me.lblHeadKimatsuShihonKingaku2.TabIndex = 1930
        Me.lblHeadKimatsuShihonKingaku2.Text = "又は出資金の額"
        '
        'JalnorexLine150
        '
        Me.JalnorexLine150.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine150.Location = New System.Drawing.Point(0, 78)
        Me.JalnorexLine150.Name = "JalnorexLine150"
        Me.JalnorexLine150.Size = New System.Drawing.Size(372, 1)
        Me.JalnorexLine150.TabIndex = 1929
        Me.JalnorexLine150.TabStop = False
        '
        'JalnorexLine152
        '
        Me.JalnorexLine152.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine152.Location = New System.Drawing.Point(0, 39)
        Me.JalnorexLine152.Name = "JalnorexLine152"
        Me.JalnorexLine152.Size = New System.Drawing.Size(372, 1)
        Me.JalnorexLine152.TabIndex = 1927
        Me.JalnorexLine152.TabStop = False
        '
        'JalnorexLine153
        '
        Me.JalnorexLine153.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine153.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine153.Name = "JalnorexLine153"
        Me.JalnorexLine153.Size = New System.Drawing.Size(372, 1)
        Me.JalnorexLine153.TabIndex = 1926
        Me.JalnorexLine153.TabStop = False
        '
        'JalnorexLine154
        '
        Me.JalnorexLine154.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine154.Location = New System.Drawing.Point(375, 0)
        Me.JalnorexLine154.Name = "JalnorexLine154"
        Me.JalnorexLine154.Size = New System.Drawing.Size(1, 72)
        Me.JalnorexLine154.TabIndex = 1925
        Me.JalnorexLine154.TabStop = False
        '
        'JalnorexLine155
        '
        Me.JalnorexLine155.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine155.Location = New System.Drawing.Point(226, 0)
        Me.JalnorexLine155.Name = "JalnorexLine155"
        Me.JalnorexLine155.Size = New System.Drawing.Size(1, 79)
        Me.JalnorexLine155.TabIndex = 1924
        Me.JalnorexLine155.TabStop = False
        '
        'JalnorexLine157
        '
        Me.JalnorexLine157.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine157.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine157.Name = "JalnorexLine157"
        Me.JalnorexLine157.Size = New System.Drawing.Size(1, 79)
        Me.JalnorexLine157.TabIndex = 1922
        Me.JalnorexLine157.TabStop = False
        '
        'lblHeadKimatsuShihonKingaku1
        '
        appearance551.TextVAlignAsString = "Middle"
        Me.lblHeadKimatsuShihonKingaku1.Appearance = appearance551
        Me.lblHeadKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKimatsuShihonKingaku1.JustifyFull = True
        Me.lblHeadKimatsuShihonKingaku1.Location = New System.Drawing.Point(11, 6)
        Me.lblHeadKimatsuShihonKingaku1.Name = "lblHeadKimatsuShihonKingaku1"
        Me.lblHeadKimatsuShihonKingaku1.Size = New System.Drawing.Size(189, 16)
        Me.lblHeadKimatsuShihonKingaku1.TabIndex = 1920
        Me.lblHeadKimatsuShihonKingaku1.Text = "期末現在の資本金の額"
        '
        'txtHeadKimatsuShihonKingaku
        '
        Me.txtHeadKimatsuShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadKimatsuShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtHeadKimatsuShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadKimatsuShihonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadKimatsuShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
    End Sub

End Class
