Partial Class frmHtsB05x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtNozeiJyuto1
        '
        Me.txtNozeiJyuto1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNozeiJyuto1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNozeiJyuto1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNozeiJyuto1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNozeiJyuto1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNozeiJyuto1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtNozeiJyuto1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeiJyuto1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtNozeiJyuto1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtNozeiJyuto1.Location = New System.Drawing.Point(232, 50)
        Me.txtNozeiJyuto1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtNozeiJyuto1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtNozeiJyuto1.Name = "txtNozeiJyuto1"
        Me.txtNozeiJyuto1.ReadOnly = True
        Me.txtNozeiJyuto1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeiJyuto1.Size = New System.Drawing.Size(115, 21)
        Me.txtNozeiJyuto1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeiJyuto1.TabIndex = 5
        Me.txtNozeiJyuto1.TabStop = False
        Me.txtNozeiJyuto1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNozeiJyuto1.Value = Nothing
        '
        'txtNozeiJyuto2
        '
        Me.txtNozeiJyuto2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNozeiJyuto2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNozeiJyuto2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNozeiJyuto2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNozeiJyuto2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNozeiJyuto2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNozeiJyuto2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtNozeiJyuto2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeiJyuto2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtNozeiJyuto2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtNozeiJyuto2.Location = New System.Drawing.Point(380, 50)
        Me.txtNozeiJyuto2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtNozeiJyuto2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtNozeiJyuto2.Name = "txtNozeiJyuto2"
        Me.txtNozeiJyuto2.ReadOnly = True
        Me.txtNozeiJyuto2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeiJyuto2.Size = New System.Drawing.Size(115, 21)
        Me.txtNozeiJyuto2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeiJyuto2.TabIndex = 6
        Me.txtNozeiJyuto2.TabStop = False
        Me.txtNozeiJyuto2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNozeiJyuto2.Value = Nothing
        '
        'txtNozeiJyuto3
        '
        Me.txtNozeiJyuto3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNozeiJyuto3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNozeiJyuto3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNozeiJyuto3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNozeiJyuto3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNozeiJyuto3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNozeiJyuto3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtNozeiJyuto3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeiJyuto3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtNozeiJyuto3.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtNozeiJyuto3.Location = New System.Drawing.Point(531, 50)
        Me.txtNozeiJyuto3.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtNozeiJyuto3.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtNozeiJyuto3.Name = "txtNozeiJyuto3"
        Me.txtNozeiJyuto3.ReadOnly = True
        Me.txtNozeiJyuto3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeiJyuto3.Size = New System.Drawing.Size(115, 21)
        Me.txtNozeiJyuto3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeiJyuto3.TabIndex = 7
        Me.txtNozeiJyuto3.TabStop = False
        Me.txtNozeiJyuto3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNozeiJyuto3.Value = Nothing
        '
        'txtNozeiJyuto4
        '
        Me.txtNozeiJyuto4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNozeiJyuto4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNozeiJyuto4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNozeiJyuto4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNozeiJyuto4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNozeiJyuto4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNozeiJyuto4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtNozeiJyuto4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeiJyuto4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtNozeiJyuto4.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtNozeiJyuto4.Location = New System.Drawing.Point(680, 50)
        Me.txtNozeiJyuto4.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtNozeiJyuto4.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtNozeiJyuto4.Name = "txtNozeiJyuto4"
        Me.txtNozeiJyuto4.ReadOnly = True
        Me.txtNozeiJyuto4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeiJyuto4.Size = New System.Drawing.Size(115, 21)
        Me.txtNozeiJyuto4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeiJyuto4.TabIndex = 9
        Me.txtNozeiJyuto4.TabStop = False
        Me.txtNozeiJyuto4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNozeiJyuto4.Value = Nothing
        '
        'lblMinoTodofuken2
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblMinoTodofuken2.Appearance = Appearance19
        Me.lblMinoTodofuken2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinoTodofuken2.JustifyFull = True
        Me.lblMinoTodofuken2.JustifyPaddingLeft = 15
        Me.lblMinoTodofuken2.JustifyPaddingRight = 15
        Me.lblMinoTodofuken2.Location = New System.Drawing.Point(47, 259)
        Me.lblMinoTodofuken2.Name = "lblMinoTodofuken2"
        Me.lblMinoTodofuken2.Size = New System.Drawing.Size(139, 17)
        Me.lblMinoTodofuken2.TabIndex = 539
        Me.lblMinoTodofuken2.Text = "(均等割を含む。)"
        '
        'txtMinoHojinzei1
        '
        Me.txtMinoHojinzei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoHojinzei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoHojinzei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtMinoHojinzei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoHojinzei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoHojinzei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtMinoHojinzei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtMinoHojinzei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtMinoHojinzei1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtMinoHojinzei1.Location = New System.Drawing.Point(232, 103)
        Me.txtMinoHojinzei1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoHojinzei1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoHojinzei1.Name = "txtMinoHojinzei1"
        Me.txtMinoHojinzei1.ReadOnly = True
        Me.txtMinoHojinzei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoHojinzei1.Size = New System.Drawing.Size(115, 21)
        Me.txtMinoHojinzei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinzei1.TabIndex = 3
        Me.txtMinoHojinzei1.TabStop = False
        Me.txtMinoHojinzei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoHojinzei1.Value = Nothing
        '
        'txtMinoHojinzei2
        '
        Me.txtMinoHojinzei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMinoHojinzei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoHojinzei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtMinoHojinzei2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtMinoHojinzei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoHojinzei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtMinoHojinzei2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoHojinzei2.Location = New System.Drawing.Point(380, 103)
        Me.txtMinoHojinzei2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoHojinzei2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoHojinzei2.Name = "txtMinoHojinzei2"
        Me.txtMinoHojinzei2.ReadOnly = True
        Me.txtMinoHojinzei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoHojinzei2.Size = New System.Drawing.Size(115, 21)
        Me.txtMinoHojinzei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinzei2.TabIndex = 4
        Me.txtMinoHojinzei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoHojinzei2.Value = Nothing
        '
        'txtMinoHojinzei4
        '
        Me.txtMinoHojinzei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoHojinzei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoHojinzei4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtMinoHojinzei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoHojinzei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoHojinzei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtMinoHojinzei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtMinoHojinzei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtMinoHojinzei4.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtMinoHojinzei4.Location = New System.Drawing.Point(680, 104)
        Me.txtMinoHojinzei4.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoHojinzei4.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoHojinzei4.Name = "txtMinoHojinzei4"
        Me.txtMinoHojinzei4.NegativeColor = System.Drawing.Color.Black
        Me.txtMinoHojinzei4.ReadOnly = True
        Me.txtMinoHojinzei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoHojinzei4.Size = New System.Drawing.Size(115, 21)
        Me.txtMinoHojinzei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoHojinzei4.TabIndex = 14
        Me.txtMinoHojinzei4.TabStop = False
        Me.txtMinoHojinzei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoHojinzei4.Value = Nothing
        '
        'txtMinoTodofuken1
        '
        Me.txtMinoTodofuken1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoTodofuken1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoTodofuken1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtMinoTodofuken1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoTodofuken1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoTodofuken1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtMinoTodofuken1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtMinoTodofuken1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoTodofuken1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtMinoTodofuken1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtMinoTodofuken1.Location = New System.Drawing.Point(232, 252)
        Me.txtMinoTodofuken1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoTodofuken1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoTodofuken1.Name = "txtMinoTodofuken1"
        Me.txtMinoTodofuken1.ReadOnly = True
        Me.txtMinoTodofuken1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoTodofuken1.Size = New System.Drawing.Size(115, 21)
        Me.txtMinoTodofuken1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoTodofuken1.TabIndex = 7
        Me.txtMinoTodofuken1.TabStop = False
        Me.txtMinoTodofuken1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoTodofuken1.Value = Nothing
        '
        'txtMinoTodofuken2
        '
        Me.txtMinoTodofuken2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMinoTodofuken2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoTodofuken2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtMinoTodofuken2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoTodofuken2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMinoTodofuken2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoTodofuken2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoTodofuken2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtMinoTodofuken2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoTodofuken2.Location = New System.Drawing.Point(380, 252)
        Me.txtMinoTodofuken2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoTodofuken2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoTodofuken2.Name = "txtMinoTodofuken2"
        Me.txtMinoTodofuken2.ReadOnly = True
        Me.txtMinoTodofuken2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoTodofuken2.Size = New System.Drawing.Size(115, 21)
        Me.txtMinoTodofuken2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoTodofuken2.TabIndex = 8
        Me.txtMinoTodofuken2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoTodofuken2.Value = Nothing
        '
        'txtMinoTodofuken4
        '
        Me.txtMinoTodofuken4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoTodofuken4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoTodofuken4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtMinoTodofuken4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoTodofuken4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoTodofuken4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtMinoTodofuken4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtMinoTodofuken4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoTodofuken4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtMinoTodofuken4.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtMinoTodofuken4.Location = New System.Drawing.Point(680, 252)
        Me.txtMinoTodofuken4.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoTodofuken4.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoTodofuken4.Name = "txtMinoTodofuken4"
        Me.txtMinoTodofuken4.NegativeColor = System.Drawing.Color.Black
        Me.txtMinoTodofuken4.ReadOnly = True
        Me.txtMinoTodofuken4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoTodofuken4.Size = New System.Drawing.Size(115, 21)
        Me.txtMinoTodofuken4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoTodofuken4.TabIndex = 19
        Me.txtMinoTodofuken4.TabStop = False
        Me.txtMinoTodofuken4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoTodofuken4.Value = Nothing
        '
        'txtMinoShityoson1
        '
        Me.txtMinoShityoson1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoShityoson1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoShityoson1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtMinoShityoson1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoShityoson1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoShityoson1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtMinoShityoson1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtMinoShityoson1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShityoson1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtMinoShityoson1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtMinoShityoson1.Location = New System.Drawing.Point(232, 327)
        Me.txtMinoShityoson1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoShityoson1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoShityoson1.Name = "txtMinoShityoson1"
        Me.txtMinoShityoson1.ReadOnly = True
        Me.txtMinoShityoson1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoShityoson1.Size = New System.Drawing.Size(115, 21)
        Me.txtMinoShityoson1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShityoson1.TabIndex = 11
        Me.txtMinoShityoson1.TabStop = False
        Me.txtMinoShityoson1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoShityoson1.Value = Nothing
        '
        'txtMinoShityoson2
        '
        Me.txtMinoShityoson2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMinoShityoson2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoShityoson2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtMinoShityoson2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoShityoson2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMinoShityoson2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoShityoson2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShityoson2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtMinoShityoson2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtMinoShityoson2.Location = New System.Drawing.Point(380, 327)
        Me.txtMinoShityoson2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoShityoson2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoShityoson2.Name = "txtMinoShityoson2"
        Me.txtMinoShityoson2.ReadOnly = True
        Me.txtMinoShityoson2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoShityoson2.Size = New System.Drawing.Size(115, 21)
        Me.txtMinoShityoson2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShityoson2.TabIndex = 12
        Me.txtMinoShityoson2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoShityoson2.Value = Nothing
        '
        'txtMinoShityoson4
        '
        Me.txtMinoShityoson4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoShityoson4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinoShityoson4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtMinoShityoson4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinoShityoson4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMinoShityoson4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtMinoShityoson4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtMinoShityoson4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShityoson4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtMinoShityoson4.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtMinoShityoson4.Location = New System.Drawing.Point(680, 327)
        Me.txtMinoShityoson4.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtMinoShityoson4.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtMinoShityoson4.Name = "txtMinoShityoson4"
        Me.txtMinoShityoson4.NegativeColor = System.Drawing.Color.Black
        Me.txtMinoShityoson4.ReadOnly = True
        Me.txtMinoShityoson4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMinoShityoson4.Size = New System.Drawing.Size(115, 21)
        Me.txtMinoShityoson4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtMinoShityoson4.TabIndex = MeisaiMaxNumber
        Me.txtMinoShityoson4.TabStop = False
        Me.txtMinoShityoson4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinoShityoson4.Value = Nothing
        '
        'txtRiekiSashihikiGokei1
        '
        Me.txtRiekiSashihikiGokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiSashihikiGokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiSashihikiGokei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtRiekiSashihikiGokei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiekiSashihikiGokei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiSashihikiGokei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRiekiSashihikiGokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtRiekiSashihikiGokei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.FromRightEdge, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiSashihikiGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtRiekiSashihikiGokei1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtRiekiSashihikiGokei1.Location = New System.Drawing.Point(232, 381)
        Me.txtRiekiSashihikiGokei1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
    End Sub

End Class
