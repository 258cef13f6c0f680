Partial Class frmHtsC07x02x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Dim Appearance270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance272 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtDofukenYoyugakuYokukiKurikoshigaku6
        '
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.TabIndex = 73
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.TabStop = False
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuYokukiKurikoshigaku6.Value = Nothing
        '
        'txtKokuzeiYoyugakuYokukiKurikoshigaku6
        '
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.No3D
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Location = New System.Drawing.Point(415, 639)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Name = "txtKokuzeiYoyugakuYokukiKurikoshigaku6"
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.ReadOnly = True
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.TabIndex = 70
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.TabStop = False
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6.Value = Nothing
        '
        'txtKojoGendogakuOverTokiMinashigaku6
        '
        Me.txtKojoGendogakuOverTokiMinashigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiMinashigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiMinashigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKojoGendogakuOverTokiMinashigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.No3D
        Me.txtKojoGendogakuOverTokiMinashigaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiMinashigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiMinashigaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiMinashigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiMinashigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiMinashigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiMinashigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiMinashigaku6.Location = New System.Drawing.Point(620, 714)
        Me.txtKojoGendogakuOverTokiMinashigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiMinashigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiMinashigaku6.Name = "txtKojoGendogakuOverTokiMinashigaku6"
        Me.txtKojoGendogakuOverTokiMinashigaku6.ReadOnly = True
        Me.txtKojoGendogakuOverTokiMinashigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiMinashigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiMinashigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiMinashigaku6.TabIndex = 78
        Me.txtKojoGendogakuOverTokiMinashigaku6.TabStop = False
        Me.txtKojoGendogakuOverTokiMinashigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiMinashigaku6.Value = Nothing
        '
        'txtShichosonYoyugakuTokiKasangaku6
        '
        Me.txtShichosonYoyugakuTokiKasangaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiKasangaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuTokiKasangaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtShichosonYoyugakuTokiKasangaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.No3D
        Me.txtShichosonYoyugakuTokiKasangaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuTokiKasangaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiKasangaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuTokiKasangaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiKasangaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiKasangaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuTokiKasangaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiKasangaku6.Location = New System.Drawing.Point(312, 714)
        Me.txtShichosonYoyugakuTokiKasangaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuTokiKasangaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuTokiKasangaku6.Name = "txtShichosonYoyugakuTokiKasangaku6"
        Me.txtShichosonYoyugakuTokiKasangaku6.ReadOnly = True
        Me.txtShichosonYoyugakuTokiKasangaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuTokiKasangaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuTokiKasangaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiKasangaku6.TabIndex = 75
        Me.txtShichosonYoyugakuTokiKasangaku6.TabStop = False
        Me.txtShichosonYoyugakuTokiKasangaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuTokiKasangaku6.Value = Nothing
        '
        'txtDofukenYoyugakuTokiKasangaku6
        '
        Me.txtDofukenYoyugakuTokiKasangaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiKasangaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuTokiKasangaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtDofukenYoyugakuTokiKasangaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.No3D
        Me.txtDofukenYoyugakuTokiKasangaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuTokiKasangaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiKasangaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuTokiKasangaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiKasangaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiKasangaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuTokiKasangaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiKasangaku6.Location = New System.Drawing.Point(312, 676)
        Me.txtDofukenYoyugakuTokiKasangaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuTokiKasangaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuTokiKasangaku6.Name = "txtDofukenYoyugakuTokiKasangaku6"
        Me.txtDofukenYoyugakuTokiKasangaku6.ReadOnly = True
        Me.txtDofukenYoyugakuTokiKasangaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuTokiKasangaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuTokiKasangaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiKasangaku6.TabIndex = 72
        Me.txtDofukenYoyugakuTokiKasangaku6.TabStop = False
        Me.txtDofukenYoyugakuTokiKasangaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuTokiKasangaku6.Value = Nothing
        '
        'txtKokuzeiYoyugakuTokiKasangaku6
        '
        Me.txtKokuzeiYoyugakuTokiKasangaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiKasangaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuTokiKasangaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKokuzeiYoyugakuTokiKasangaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.No3D
        Me.txtKokuzeiYoyugakuTokiKasangaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuTokiKasangaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiKasangaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuTokiKasangaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiKasangaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiKasangaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuTokiKasangaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiKasangaku6.Location = New System.Drawing.Point(312, 639)
        Me.txtKokuzeiYoyugakuTokiKasangaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuTokiKasangaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuTokiKasangaku6.Name = "txtKokuzeiYoyugakuTokiKasangaku6"
        Me.txtKokuzeiYoyugakuTokiKasangaku6.ReadOnly = True
        Me.txtKokuzeiYoyugakuTokiKasangaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuTokiKasangaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuTokiKasangaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiKasangaku6.TabIndex = 69
        Me.txtKokuzeiYoyugakuTokiKasangaku6.TabStop = False
        Me.txtKokuzeiYoyugakuTokiKasangaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuTokiKasangaku6.Value = Nothing
        '
        'txtJigyoNendoTo6
        '
        Me.txtJigyoNendoTo6.ButtonWidth = 11
        Me.txtJigyoNendoTo6.CmbEraWidth = 22
        Me.txtJigyoNendoTo6.CmbNumWidth = 21
        Me.txtJigyoNendoTo6.Day = 0
        Me.txtJigyoNendoTo6.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo6.Era = "令和"
        Me.txtJigyoNendoTo6.EraNumber = 5
        Me.txtJigyoNendoTo6.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo6.EraSetting = True
        Me.txtJigyoNendoTo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo6.Location = New System.Drawing.Point(4, 693)
        Me.txtJigyoNendoTo6.Month = 0
        Me.txtJigyoNendoTo6.Name = "txtJigyoNendoTo6"
        Me.txtJigyoNendoTo6.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoTo6.TabIndex = 67
        Me.txtJigyoNendoTo6.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo6.Year = 0
        '
        'txtJigyoNendoFrom6
        '
        Me.txtJigyoNendoFrom6.ButtonWidth = 11
        Me.txtJigyoNendoFrom6.CmbEraWidth = 22
        Me.txtJigyoNendoFrom6.CmbNumWidth = 21
        Me.txtJigyoNendoFrom6.Day = 0
        Me.txtJigyoNendoFrom6.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom6.Era = "令和"
        Me.txtJigyoNendoFrom6.EraNumber = 5
        Me.txtJigyoNendoFrom6.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom6.EraSetting = True
        Me.txtJigyoNendoFrom6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom6.Location = New System.Drawing.Point(4, 654)
        Me.txtJigyoNendoFrom6.Month = 0
        Me.txtJigyoNendoFrom6.Name = "txtJigyoNendoFrom6"
        Me.txtJigyoNendoFrom6.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoFrom6.TabIndex = 66
        Me.txtJigyoNendoFrom6.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom6.Year = 0
        '
        'txtKojoGendogakuOverZenkikurikoshigaku6
        '
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.No3D
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Location = New System.Drawing.Point(518, 714)
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Name = "txtKojoGendogakuOverZenkikurikoshigaku6"
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.TabIndex = 77
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverZenkikurikoshigaku6.Value = Nothing
        '
        'txtShichosonYoyugakuZenkikurikoshigaku6
        '
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.No3D
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Location = New System.Drawing.Point(208, 714)
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Name = "txtShichosonYoyugakuZenkikurikoshigaku6"
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.TabIndex = 74
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuZenkikurikoshigaku6.Value = Nothing
        '
        'lblShichoson6
        '
        Appearance270.TextVAlignAsString = "Middle"
        Me.lblShichoson6.Appearance = Appearance270
        Me.lblShichoson6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichoson6.JustifyFull = True
        Me.lblShichoson6.Location = New System.Drawing.Point(126, 715)
        Me.lblShichoson6.Name = "lblShichoson6"
        Me.lblShichoson6.Size = New System.Drawing.Size(74, 16)
        Me.lblShichoson6.TabIndex = 1405
        Me.lblShichoson6.Text = "市町村民税"
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(123, 704)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine64.TabIndex = 1404
        Me.JalnorexLine64.TabStop = False
        '
        'txtDofukenYoyugakuZenkikurikoshigaku6
        '
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.No3D
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Location = New System.Drawing.Point(208, 676)
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Name = "txtDofukenYoyugakuZenkikurikoshigaku6"
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.TabIndex = 71
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuZenkikurikoshigaku6.Value = Nothing
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine65.Location = New System.Drawing.Point(123, 665)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine65.TabIndex = 1403
        Me.JalnorexLine65.TabStop = False
        '
        'txtKokuzeiYoyugakuZenkikurikoshigaku6
        '
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.No3D
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Location = New System.Drawing.Point(208, 639)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Name = "txtKokuzeiYoyugakuZenkikurikoshigaku6"
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.TabIndex = 68
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku6.Value = Nothing
        '
        'lblDofuken6
        '
        Appearance271.TextVAlignAsString = "Middle"
        Me.lblDofuken6.Appearance = Appearance271
        Me.lblDofuken6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofuken6.JustifyFull = True
        Me.lblDofuken6.Location = New System.Drawing.Point(126, 677)
        Me.lblDofuken6.Name = "lblDofuken6"
        Me.lblDofuken6.Size = New System.Drawing.Size(74, 16)
        Me.lblDofuken6.TabIndex = 1402
        Me.lblDofuken6.Text = "道府県民税"
        '
        'lblKokuzei6
        '
        Appearance272.TextVAlignAsString = "Middle"
        Me.lblKokuzei6.Appearance = Appearance272
        Me.lblKokuzei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokuzei6.JustifyFull = True
        Me.lblKokuzei6.Location = New System.Drawing.Point(126, 641)
        Me.lblKokuzei6.Name = "lblKokuzei6"
        Me.lblKokuzei6.Size = New System.Drawing.Size(74, 16)
        Me.lblKokuzei6.TabIndex = 1401
        Me.lblKokuzei6.Text = "国税"
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine60.Location = New System.Drawing.Point(0, 632)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine60.TabIndex = 1390
        Me.JalnorexLine60.TabStop = False
        '
        'txtKojoGendogakuOverYokukiKurikoshigaku5
        '
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.No3D
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Location = New System.Drawing.Point(722, 604)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Name = "txtKojoGendogakuOverYokukiKurikoshigaku5"
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.ReadOnly = True
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.TabIndex = 65
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.TabStop = False
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Value = Nothing
        '
        'txtShichosonYoyugakuYokukiKurikoshigaku5
        '
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.No3D
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.Cursor = System.Windows.Forms.Cursors.IBeam

    End Sub
End Class
