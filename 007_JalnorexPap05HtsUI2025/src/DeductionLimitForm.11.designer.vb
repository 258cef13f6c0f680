Option Strict Off

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Infragistics.Win
Imports Jalnorex.Pap05.Framework.Data

Partial Class frmHtsB06x03
    Inherits frmHtsTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '        'txtTotalDofukenYoyugakuYokukiKurikoshigaku
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.Name = "txtTotalDofukenYoyugakuYokukiKurikoshigaku"
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.ReadOnly = True
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.TabIndex = 104
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.TabStop = False
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.Value = Nothing
        '        'txtTotalKokuzeiYoyugakuYokukiKurikoshigaku
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.CurrentValue
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(417, 1185)
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Name = "txtTotalKokuzeiYoyugakuYokukiKurikoshigaku"
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.ReadOnly = True
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.TabIndex = 101
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.TabStop = False
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku.Value = Nothing
        '        'lblShichoson7
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Bottom"
        Me.lblShichoson7.Appearance = Appearance33
        Me.lblShichoson7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichoson7.JustifyFull = True
        Me.lblShichoson7.Location = New System.Drawing.Point(127, 1263)
        Me.lblShichoson7.Name = "lblShichoson7"
        Me.lblShichoson7.Size = New System.Drawing.Size(55, 16)
        Me.lblShichoson7.TabIndex = 1153
        Me.lblShichoson7.Text = "市町村民税"
        '        'JalnorexLine53
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(125, 1252)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine53.TabIndex = 1152
        Me.JalnorexLine53.TabStop = False
        '        'JalnorexLine54
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(125, 1213)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine54.TabIndex = 1151
        Me.JalnorexLine54.TabStop = False
        '        'lblDofuken7
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Bottom"
        Me.lblDofuken7.Appearance = Appearance34
        Me.lblDofuken7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofuken7.JustifyFull = True
        Me.lblDofuken7.Location = New System.Drawing.Point(127, 1225)
        Me.lblDofuken7.Name = "lblDofuken7"
        Me.lblDofuken7.Size = New System.Drawing.Size(55, 16)
        Me.lblDofuken7.TabIndex = 1150
        Me.lblDofuken7.Text = "道府県民税"
        '        'lblKokuzei7
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Bottom"
        Me.lblKokuzei7.Appearance = Appearance35
        Me.lblKokuzei7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokuzei7.JustifyFull = True
        Me.lblKokuzei7.Location = New System.Drawing.Point(127, 1186)
        Me.lblKokuzei7.Name = "lblKokuzei7"
        Me.lblKokuzei7.Size = New System.Drawing.Size(55, 16)
        Me.lblKokuzei7.TabIndex = 1149
        Me.lblKokuzei7.Text = "国税"
        '        'txtKojoGendogakuOverYokukiKurikoshigaku6
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.CurrentValue
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Location = New System.Drawing.Point(724, 1145)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Name = "txtKojoGendogakuOverYokukiKurikoshigaku6"
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.ReadOnly = True
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.TabIndex = 98
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.TabStop = False
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverYokukiKurikoshigaku6.Value = Nothing
        '        'lblSoto8
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblSoto8.Appearance = Appearance38
        Me.lblSoto8.AutoSize = True
        Me.lblSoto8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoto8.Location = New System.Drawing.Point(622, 1101)
        Me.lblSoto8.Name = "lblSoto8"
        Me.lblSoto8.Size = New System.Drawing.Size(17, 14)
        Me.lblSoto8.TabIndex = 1142
        Me.lblSoto8.Text = "外"
        '        'txtKojoGendogakuOverZenkikurikoshigaku6
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.CurrentValue
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Location = New System.Drawing.Point(520, 1145)
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Name = "txtKojoGendogakuOverZenkikurikoshigaku6"
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.TabIndex = 95
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Value = Nothing
        '        'txtShichosonYoyugakuYokukiKurikoshigaku6
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.CurrentValue
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Location = New System.Drawing.Point(417, 1145)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Name = "txtShichosonYoyugakuYokukiKurikoshigaku6"
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.ReadOnly = True
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.TabIndex = 94
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.TabStop = False
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuYokukiKurikoshigaku6.Value = Nothing
        '        'txtDofukenYoyugakuYokukiKurikoshigaku6
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.CurrentValue
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Location = New System.Drawing.Point(417, 1108)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Name = "txtDofukenYoyugakuYokukiKurikoshigaku6"
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.ReadOnly = True
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.TabIndex = 91
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.TabStop = False
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Value = Nothing
        '        'txtKokuzeiYoyugakuYokukiKurikoshigaku6
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.CurrentValue
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Location = New System.Drawing.Point(417, 1067)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Name = "txtKokuzeiYoyugakuYokukiKurikoshigaku6"
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.ReadOnly = True
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.TabIndex = 88
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.TabStop = False
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Value = Nothing
        '        'txtShichosonYoyugakuZenkikurikoshigaku6
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.CurrentValue
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Location = New System.Drawing.Point(210, 1145)
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Name = "txtShichosonYoyugakuZenkikurikoshigaku6"
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.TabIndex = 92
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Value = Nothing
        '        'txtDofukenYoyugakuZenkikurikoshigaku6
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.CurrentValue
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Location = New System.Drawing.Point(210, 1107)
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Name = "txtDofukenYoyugakuZenkikurikoshigaku6"
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.TabIndex = 89
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Value = Nothing
        '        'txtKokuzeiYoyugakuZenkikurikoshigaku6
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.CurrentValue
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Location = New System.Drawing.Point(210, 1067)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Name = "txtKokuzeiYoyugakuZenkikurikoshigaku6"
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.TabIndex = 86
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Value = Nothing
        '        'JalnorexLine46
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(2, 1174)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine46.TabIndex = 1131
        Me.JalnorexLine46.TabStop = False
        '        'lblShichoson6
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Bottom"
        Me.lblShichoson6.Appearance = Appearance36
        Me.lblShichoson6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichoson6.JustifyFull = True
        Me.lblShichoson6.Location = New System.Drawing.Point(127, 1146)
        Me.lblShichoson6.Name = "lblShichoson6"
        Me.lblShichoson6.Size = New System.Drawing.Size(55, 16)
        Me.lblShichoson6.TabIndex = 1130
        Me.lblShichoson6.Text = "市町村民税"
        '        'JalnorexLine47
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(125, 1135)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine47.TabIndex = 1129
        Me.JalnorexLine47.TabStop = False
        '        'JalnorexLine48
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(125, 1096)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine48.TabIndex = 1128
        Me.JalnorexLine48.TabStop = False
        '        'lblDofuken6
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Bottom"
        Me.lblDofuken6.Appearance = Appearance37
        Me.lblDofuken6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofuken6.JustifyFull = True
        Me.lblDofuken6.Location = New System.Drawing.Point(127, 1108)
        Me.lblDofuken6.Name = "lblDofuken6"
        Me.lblDofuken6.Size = New System.Drawing.Size(55, 16)
        Me.lblDofuken6.TabIndex = 1127
        Me.lblDofuken6.Text = "道府県民税"
    End Sub
#End Region

End Class
