Partial Class frmHtsB06x03
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKokuzeiYoyugakuYokukiKurikoshigaku3
        '
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Name = "txtKokuzeiYoyugakuYokukiKurikoshigaku3"
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.ReadOnly = True
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.TabIndex = 43
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.TabStop = False
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Value = Nothing
        '
        'txtShichosonYoyugakuZenkikurikoshigaku3
        '
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Location = New System.Drawing.Point(210, 794)
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Name = "txtShichosonYoyugakuZenkikurikoshigaku3"
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.TabIndex = 47
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Value = Nothing
        '
        'txtDofukenYoyugakuZenkikurikoshigaku3
        '
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Location = New System.Drawing.Point(210, 755)
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Name = "txtDofukenYoyugakuZenkikurikoshigaku3"
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.TabIndex = 44
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Value = Nothing
        '
        'txtKokuzeiYoyugakuZenkikurikoshigaku3
        '
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Location = New System.Drawing.Point(210, 716)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Name = "txtKokuzeiYoyugakuZenkikurikoshigaku3"
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.TabIndex = 41
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(2, 823)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine26.TabIndex = 1063
        Me.JalnorexLine26.TabStop = False
        '
        'lblShichoson3
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Bottom"
        Me.lblShichoson3.Appearance = Appearance31
        Me.lblShichoson3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichoson3.JustifyFull = True
        Me.lblShichoson3.Location = New System.Drawing.Point(127, 795)
        Me.lblShichoson3.Name = "lblShichoson3"
        Me.lblShichoson3.Size = New System.Drawing.Size(55, 16)
        Me.lblShichoson3.TabIndex = 1062
        Me.lblShichoson3.Text = "市町村民税"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(125, 784)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine27.TabIndex = 1061
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(125, 745)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine29.TabIndex = 1060
        Me.JalnorexLine29.TabStop = False
        '
        'lblDofuken3
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Bottom"
        Me.lblDofuken3.Appearance = Appearance32
        Me.lblDofuken3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofuken3.JustifyFull = True
        Me.lblDofuken3.Location = New System.Drawing.Point(127, 757)
        Me.lblDofuken3.Name = "lblDofuken3"
        Me.lblDofuken3.Size = New System.Drawing.Size(55, 16)
        Me.lblDofuken3.TabIndex = 1059
        Me.lblDofuken3.Text = "道府県民税"
        '
        'lblKokuzei3
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Bottom"
        Me.lblKokuzei3.Appearance = Appearance33
        Me.lblKokuzei3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokuzei3.JustifyFull = True
        Me.lblKokuzei3.Location = New System.Drawing.Point(127, 718)
        Me.lblKokuzei3.Name = "lblKokuzei3"
        Me.lblKokuzei3.Size = New System.Drawing.Size(55, 16)
        Me.lblKokuzei3.TabIndex = 1058
        Me.lblKokuzei3.Text = "国税"
        '
        'lblYen8
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblYen8.Appearance = Appearance34
        Me.lblYen8.AutoSize = True
        Me.lblYen8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen8.Location = New System.Drawing.Point(805, 591)
        Me.lblYen8.Name = "lblYen8"
        Me.lblYen8.Size = New System.Drawing.Size(17, 14)
        Me.lblYen8.TabIndex = 1054
        Me.lblYen8.Text = "円"
        '
        'txtKojoGendogakuOverYokukiKurikoshigaku2
        '
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Location = New System.Drawing.Point(724, 678)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Name = "txtKojoGendogakuOverYokukiKurikoshigaku2"
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.ReadOnly = True
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.TabIndex = 38
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.TabStop = False
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Value = Nothing
        '
        'lblSoto4
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblSoto4.Appearance = Appearance35
        Me.lblSoto4.AutoSize = True
        Me.lblSoto4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoto4.Location = New System.Drawing.Point(622, 633)
        Me.lblSoto4.Name = "lblSoto4"
        Me.lblSoto4.Size = New System.Drawing.Size(17, 14)
        Me.lblSoto4.TabIndex = 1050
        Me.lblSoto4.Text = "外"
        '
        'txtKojoGendogakuOverZenkikurikoshigaku2
        '
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Location = New System.Drawing.Point(520, 678)
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Name = "txtKojoGendogakuOverZenkikurikoshigaku2"
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.TabIndex = 35
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoGendogakuOverZenkikurikoshigaku2.Value = Nothing
        '
        'txtShichosonYoyugakuYokukiKurikoshigaku2
        '
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Location = New System.Drawing.Point(417, 678)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Name = "txtShichosonYoyugakuYokukiKurikoshigaku2"
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.ReadOnly = True
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.TabIndex = 34
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.TabStop = False
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Value = Nothing
        '
        'txtDofukenYoyugakuYokukiKurikoshigaku2
        '
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Location = New System.Drawing.Point(417, 638)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Name = "txtDofukenYoyugakuYokukiKurikoshigaku2"
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.ReadOnly = True
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.TabIndex = 31
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.TabStop = False
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Value = Nothing
        '
        'txtKokuzeiYoyugakuYokukiKurikoshigaku2
        '
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Location = New System.Drawing.Point(417, 605)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Name = "txtKokuzeiYoyugakuYokukiKurikoshigaku2"
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.ReadOnly = True
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.TabIndex = 28
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.TabStop = False
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Value = Nothing
        '
        'lblYen7
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblYen7.Appearance = Appearance36
        Me.lblYen7.AutoSize = True
        Me.lblYen7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen7.Location = New System.Drawing.Point(498, 591)
        Me.lblYen7.Name = "lblYen7"
        Me.lblYen7.Size = New System.Drawing.Size(17, 14)
        Me.lblYen7.TabIndex = 1045
        Me.lblYen7.Text = "円"
        '
        'txtShichosonYoyugakuZenkikurikoshigaku2
        '
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Location = New System.Drawing.Point(210, 678)
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Name = "txtShichosonYoyugakuZenkikurikoshigaku2"
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.TabIndex = 32
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShichosonYoyugakuZenkikurikoshigaku2.Value = Nothing
        '
        'txtDofukenYoyugakuZenkikurikoshigaku2
        '
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.Location = New System.Drawing.Point(210, 638)
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuZenkikurikoshigaku2.Name = "txtDofukenYoyugakuZenkikurikoshigaku2"
    End Sub

End Class
