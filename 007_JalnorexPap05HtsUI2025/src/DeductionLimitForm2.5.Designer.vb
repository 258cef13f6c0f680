Partial Class frmHtsC07x02x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'NOTE: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtZen3nenKojoGendogakuOverKei
        '
        Me.txtZen3nenKojoGendogakuOverKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZen3nenKojoGendogakuOverKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZen3nenKojoGendogakuOverKei.Name = "txtZen3nenKojoGendogakuOverKei"
        Me.txtZen3nenKojoGendogakuOverKei.ReadOnly = True
        Me.txtZen3nenKojoGendogakuOverKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZen3nenKojoGendogakuOverKei.Size = New System.Drawing.Size(124, 20)
        Me.txtZen3nenKojoGendogakuOverKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoGendogakuOverKei.TabIndex = 6
        Me.txtZen3nenKojoGendogakuOverKei.TabStop = False
        Me.txtZen3nenKojoGendogakuOverKei.Value = Nothing
        '
        'lblZen3nenKojoGendogakuOverShichosonZeiNo
        '
        Me.lblZen3nenKojoGendogakuOverShichosonZeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZen3nenKojoGendogakuOverShichosonZeiNo.IsEllipse = True
        Me.lblZen3nenKojoGendogakuOverShichosonZeiNo.Location = New System.Drawing.Point(604, 114)
        Me.lblZen3nenKojoGendogakuOverShichosonZeiNo.Name = "lblZen3nenKojoGendogakuOverShichosonZeiNo"
        Me.lblZen3nenKojoGendogakuOverShichosonZeiNo.Size = New System.Drawing.Size(21, 21)
        Me.lblZen3nenKojoGendogakuOverShichosonZeiNo.TabIndex = 2344
        Me.lblZen3nenKojoGendogakuOverShichosonZeiNo.TabStop = False
        Me.lblZen3nenKojoGendogakuOverShichosonZeiNo.Text = "25"
        Me.lblZen3nenKojoGendogakuOverShichosonZeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZen3nenKojoGendogakuOverKokuzeiNo
        '
        Me.lblZen3nenKojoGendogakuOverKokuzeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZen3nenKojoGendogakuOverKokuzeiNo.IsEllipse = True
        Me.lblZen3nenKojoGendogakuOverKokuzeiNo.Location = New System.Drawing.Point(604, 16)
        Me.lblZen3nenKojoGendogakuOverKokuzeiNo.Name = "lblZen3nenKojoGendogakuOverKokuzeiNo"
        Me.lblZen3nenKojoGendogakuOverKokuzeiNo.Size = New System.Drawing.Size(21, 21)
        Me.lblZen3nenKojoGendogakuOverKokuzeiNo.TabIndex = 2327
        Me.lblZen3nenKojoGendogakuOverKokuzeiNo.TabStop = False
        Me.lblZen3nenKojoGendogakuOverKokuzeiNo.Text = "23"
        Me.lblZen3nenKojoGendogakuOverKokuzeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZen3nenKojoGendogakuOverDofukenZeiNo
        '
        Me.lblZen3nenKojoGendogakuOverDofukenZeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZen3nenKojoGendogakuOverDofukenZeiNo.IsEllipse = True
        Me.lblZen3nenKojoGendogakuOverDofukenZeiNo.Location = New System.Drawing.Point(604, 64)
        Me.lblZen3nenKojoGendogakuOverDofukenZeiNo.Name = "lblZen3nenKojoGendogakuOverDofukenZeiNo"
        Me.lblZen3nenKojoGendogakuOverDofukenZeiNo.Size = New System.Drawing.Size(21, 21)
        Me.lblZen3nenKojoGendogakuOverDofukenZeiNo.TabIndex = 2337
        Me.lblZen3nenKojoGendogakuOverDofukenZeiNo.TabStop = False
        Me.lblZen3nenKojoGendogakuOverDofukenZeiNo.Text = "24"
        Me.lblZen3nenKojoGendogakuOverDofukenZeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZen3nenKojoGendogakuOverKeiNo
        '
        Me.lblZen3nenKojoGendogakuOverKeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZen3nenKojoGendogakuOverKeiNo.IsEllipse = True
        Me.lblZen3nenKojoGendogakuOverKeiNo.Location = New System.Drawing.Point(604, 164)
        Me.lblZen3nenKojoGendogakuOverKeiNo.Name = "lblZen3nenKojoGendogakuOverKeiNo"
        Me.lblZen3nenKojoGendogakuOverKeiNo.Size = New System.Drawing.Size(21, 21)
        Me.lblZen3nenKojoGendogakuOverKeiNo.TabIndex = 2365
        Me.lblZen3nenKojoGendogakuOverKeiNo.TabStop = False
        Me.lblZen3nenKojoGendogakuOverKeiNo.Text = "26"
        Me.lblZen3nenKojoGendogakuOverKeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(593, 0)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 200)
        Me.JalnorexLine27.TabIndex = 2362
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(202, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 200)
        Me.JalnorexLine26.TabIndex = 2361
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(514, 150)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(308, 1)
        Me.JalnorexLine25.TabIndex = 2360
        Me.JalnorexLine25.TabStop = False
        '
        'txtZen3nenKojoGendogakuOverShichosonZei
        '
        Me.txtZen3nenKojoGendogakuOverShichosonZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoGendogakuOverShichosonZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZen3nenKojoGendogakuOverShichosonZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZen3nenKojoGendogakuOverShichosonZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZen3nenKojoGendogakuOverShichosonZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoGendogakuOverShichosonZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZen3nenKojoGendogakuOverShichosonZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoGendogakuOverShichosonZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoGendogakuOverShichosonZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZen3nenKojoGendogakuOverShichosonZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoGendogakuOverShichosonZei.Location = New System.Drawing.Point(670, 115)
        Me.txtZen3nenKojoGendogakuOverShichosonZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZen3nenKojoGendogakuOverShichosonZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZen3nenKojoGendogakuOverShichosonZei.Name = "txtZen3nenKojoGendogakuOverShichosonZei"
        Me.txtZen3nenKojoGendogakuOverShichosonZei.ReadOnly = True
        Me.txtZen3nenKojoGendogakuOverShichosonZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZen3nenKojoGendogakuOverShichosonZei.Size = New System.Drawing.Size(124, 20)
        Me.txtZen3nenKojoGendogakuOverShichosonZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoGendogakuOverShichosonZei.TabIndex = 5
        Me.txtZen3nenKojoGendogakuOverShichosonZei.TabStop = False
        Me.txtZen3nenKojoGendogakuOverShichosonZei.Value = Nothing
        '
        'txtZen3nenKojoGendogakuOverDofukenZei
        '
        Me.txtZen3nenKojoGendogakuOverDofukenZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoGendogakuOverDofukenZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZen3nenKojoGendogakuOverDofukenZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZen3nenKojoGendogakuOverDofukenZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZen3nenKojoGendogakuOverDofukenZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoGendogakuOverDofukenZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZen3nenKojoGendogakuOverDofukenZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoGendogakuOverDofukenZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoGendogakuOverDofukenZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZen3nenKojoGendogakuOverDofukenZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoGendogakuOverDofukenZei.Location = New System.Drawing.Point(670, 65)
        Me.txtZen3nenKojoGendogakuOverDofukenZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZen3nenKojoGendogakuOverDofukenZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZen3nenKojoGendogakuOverDofukenZei.Name = "txtZen3nenKojoGendogakuOverDofukenZei"
        Me.txtZen3nenKojoGendogakuOverDofukenZei.ReadOnly = True
        Me.txtZen3nenKojoGendogakuOverDofukenZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZen3nenKojoGendogakuOverDofukenZei.Size = New System.Drawing.Size(124, 20)
        Me.txtZen3nenKojoGendogakuOverDofukenZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoGendogakuOverDofukenZei.TabIndex = 4
        Me.txtZen3nenKojoGendogakuOverDofukenZei.TabStop = False
        Me.txtZen3nenKojoGendogakuOverDofukenZei.Value = Nothing
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(514, 100)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(308, 1)
        Me.JalnorexLine21.TabIndex = 2355
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(514, 0)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 200)
        Me.JalnorexLine22.TabIndex = 2354
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(514, 50)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(308, 1)
        Me.JalnorexLine23.TabIndex = 2353
        Me.JalnorexLine23.TabStop = False
        '
        'txtZen3nenKojoGendogakuOverKokuzei
        '
        Me.txtZen3nenKojoGendogakuOverKokuzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoGendogakuOverKokuzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZen3nenKojoGendogakuOverKokuzei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZen3nenKojoGendogakuOverKokuzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZen3nenKojoGendogakuOverKokuzei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoGendogakuOverKokuzei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZen3nenKojoGendogakuOverKokuzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoGendogakuOverKokuzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoGendogakuOverKokuzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZen3nenKojoGendogakuOverKokuzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoGendogakuOverKokuzei.Location = New System.Drawing.Point(670, 17)
        Me.txtZen3nenKojoGendogakuOverKokuzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZen3nenKojoGendogakuOverKokuzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZen3nenKojoGendogakuOverKokuzei.Name = "txtZen3nenKojoGendogakuOverKokuzei"
        Me.txtZen3nenKojoGendogakuOverKokuzei.ReadOnly = True
        Me.txtZen3nenKojoGendogakuOverKokuzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZen3nenKojoGendogakuOverKokuzei.Size = New System.Drawing.Size(124, 20)
        Me.txtZen3nenKojoGendogakuOverKokuzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoGendogakuOverKokuzei.TabIndex = 3
        Me.txtZen3nenKojoGendogakuOverKokuzei.TabStop = False
        Me.txtZen3nenKojoGendogakuOverKokuzei.Value = Nothing
        '
        'lblZen3nenKojoGendogakuOverKokuzei4
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoGendogakuOverKokuzei4.Appearance = Appearance37
        Me.lblZen3nenKojoGendogakuOverKokuzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoGendogakuOverKokuzei4.Location = New System.Drawing.Point(413, 126)
        Me.lblZen3nenKojoGendogakuOverKokuzei4.Name = "lblZen3nenKojoGendogakuOverKokuzei4"
        Me.lblZen3nenKojoGendogakuOverKokuzei4.Size = New System.Drawing.Size(100, 20)
        Me.lblZen3nenKojoGendogakuOverKokuzei4.TabIndex = 2331
        Me.lblZen3nenKojoGendogakuOverKokuzei4.Text = "期への繰越額"
        '
        'lblZen3nenKojoGendogakuOverKokuzei3
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoGendogakuOverKokuzei3.Appearance = Appearance38
        Me.lblZen3nenKojoGendogakuOverKokuzei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoGendogakuOverKokuzei3.JustifyFull = True
        Me.lblZen3nenKojoGendogakuOverKokuzei3.Location = New System.Drawing.Point(412, 100)
        Me.lblZen3nenKojoGendogakuOverKokuzei3.Name = "lblZen3nenKojoGendogakuOverKokuzei3"
        Me.lblZen3nenKojoGendogakuOverKokuzei3.Size = New System.Drawing.Size(100, 20)
        Me.lblZen3nenKojoGendogakuOverKokuzei3.TabIndex = 2330
        Me.lblZen3nenKojoGendogakuOverKokuzei3.Text = "る外国税額の当"
        '
        'lblZen3nenKojoGendogakuOverKokuzei2
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoGendogakuOverKokuzei2.Appearance = Appearance39
        Me.lblZen3nenKojoGendogakuOverKokuzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoGendogakuOverKokuzei2.JustifyFull = True
        Me.lblZen3nenKojoGendogakuOverKokuzei2.Location = New System.Drawing.Point(413, 74)
        Me.lblZen3nenKojoGendogakuOverKokuzei2.Name = "lblZen3nenKojoGendogakuOverKokuzei2"
        Me.lblZen3nenKojoGendogakuOverKokuzei2.Size = New System.Drawing.Size(100, 20)
        Me.lblZen3nenKojoGendogakuOverKokuzei2.TabIndex = 2329
        Me.lblZen3nenKojoGendogakuOverKokuzei2.Text = "除限度額を超え"
        '
        'lblZen3nenKojoGendogaku1
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoGendogaku1.Appearance = Appearance40
        Me.lblZen3nenKojoGendogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoGendogaku1.JustifyFull = True
        Me.lblZen3nenKojoGendogaku1.Location = New System.Drawing.Point(412, 48)
        Me.lblZen3nenKojoGendogaku1.Name = "lblZen3nenKojoGendogaku1"
        Me.lblZen3nenKojoGendogaku1.Size = New System.Drawing.Size(100, 20)
        Me.lblZen3nenKojoGendogaku1.TabIndex = 2328
        Me.lblZen3nenKojoGendogaku1.Text = "前３年以内の控"
        '
        'txtZen3nenKojoYoyuGakuShichosonZei
        '
        Me.txtZen3nenKojoYoyuGakuShichosonZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoYoyuGakuShichosonZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZen3nenKojoYoyuGakuShichosonZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZen3nenKojoYoyuGakuShichosonZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZen3nenKojoYoyuGakuShichosonZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoYoyuGakuShichosonZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZen3nenKojoYoyuGakuShichosonZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoYoyuGakuShichosonZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoYoyuGakuShichosonZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZen3nenKojoYoyuGakuShichosonZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoYoyuGakuShichosonZei.Location = New System.Drawing.Point(267, 155)
        Me.txtZen3nenKojoYoyuGakuShichosonZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZen3nenKojoYoyuGakuShichosonZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZen3nenKojoYoyuGakuShichosonZei.Name = "txtZen3nenKojoYoyuGakuShichosonZei"
        Me.txtZen3nenKojoYoyuGakuShichosonZei.ReadOnly = True
        Me.txtZen3nenKojoYoyuGakuShichosonZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZen3nenKojoYoyuGakuShichosonZei.Size = New System.Drawing.Size(124, 20)
        Me.txtZen3nenKojoYoyuGakuShichosonZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoYoyuGakuShichosonZei.TabIndex = 2
        Me.txtZen3nenKojoYoyuGakuShichosonZei.TabStop = False
        Me.txtZen3nenKojoYoyuGakuShichosonZei.Value = Nothing
        '
        'txtZen3nenKojoYoyuGakuDofukenZei
        '
        Me.txtZen3nenKojoYoyuGakuDofukenZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoYoyuGakuDofukenZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZen3nenKojoYoyuGakuDofukenZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZen3nenKojoYoyuGakuDofukenZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZen3nenKojoYoyuGakuDofukenZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoYoyuGakuDofukenZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZen3nenKojoYoyuGakuDofukenZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoYoyuGakuDofukenZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoYoyuGakuDofukenZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZen3nenKojoYoyuGakuDofukenZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoYoyuGakuDofukenZei.Location = New System.Drawing.Point(267, 90)
        Me.txtZen3nenKojoYoyuGakuDofukenZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZen3nenKojoYoyuGakuDofukenZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZen3nenKojoYoyuGakuDofukenZei.Name = "txtZen3nenKojoYoyuGakuDofukenZei"
        Me.txtZen3nenKojoYoyuGakuDofukenZei.ReadOnly = True
        Me.txtZen3nenKojoYoyuGakuDofukenZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZen3nenKojoYoyuGakuDofukenZei.Size = New System.Drawing.Size(124, 20)
        Me.txtZen3nenKojoYoyuGakuDofukenZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoYoyuGakuDofukenZei.TabIndex = 1
        Me.txtZen3nenKojoYoyuGakuDofukenZei.TabStop = False
        Me.txtZen3nenKojoYoyuGakuDofukenZei.Value = Nothing
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(123, 133)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(289, 1)
        Me.JalnorexLine18.TabIndex = 2320
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(123, 0)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 200)
        Me.JalnorexLine20.TabIndex = 2319
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(123, 67)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(289, 1)
        Me.JalnorexLine19.TabIndex = 2318
        Me.JalnorexLine19.TabStop = False
        '
        'txtZen3nenKojoYoyuGakuKokuzei
        '
        Me.txtZen3nenKojoYoyuGakuKokuzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoYoyuGakuKokuzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZen3nenKojoYoyuGakuKokuzei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZen3nenKojoYoyuGakuKokuzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZen3nenKojoYoyuGakuKokuzei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoYoyuGakuKokuzei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZen3nenKojoYoyuGakuKokuzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoYoyuGakuKokuzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoYoyuGakuKokuzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZen3nenKojoYoyuGakuKokuzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoYoyuGakuKokuzei.Location = New System.Drawing.Point(267, 28)
        Me.txtZen3nenKojoYoyuGakuKokuzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZen3nenKojoYoyuGakuKokuzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZen3nenKojoYoyuGakuKokuzei.Name = "txtZen3nenKojoYoyuGakuKokuzei"
        Me.txtZen3nenKojoYoyuGakuKokuzei.ReadOnly = True
        Me.txtZen3nenKojoYoyuGakuKokuzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.SwitchUpDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZen3nenKojoYoyuGakuKokuzei.Size = New System.Drawing.Size(124, 20)
        Me.txtZen3nenKojoYoyuGakuKokuzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoYoyuGakuKokuzei.TabIndex = 0
        Me.txtZen3nenKojoYoyuGakuKokuzei.TabStop = False
        Me.txtZen3nenKojoYoyuGakuKokuzei.Value = Nothing
        '
        'lblZen3nenKojoYoyuGakuShichosonZeiNo
        '
        Me.lblZen3nenKojoYoyuGakuShichosonZeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZen3nenKojoYoyuGakuShichosonZeiNo.IsEllipse = True
        Me.lblZen3nenKojoYoyuGakuShichosonZeiNo.Location = New System.Drawing.Point(213, 154)
        Me.lblZen3nenKojoYoyuGakuShichosonZeiNo.Name = "lblZen3nenKojoYoyuGakuShichosonZeiNo"
        Me.lblZen3nenKojoYoyuGakuShichosonZeiNo.Size = New System.Drawing.Size(21, 21)
        Me.lblZen3nenKojoYoyuGakuShichosonZeiNo.TabIndex = 2309
        Me.lblZen3nenKojoYoyuGakuShichosonZeiNo.TabStop = False
        Me.lblZen3nenKojoYoyuGakuShichosonZeiNo.Text = "22"
        Me.lblZen3nenKojoYoyuGakuShichosonZeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZen3nenKojoYoyuGakuDofukenZeiNo
        '
        Me.lblZen3nenKojoYoyuGakuDofukenZeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZen3nenKojoYoyuGakuDofukenZeiNo.IsEllipse = True
        Me.lblZen3nenKojoYoyuGakuDofukenZeiNo.Location = New System.Drawing.Point(213, 89)
        Me.lblZen3nenKojoYoyuGakuDofukenZeiNo.Name = "lblZen3nenKojoYoyuGakuDofukenZeiNo"
        Me.lblZen3nenKojoYoyuGakuDofukenZeiNo.Size = New System.Drawing.Size(21, 21)
        Me.lblZen3nenKojoYoyuGakuDofukenZeiNo.TabIndex = 2302
        Me.lblZen3nenKojoYoyuGakuDofukenZeiNo.TabStop = False
        Me.lblZen3nenKojoYoyuGakuDofukenZeiNo.Text = "21"
        Me.lblZen3nenKojoYoyuGakuDofukenZeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZen3nenKojoYoyuGaku4
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoYoyuGaku4.Appearance = Appearance41
        Me.lblZen3nenKojoYoyuGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoYoyuGaku4.Location = New System.Drawing.Point(11, 126)
        Me.lblZen3nenKojoYoyuGaku4.Name = "lblZen3nenKojoYoyuGaku4"
        Me.lblZen3nenKojoYoyuGaku4.Size = New System.Drawing.Size(100, 20)
        Me.lblZen3nenKojoYoyuGaku4.TabIndex = 2296
        Me.lblZen3nenKojoYoyuGaku4.Text = "算額"
        '
        'lblZen3nenKojoYoyuGaku3
        '
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoYoyuGaku3.Appearance = Appearance42
        Me.lblZen3nenKojoYoyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoYoyuGaku3.JustifyFull = True
        Me.lblZen3nenKojoYoyuGaku3.Location = New System.Drawing.Point(10, 100)
        Me.lblZen3nenKojoYoyuGaku3.Name = "lblZen3nenKojoYoyuGaku3"
        Me.lblZen3nenKojoYoyuGaku3.Size = New System.Drawing.Size(100, 20)
        Me.lblZen3nenKojoYoyuGaku3.TabIndex = 2295
        Me.lblZen3nenKojoYoyuGaku3.Text = "の限度額への加"
        '
        'lblZen3nenKojoYoyuGaku2
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoYoyuGaku2.Appearance = Appearance43
        Me.lblZen3nenKojoYoyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoYoyuGaku2.JustifyFull = True
        Me.lblZen3nenKojoYoyuGaku2.Location = New System.Drawing.Point(11, 74)
        Me.lblZen3nenKojoYoyuGaku2.Name = "lblZen3nenKojoYoyuGaku2"
        Me.lblZen3nenKojoYoyuGaku2.Size = New System.Drawing.Size(100, 20)
        Me.lblZen3nenKojoYoyuGaku2.TabIndex = 2294
        Me.lblZen3nenKojoYoyuGaku2.Text = "除余裕額の当期"
        '
        'lblZen3nenKojoYoyuGaku1
        '
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoYoyuGaku1.Appearance = Appearance44
        Me.lblZen3nenKojoYoyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoYoyuGaku1.JustifyFull = True
        Me.lblZen3nenKojoYoyuGaku1.Location = New System.Drawing.Point(10, 48)
        Me.lblZen3nenKojoYoyuGaku1.Name = "lblZen3nenKojoYoyuGaku1"
        Me.lblZen3nenKojoYoyuGaku1.Size = New System.Drawing.Size(100, 20)
        Me.lblZen3nenKojoYoyuGaku1.TabIndex = 2293
        Me.lblZen3nenKojoYoyuGaku1.Text = "前３年以内の控"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine17.TabIndex = 2264
        Me.JalnorexLine17.TabStop = False
        '
        'lblZen3nenKojoYoyuGakuKokuzeiNo
        '
        Me.lblZen3nenKojoYoyuGakuKokuzeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZen3nenKojoYoyuGakuKokuzeiNo.IsEllipse = True
        Me.lblZen3nenKojoYoyuGakuKokuzeiNo.Location = New System.Drawing.Point(213, 27)
        Me.lblZen3nenKojoYoyuGakuKokuzeiNo.Name = "lblZen3nenKojoYoyuGakuKokuzeiNo"
        Me.lblZen3nenKojoYoyuGakuKokuzeiNo.Size = New System.Drawing.Size(21, 21)
        Me.lblZen3nenKojoYoyuGakuKokuzeiNo.TabIndex = 2198
        Me.lblZen3nenKojoYoyuGakuKokuzeiNo.TabStop = False
        Me.lblZen3nenKojoYoyuGakuKokuzeiNo.Text = "20"
        Me.lblZen3nenKojoYoyuGakuKokuzeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(245, 0)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 200)
        Me.JalnorexLine28.TabIndex = 1017
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(636, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 200)
        Me.JalnorexLine31.TabIndex = 1018
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.Location = New System.Drawing.Point(411, 0)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 200)
        Me.JalnorexLine33.TabIndex = 1021
        Me.JalnorexLine33.TabStop = False
        '
    End Sub

End Class
