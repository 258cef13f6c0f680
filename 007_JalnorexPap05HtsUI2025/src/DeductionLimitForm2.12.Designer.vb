Partial Public Class frmHtsC07x02x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShichosonYoyugakuZenkikurikoshigaku3
        '
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.TabIndex = 32
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Value = Nothing
        '
        'lblShichoson3
        '
        appearance25.TextVAlignAsString = "Middle"
        Me.lblShichoson3.Appearance = appearance25
        Me.lblShichoson3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichoson3.JustifyFull = True
        Me.lblShichoson3.Location = New System.Drawing.Point(126, 383)
        Me.lblShichoson3.Name = "lblShichoson3"
        Me.lblShichoson3.Size = New System.Drawing.Size(74, 16)
        Me.lblShichoson3.TabIndex = 1345
        Me.lblShichoson3.Text = "市町村民税"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(123, 372)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine54.TabIndex = 1344
        Me.JalnorexLine54.TabStop = False
        '
        'txtDofukenYoyugakuZenkikurikoshigaku3
        '
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnEmpty
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.FlatVariant
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Location = New System.Drawing.Point(208, 344)
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Name = "txtDofukenYoyugakuZenkikurikoshigaku3"
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.TabIndex = 29
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuZenkikurikoshigaku3.Value = Nothing
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(123, 333)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine55.TabIndex = 1343
        Me.JalnorexLine55.TabStop = False
        '
        'txtKokuzeiYoyugakuZenkikurikoshigaku3
        '
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnEmpty
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.FlatVariant
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Location = New System.Drawing.Point(208, 307)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Name = "txtKokuzeiYoyugakuZenkikurikoshigaku3"
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.TabIndex = 26
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku3.Value = Nothing
        '
        'lblDofuken3
        '
        appearance26.TextVAlignAsString = "Middle"
        Me.lblDofuken3.Appearance = appearance26
        Me.lblDofuken3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofuken3.JustifyFull = True
        Me.lblDofuken3.Location = New System.Drawing.Point(126, 345)
        Me.lblDofuken3.Name = "lblDofuken3"
        Me.lblDofuken3.Size = New System.Drawing.Size(74, 16)
        Me.lblDofuken3.TabIndex = 1342
        Me.lblDofuken3.Text = "道府県民税"
        '
        'lblKokuzei3
        '
        appearance27.TextVAlignAsString = "Middle"
        Me.lblKokuzei3.Appearance = appearance27
        Me.lblKokuzei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokuzei3.JustifyFull = True
        Me.lblKokuzei3.Location = New System.Drawing.Point(126, 309)
        Me.lblKokuzei3.Name = "lblKokuzei3"
        Me.lblKokuzei3.Size = New System.Drawing.Size(74, 16)
        Me.lblKokuzei3.TabIndex = 1341
        Me.lblKokuzei3.Text = "国税"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(0, 299)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine53.TabIndex = 1330
        Me.JalnorexLine53.TabStop = False
        '
        'txtKojoGendogakuOverYokukiKurikoshigaku2
        '
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnEmpty
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.FlatVariant
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Location = New System.Drawing.Point(722, 270)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Name = "txtKojoGendogakuOverYokukiKurikoshigaku2"
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.ReadOnly = True
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.TabIndex = 23
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.TabStop = False
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverYokukiKurikoshigaku2.Value = Nothing
        '
        'txtShichosonYoyugakuYokukiKurikoshigaku2
        '
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnEmpty
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.FlatVariant
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Location = New System.Drawing.Point(415, 270)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Name = "txtShichosonYoyugakuYokukiKurikoshigaku2"
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.ReadOnly = True
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.TabIndex = 20
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.TabStop = False
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuYokukiKurikoshigaku2.Value = Nothing
        '
        'txtDofukenYoyugakuYokukiKurikoshigaku2
        '
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnEmpty
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.FlatVariant
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Location = New System.Drawing.Point(415, 232)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Name = "txtDofukenYoyugakuYokukiKurikoshigaku2"
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.ReadOnly = True
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.TabIndex = 17
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.TabStop = False
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuYokukiKurikoshigaku2.Value = Nothing
        '
        'txtKokuzeiYoyugakuYokukiKurikoshigaku2
        '
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnEmpty
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.FlatVariant
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Location = New System.Drawing.Point(415, 198)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Name = "txtKokuzeiYoyugakuYokukiKurikoshigaku2"
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.ReadOnly = True
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.TabIndex = 14
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.TabStop = False
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2.Value = Nothing
        '
        'txtKojoGendogakuOverTokiMinashigaku2
        '
        Me.txtKojoGendogakuOverTokiMinashigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiMinashigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiMinashigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnEmpty
        Me.txtKojoGendogakuOverTokiMinashigaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.FlatVariant
        Me.txtKojoGendogakuOverTokiMinashigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiMinashigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiMinashigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiMinashigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiMinashigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiMinashigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiMinashigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiMinashigaku2.Location = New System.Drawing.Point(620, 270)
        Me.txtKojoGendogakuOverTokiMinashigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiMinashigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiMinashigaku2.Name = "txtKojoGendogakuOverTokiMinashigaku2"
        Me.txtKojoGendogakuOverTokiMinashigaku2.ReadOnly = True
        Me.txtKojoGendogakuOverTokiMinashigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiMinashigaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiMinashigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiMinashigaku2.TabIndex = 22
        Me.txtKojoGendogakuOverTokiMinashigaku2.TabStop = False
        Me.txtKojoGendogakuOverTokiMinashigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiMinashigaku2.Value = Nothing
        '
        'txtShichosonYoyugakuTokiKasangaku2
        '
        Me.txtShichosonYoyugakuTokiKasangaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiKasangaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuTokiKasangaku2.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnEmpty
        Me.txtShichosonYoyugakuTokiKasangaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.FlatVariant
        Me.txtShichosonYoyugakuTokiKasangaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuTokiKasangaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiKasangaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuTokiKasangaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiKasangaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiKasangaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuTokiKasangaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiKasangaku2.Location = New System.Drawing.Point(312, 270)
        Me.txtShichosonYoyugakuTokiKasangaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuTokiKasangaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuTokiKasangaku2.Name = "txtShichosonYoyugakuTokiKasangaku2"
        Me.txtShichosonYoyugakuTokiKasangaku2.ReadOnly = True
        Me.txtShichosonYoyugakuTokiKasangaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuTokiKasangaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuTokiKasangaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiKasangaku2.TabIndex = 19
        Me.txtShichosonYoyugakuTokiKasangaku2.TabStop = False
        Me.txtShichosonYoyugakuTokiKasangaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuTokiKasangaku2.Value = Nothing
        '
        'txtDofukenYoyugakuTokiKasangaku2
        '
        Me.txtDofukenYoyugakuTokiKasangaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiKasangaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuTokiKasangaku2.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnEmpty
        Me.txtDofukenYoyugakuTokiKasangaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.FlatVariant
        Me.txtDofukenYoyugakuTokiKasangaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuTokiKasangaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiKasangaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuTokiKasangaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiKasangaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiKasangaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuTokiKasangaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiKasangaku2.Location = New System.Drawing.Point(312, 232)
        Me.txtDofukenYoyugakuTokiKasangaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuTokiKasangaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuTokiKasangaku2.Name = "txtDofukenYoyugakuTokiKasangaku2"
        Me.txtDofukenYoyugakuTokiKasangaku2.ReadOnly = True
        Me.txtDofukenYoyugakuTokiKasangaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuTokiKasangaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuTokiKasangaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiKasangaku2.TabIndex = 16
        Me.txtDofukenYoyugakuTokiKasangaku2.TabStop = False
        Me.txtDofukenYoyugakuTokiKasangaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuTokiKasangaku2.Value = Nothing
        '
        'txtKokuzeiYoyugakuTokiKasangaku2
        '
        Me.txtKokuzeiYoyugakuTokiKasangaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiKasangaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuTokiKasangaku2.ClearAction = GrapeCity.Win.Input.ClearAction.NullOnEmpty
        Me.txtKokuzeiYoyugakuTokiKasangaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.FlatVariant
        Me.txtKokuzeiYoyugakuTokiKasangaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuTokiKasangaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiKasangaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuTokiKasangaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiKasangaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiKasangaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuTokiKasangaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiKasangaku2.Location = New System.Drawing.Point(312, 198)
        Me.txtKokuzeiYoyugakuTokiKasangaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuTokiKasangaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuTokiKasangaku2.Name = "txtKokuzeiYoyugakuTokiKasangaku2"
        Me.txtKokuzeiYoyugakuTokiKasangaku2.ReadOnly = True
        Me.txtKokuzeiYoyugakuTokiKasangaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuTokiKasangaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuTokiKasangaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiKasangaku2.TabIndex = 13
        Me.txtKokuzeiYoyugakuTokiKasangaku2.TabStop = False
        Me.txtKokuzeiYoyugakuTokiKasangaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuTokiKasangaku2.Value = Nothing
        '
        'txtJigyoNendoTo2
        '
        Me.txtJigyoNendoTo2.ButtonWidth = 11
        Me.txtJigyoNendoTo2.CmbEraWidth = 22
        Me.txtJigyoNendoTo2.CmbNumWidth = 21
        Me.txtJigyoNendoTo2.Day = 0
        Me.txtJigyoNendoTo2.DefaultValue = New Date(0)
        Me.txtJigyoNendoTo2.Era = "令和"
        Me.txtJigyoNendoTo2.EraNumber = 5
        Me.txtJigyoNendoTo2.EraRangeDate = New Date(0)
        Me.txtJigyoNendoTo2.EraSetting = True
        Me.txtJigyoNendoTo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo2.Location = New System.Drawing.Point(4, 249)
        Me.txtJigyoNendoTo2.Month = 0
        Me.txtJigyoNendoTo2.Name = "txtJigyoNendoTo2"
        Me.txtJigyoNendoTo2.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoTo2.TabIndex = 11
        Me.txtJigyoNendoTo2.Value = New Date(0)
        Me.txtJigyoNendoTo2.Year = 0
        '
        'txtJigyoNendoFrom2
        '
        Me.txtJigyoNendoFrom2.ButtonWidth = 11
        Me.txtJigyoNendoFrom2.CmbEraWidth = 22
        Me.txtJigyoNendoFrom2.CmbNumWidth = 21
        Me.txtJigyoNendoFrom2.Day = 0
        Me.txtJigyoNendoFrom2.DefaultValue = New Date(0)
        Me.txtJigyoNendoFrom2.Era = "令和"
        Me.txtJigyoNendoFrom2.EraNumber = 5
        Me.txtJigyoNendoFrom2.EraRangeDate = New Date(0)
        Me.txtJigyoNendoFrom2.EraSetting = True
        Me.txtJigyoNendoFrom2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom2.Location = New System.Drawing.Point(4, 210)
        Me.txtJigyoNendoFrom2.Month = 0
        Me.txtJigyoNendoFrom2.Name = "txtJigyoNendoFrom2"
    End Sub

End Class
