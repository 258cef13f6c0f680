Partial Public Class frmHtsC07x02x01
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShichosonYoyugakuYokukiKurikoshigaku5
        '
        txtShichosonYoyugakuYokukiKurikoshigaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtShichosonYoyugakuYokukiKurikoshigaku5.DisabledForeColor = System.Drawing.Color.Black
        txtShichosonYoyugakuYokukiKurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtShichosonYoyugakuYokukiKurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtShichosonYoyugakuYokukiKurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShichosonYoyugakuYokukiKurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtShichosonYoyugakuYokukiKurikoshigaku5.Location = New System.Drawing.Point(415, 604)
        txtShichosonYoyugakuYokukiKurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtShichosonYoyugakuYokukiKurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtShichosonYoyugakuYokukiKurikoshigaku5.Name = "txtShichosonYoyugakuYokukiKurikoshigaku5"
        txtShichosonYoyugakuYokukiKurikoshigaku5.ReadOnly = True
        txtShichosonYoyugakuYokukiKurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtShichosonYoyugakuYokukiKurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        txtShichosonYoyugakuYokukiKurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtShichosonYoyugakuYokukiKurikoshigaku5.TabIndex = 62
        txtShichosonYoyugakuYokukiKurikoshigaku5.TabStop = False
        txtShichosonYoyugakuYokukiKurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtShichosonYoyugakuYokukiKurikoshigaku5.Value = Nothing
        '
        'txtDofukenYoyugakuYokukiKurikoshigaku5
        '
        txtDofukenYoyugakuYokukiKurikoshigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtDofukenYoyugakuYokukiKurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDofukenYoyugakuYokukiKurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        txtDofukenYoyugakuYokukiKurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        txtDofukenYoyugakuYokukiKurikoshigaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        txtDofukenYoyugakuYokukiKurikoshigaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtDofukenYoyugakuYokukiKurikoshigaku5.DisabledForeColor = System.Drawing.Color.Black
        txtDofukenYoyugakuYokukiKurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtDofukenYoyugakuYokukiKurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtDofukenYoyugakuYokukiKurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtDofukenYoyugakuYokukiKurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtDofukenYoyugakuYokukiKurikoshigaku5.Location = New System.Drawing.Point(415, 566)
        txtDofukenYoyugakuYokukiKurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtDofukenYoyugakuYokukiKurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtDofukenYoyugakuYokukiKurikoshigaku5.Name = "txtDofukenYoyugakuYokukiKurikoshigaku5"
        txtDofukenYoyugakuYokukiKurikoshigaku5.ReadOnly = True
        txtDofukenYoyugakuYokukiKurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtDofukenYoyugakuYokukiKurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        txtDofukenYoyugakuYokukiKurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtDofukenYoyugakuYokukiKurikoshigaku5.TabIndex = 59
        txtDofukenYoyugakuYokukiKurikoshigaku5.TabStop = False
        txtDofukenYoyugakuYokukiKurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtDofukenYoyugakuYokukiKurikoshigaku5.Value = Nothing
        '
        'txtKokuzeiYoyugakuYokukiKurikoshigaku5
        '
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.DisabledForeColor = System.Drawing.Color.Black
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.Location = New System.Drawing.Point(415, 529)
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.Name = "txtKokuzeiYoyugakuYokukiKurikoshigaku5"
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.ReadOnly = True
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.TabIndex = 56
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.TabStop = False
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKokuzeiYoyugakuYokukiKurikoshigaku5.Value = Nothing
        '
        'txtKojoGendogakuOverTokiMinashigaku5
        '
        txtKojoGendogakuOverTokiMinashigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKojoGendogakuOverTokiMinashigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKojoGendogakuOverTokiMinashigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        txtKojoGendogakuOverTokiMinashigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        txtKojoGendogakuOverTokiMinashigaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        txtKojoGendogakuOverTokiMinashigaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKojoGendogakuOverTokiMinashigaku5.DisabledForeColor = System.Drawing.Color.Black
        txtKojoGendogakuOverTokiMinashigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtKojoGendogakuOverTokiMinashigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKojoGendogakuOverTokiMinashigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKojoGendogakuOverTokiMinashigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtKojoGendogakuOverTokiMinashigaku5.Location = New System.Drawing.Point(620, 604)
        txtKojoGendogakuOverTokiMinashigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKojoGendogakuOverTokiMinashigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKojoGendogakuOverTokiMinashigaku5.Name = "txtKojoGendogakuOverTokiMinashigaku5"
        txtKojoGendogakuOverTokiMinashigaku5.ReadOnly = True
        txtKojoGendogakuOverTokiMinashigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtKojoGendogakuOverTokiMinashigaku5.Size = New System.Drawing.Size(95, 21)
        txtKojoGendogakuOverTokiMinashigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKojoGendogakuOverTokiMinashigaku5.TabIndex = 64
        txtKojoGendogakuOverTokiMinashigaku5.TabStop = False
        txtKojoGendogakuOverTokiMinashigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKojoGendogakuOverTokiMinashigaku5.Value = Nothing
        '
        'txtShichosonYoyugakuTokiKasangaku5
        '
        txtShichosonYoyugakuTokiKasangaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtShichosonYoyugakuTokiKasangaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtShichosonYoyugakuTokiKasangaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        txtShichosonYoyugakuTokiKasangaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        txtShichosonYoyugakuTokiKasangaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        txtShichosonYoyugakuTokiKasangaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtShichosonYoyugakuTokiKasangaku5.DisabledForeColor = System.Drawing.Color.Black
        txtShichosonYoyugakuTokiKasangaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtShichosonYoyugakuTokiKasangaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtShichosonYoyugakuTokiKasangaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShichosonYoyugakuTokiKasangaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtShichosonYoyugakuTokiKasangaku5.Location = New System.Drawing.Point(312, 604)
        txtShichosonYoyugakuTokiKasangaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtShichosonYoyugakuTokiKasangaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtShichosonYoyugakuTokiKasangaku5.Name = "txtShichosonYoyugakuTokiKasangaku5"
        txtShichosonYoyugakuTokiKasangaku5.ReadOnly = True
        txtShichosonYoyugakuTokiKasangaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtShichosonYoyugakuTokiKasangaku5.Size = New System.Drawing.Size(95, 21)
        txtShichosonYoyugakuTokiKasangaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtShichosonYoyugakuTokiKasangaku5.TabIndex = 61
        txtShichosonYoyugakuTokiKasangaku5.TabStop = False
        txtShichosonYoyugakuTokiKasangaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtShichosonYoyugakuTokiKasangaku5.Value = Nothing
        '
        'txtDofukenYoyugakuTokiKasangaku5
        '
        txtDofukenYoyugakuTokiKasangaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtDofukenYoyugakuTokiKasangaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDofukenYoyugakuTokiKasangaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        txtDofukenYoyugakuTokiKasangaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        txtDofukenYoyugakuTokiKasangaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        txtDofukenYoyugakuTokiKasangaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtDofukenYoyugakuTokiKasangaku5.DisabledForeColor = System.Drawing.Color.Black
        txtDofukenYoyugakuTokiKasangaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtDofukenYoyugakuTokiKasangaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtDofukenYoyugakuTokiKasangaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtDofukenYoyugakuTokiKasangaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtDofukenYoyugakuTokiKasangaku5.Location = New System.Drawing.Point(312, 566)
        txtDofukenYoyugakuTokiKasangaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtDofukenYoyugakuTokiKasangaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtDofukenYoyugakuTokiKasangaku5.Name = "txtDofukenYoyugakuTokiKasangaku5"
        txtDofukenYoyugakuTokiKasangaku5.ReadOnly = True
        txtDofukenYoyugakuTokiKasangaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtDofukenYoyugakuTokiKasangaku5.Size = New System.Drawing.Size(95, 21)
        txtDofukenYoyugakuTokiKasangaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtDofukenYoyugakuTokiKasangaku5.TabIndex = 58
        txtDofukenYoyugakuTokiKasangaku5.TabStop = False
        txtDofukenYoyugakuTokiKasangaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtDofukenYoyugakuTokiKasangaku5.Value = Nothing
        '
        'txtKokuzeiYoyugakuTokiKasangaku5
        '
        txtKokuzeiYoyugakuTokiKasangaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKokuzeiYoyugakuTokiKasangaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKokuzeiYoyugakuTokiKasangaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        txtKokuzeiYoyugakuTokiKasangaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        txtKokuzeiYoyugakuTokiKasangaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        txtKokuzeiYoyugakuTokiKasangaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKokuzeiYoyugakuTokiKasangaku5.DisabledForeColor = System.Drawing.Color.Black
        txtKokuzeiYoyugakuTokiKasangaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtKokuzeiYoyugakuTokiKasangaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKokuzeiYoyugakuTokiKasangaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKokuzeiYoyugakuTokiKasangaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        txtKokuzeiYoyugakuTokiKasangaku5.Location = New System.Drawing.Point(312, 529)
        txtKokuzeiYoyugakuTokiKasangaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKokuzeiYoyugakuTokiKasangaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKokuzeiYoyugakuTokiKasangaku5.Name = "txtKokuzeiYoyugakuTokiKasangaku5"
        txtKokuzeiYoyugakuTokiKasangaku5.ReadOnly = True
        txtKokuzeiYoyugakuTokiKasangaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtKokuzeiYoyugakuTokiKasangaku5.Size = New System.Drawing.Size(95, 21)
        txtKokuzeiYoyugakuTokiKasangaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKokuzeiYoyugakuTokiKasangaku5.TabIndex = 55
        txtKokuzeiYoyugakuTokiKasangaku5.TabStop = False
        txtKokuzeiYoyugakuTokiKasangaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKokuzeiYoyugakuTokiKasangaku5.Value = Nothing
        '
        'txtJigyoNendoTo5
        '
        txtJigyoNendoTo5.ButtonWidth = 11
        txtJigyoNendoTo5.CmbEraWidth = 22
        txtJigyoNendoTo5.CmbNumWidth = 21
        txtJigyoNendoTo5.Day = 0
        txtJigyoNendoTo5.DefaultValue = New Date(CType(0, Long))
        txtJigyoNendoTo5.Era = "令和"
        txtJigyoNendoTo5.EraNumber = 5
        txtJigyoNendoTo5.EraRangeDate = New Date(CType(0, Long))
        txtJigyoNendoTo5.EraSetting = True
        txtJigyoNendoTo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoNendoTo5.Location = New System.Drawing.Point(4, 583)
        txtJigyoNendoTo5.Month = 0
        txtJigyoNendoTo5.Name = "txtJigyoNendoTo5"
        txtJigyoNendoTo5.Size = New System.Drawing.Size(117, 25)
        txtJigyoNendoTo5.TabIndex = 53
        txtJigyoNendoTo5.Value = New Date(CType(0, Long))
        txtJigyoNendoTo5.Year = 0
        '
        'txtJigyoNendoFrom5
        '
        txtJigyoNendoFrom5.ButtonWidth = 11
        txtJigyoNendoFrom5.CmbEraWidth = 22
        txtJigyoNendoFrom5.CmbNumWidth = 21
        txtJigyoNendoFrom5.Day = 0
        txtJigyoNendoFrom5.DefaultValue = New Date(CType(0, Long))
        txtJigyoNendoFrom5.Era = "令和"
        txtJigyoNendoFrom5.EraNumber = 5
        txtJigyoNendoFrom5.EraRangeDate = New Date(CType(0, Long))
        txtJigyoNendoFrom5.EraSetting = True
        txtJigyoNendoFrom5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJigyoNendoFrom5.Location = New System.Drawing.Point(4, 544)
        txtJigyoNendoFrom5.Month = 0
        txtJigyoNendoFrom5.Name = "txtJigyoNendoFrom5"
        txtJigyoNendoFrom5.Size = New System.Drawing.Size(117, 25)
        txtJigyoNendoFrom5.TabIndex = 52
        txtJigyoNendoFrom5.Value = New Date(CType(0, Long))
        txtJigyoNendoFrom5.Year = 0
        '
        'txtKojoGendogakuOverZenkikurikoshigaku5
        '
        txtKojoGendogakuOverZenkikurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKojoGendogakuOverZenkikurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        txtKojoGendogakuOverZenkikurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        txtKojoGendogakuOverZenkikurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKojoGendogakuOverZenkikurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKojoGendogakuOverZenkikurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKojoGendogakuOverZenkikurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKojoGendogakuOverZenkikurikoshigaku5.Location = New System.Drawing.Point(518, 604)
        txtKojoGendogakuOverZenkikurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKojoGendogakuOverZenkikurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKojoGendogakuOverZenkikurikoshigaku5.Name = "txtKojoGendogakuOverZenkikurikoshigaku5"
        txtKojoGendogakuOverZenkikurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtKojoGendogakuOverZenkikurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        txtKojoGendogakuOverZenkikurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKojoGendogakuOverZenkikurikoshigaku5.TabIndex = 63
        txtKojoGendogakuOverZenkikurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKojoGendogakuOverZenkikurikoshigaku5.Value = Nothing
        '
        'txtShichosonYoyugakuZenkikurikoshigaku5
        '
        txtShichosonYoyugakuZenkikurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtShichosonYoyugakuZenkikurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        txtShichosonYoyugakuZenkikurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        txtShichosonYoyugakuZenkikurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtShichosonYoyugakuZenkikurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtShichosonYoyugakuZenkikurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShichosonYoyugakuZenkikurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtShichosonYoyugakuZenkikurikoshigaku5.Location = New System.Drawing.Point(208, 604)
        txtShichosonYoyugakuZenkikurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtShichosonYoyugakuZenkikurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtShichosonYoyugakuZenkikurikoshigaku5.Name = "txtShichosonYoyugakuZenkikurikoshigaku5"
        txtShichosonYoyugakuZenkikurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtShichosonYoyugakuZenkikurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        txtShichosonYoyugakuZenkikurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtShichosonYoyugakuZenkikurikoshigaku5.TabIndex = 60
        txtShichosonYoyugakuZenkikurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtShichosonYoyugakuZenkikurikoshigaku5.Value = Nothing
        '
        'lblShichoson5
        '
        appearance11.TextVAlignAsString = "Middle"
        lblShichoson5.Appearance = appearance11
        lblShichoson5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShichoson5.JustifyFull = True
        lblShichoson5.Location = New System.Drawing.Point(126, 605)
        lblShichoson5.Name = "lblShichoson5"
        lblShichoson5.Size = New System.Drawing.Size(74, 16)
        lblShichoson5.TabIndex = 1385
        lblShichoson5.Text = "市町村民税"
        '
        'JalnorexLine61
        '
        JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.下線
        JalnorexLine61.Location = New System.Drawing.Point(123, 594)
        JalnorexLine61.Name = "JalnorexLine61"
        JalnorexLine61.Size = New System.Drawing.Size(391, 1)
        JalnorexLine61.TabIndex = 1384
        JalnorexLine61.TabStop = False
        '
        'txtDofukenYoyugakuZenkikurikoshigaku5
        '
        txtDofukenYoyugakuZenkikurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtDofukenYoyugakuZenkikurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        txtDofukenYoyugakuZenkikurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        txtDofukenYoyugakuZenkikurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtDofukenYoyugakuZenkikurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtDofukenYoyugakuZenkikurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtDofukenYoyugakuZenkikurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtDofukenYoyugakuZenkikurikoshigaku5.Location = New System.Drawing.Point(208, 566)
        txtDofukenYoyugakuZenkikurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtDofukenYoyugakuZenkikurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtDofukenYoyugakuZenkikurikoshigaku5.Name = "txtDofukenYoyugakuZenkikurikoshigaku5"
        txtDofukenYoyugakuZenkikurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtDofukenYoyugakuZenkikurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        txtDofukenYoyugakuZenkikurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtDofukenYoyugakuZenkikurikoshigaku5.TabIndex = 57
        txtDofukenYoyugakuZenkikurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtDofukenYoyugakuZenkikurikoshigaku5.Value = Nothing
        '
        'JalnorexLine62
        '
        JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.下線
        JalnorexLine62.Location = New System.Drawing.Point(123, 555)
        JalnorexLine62.Name = "JalnorexLine62"
        JalnorexLine62.Size = New System.Drawing.Size(391, 1)
        JalnorexLine62.TabIndex = 1383
        JalnorexLine62.TabStop = False
        '
        'txtKokuzeiYoyugakuZenkikurikoshigaku5
        '
        txtKokuzeiYoyugakuZenkikurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKokuzeiYoyugakuZenkikurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMin
        txtKokuzeiYoyugakuZenkikurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        txtKokuzeiYoyugakuZenkikurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKokuzeiYoyugakuZenkikurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKokuzeiYoyugakuZenkikurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKokuzeiYoyugakuZenkikurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKokuzeiYoyugakuZenkikurikoshigaku5.Location = New System.Drawing.Point(208, 529)
        txtKokuzeiYoyugakuZenkikurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKokuzeiYoyugakuZenkikurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKokuzeiYoyugakuZenkikurikoshigaku5.Name = "txtKokuzeiYoyugakuZenkikurikoshigaku5"
        txtKokuzeiYoyugakuZenkikurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        txtKokuzeiYoyugakuZenkikurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        txtKokuzeiYoyugakuZenkikurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AtRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKokuzeiYoyugakuZenkikurikoshigaku5.TabIndex = 54
        txtKokuzeiYoyugakuZenkikurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtKokuzeiYoyugakuZenkikurikoshigaku5.Value = Nothing
        '
        'lblDofuken5
        '
        appearance12.TextVAlignAsString = "Middle"
        lblDofuken5.Appearance = appearance12
        lblDofuken5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblDofuken5.JustifyFull = True
        lblDofuken5.Location = New System.Drawing.Point(126, 567)
        lblDofuken5.Name = "lblDofuken5"
        lblDofuken5.Size = New System.Drawing.Size(74, 16)
        lblDofuken5.TabIndex = 1382
        lblDofuken5.Text = "道府県民税"
        '
        'lblKokuzei5
        '
        appearance13.TextVAlignAsString = "Middle"
        lblKokuzei5.Appearance = appearance13
        lblKokuzei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKokuzei5.JustifyFull = True
    End Sub

End Class
