Partial Class frmHtsB06x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKokuzei6
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Bottom"
        Me.lblKokuzei6.Appearance = Appearance55
        Me.lblKokuzei6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokuzei6.JustifyFull = True
        Me.lblKokuzei6.Location = New System.Drawing.Point(127, 1069)
        Me.lblKokuzei6.Name = "lblKokuzei6"
        Me.lblKokuzei6.Size = New System.Drawing.Size(55, 16)
        Me.lblKokuzei6.TabIndex = 1126
        Me.lblKokuzei6.Text = "国税"
        '
        'txtKojoGendogakuOverYokukiKurikoshigaku5
        '
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Location = New System.Drawing.Point(724, 1029)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Name = "txtKojoGendogakuOverYokukiKurikoshigaku5"
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.ReadOnly = True
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.TabIndex = 83
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.TabStop = False
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverYokukiKurikoshigaku5.Value = Nothing
        '
        'lblSoto7
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblSoto7.Appearance = Appearance56
        Me.lblSoto7.AutoSize = True
        Me.lblSoto7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoto7.Location = New System.Drawing.Point(622, 984)
        Me.lblSoto7.Name = "lblSoto7"
        Me.lblSoto7.Size = New System.Drawing.Size(17, 14)
        Me.lblSoto7.TabIndex = 1120
        Me.lblSoto7.Text = "外"
        '
        'txtKojoGendogakuOverZenkikurikoshigaku5
        '
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.Location = New System.Drawing.Point(520, 1029)
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.Name = "txtKojoGendogakuOverZenkikurikoshigaku5"
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.TabIndex = 80
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverZenkikurikoshigaku5.Value = Nothing
        '
        'txtShichosonYoyugakuYokukiKurikoshigaku5
        '
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.Location = New System.Drawing.Point(417, 1029)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.Name = "txtShichosonYoyugakuYokukiKurikoshigaku5"
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.ReadOnly = True
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.TabIndex = 79
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.TabStop = False
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuYokukiKurikoshigaku5.Value = Nothing
        '
        'txtDofukenYoyugakuYokukiKurikoshigaku5
        '
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.Location = New System.Drawing.Point(417, 991)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.Name = "txtDofukenYoyugakuYokukiKurikoshigaku5"
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.ReadOnly = True
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.TabIndex = 76
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.TabStop = False
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuYokukiKurikoshigaku5.Value = Nothing
        '
        'txtKokuzeiYoyugakuYokukiKurikoshigaku5
        '
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.Location = New System.Drawing.Point(417, 950)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.Name = "txtKokuzeiYoyugakuYokukiKurikoshigaku5"
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.ReadOnly = True
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.TabIndex = 73
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.TabStop = False
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5.Value = Nothing
        '
        'txtShichosonYoyugakuZenkikurikoshigaku5
        '
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.Location = New System.Drawing.Point(210, 1029)
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.Name = "txtShichosonYoyugakuZenkikurikoshigaku5"
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.TabIndex = 77
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuZenkikurikoshigaku5.Value = Nothing
        '
        'txtDofukenYoyugakuZenkikurikoshigaku5
        '
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.Location = New System.Drawing.Point(210, 990)
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.Name = "txtDofukenYoyugakuZenkikurikoshigaku5"
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.TabIndex = 74
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuZenkikurikoshigaku5.Value = Nothing
        '
        'txtKokuzeiYoyugakuZenkikurikoshigaku5
        '
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.Location = New System.Drawing.Point(210, 950)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.Name = "txtKokuzeiYoyugakuZenkikurikoshigaku5"
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.TabIndex = 71
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku5.Value = Nothing
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(2, 1057)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine49.TabIndex = 1109
        Me.JalnorexLine49.TabStop = False
        '
        'lblShichoson5
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Bottom"
        Me.lblShichoson5.Appearance = Appearance57
        Me.lblShichoson5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichoson5.JustifyFull = True
        Me.lblShichoson5.Location = New System.Drawing.Point(127, 1029)
        Me.lblShichoson5.Name = "lblShichoson5"
        Me.lblShichoson5.Size = New System.Drawing.Size(55, 16)
        Me.lblShichoson5.TabIndex = 1108
        Me.lblShichoson5.Text = "市町村民税"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.Location = New System.Drawing.Point(125, 1018)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine50.TabIndex = 1107
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.Location = New System.Drawing.Point(125, 979)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine51.TabIndex = 1106
        Me.JalnorexLine51.TabStop = False
        '
        'lblDofuken5
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Bottom"
        Me.lblDofuken5.Appearance = Appearance58
        Me.lblDofuken5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofuken5.JustifyFull = True
        Me.lblDofuken5.Location = New System.Drawing.Point(127, 991)
        Me.lblDofuken5.Name = "lblDofuken5"
        Me.lblDofuken5.Size = New System.Drawing.Size(55, 16)
        Me.lblDofuken5.TabIndex = 1105
        Me.lblDofuken5.Text = "道府県民税"
        '
        'lblKokuzei5
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Bottom"
        Me.lblKokuzei5.Appearance = Appearance59
        Me.lblKokuzei5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokuzei5.JustifyFull = True
        Me.lblKokuzei5.Location = New System.Drawing.Point(127, 952)
        Me.lblKokuzei5.Name = "lblKokuzei5"
        Me.lblKokuzei5.Size = New System.Drawing.Size(55, 16)
        Me.lblKokuzei5.TabIndex = 1104
        Me.lblKokuzei5.Text = "国税"
        '
        'txtKojoGendogakuOverYokukiKurikoshigaku4
        '
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Location = New System.Drawing.Point(724, 911)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Name = "txtKojoGendogakuOverYokukiKurikoshigaku4"
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.ReadOnly = True
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.TabIndex = 68
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.TabStop = False
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Value = Nothing
        '
        'lblSoto6
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblSoto6.Appearance = Appearance60
        Me.lblSoto6.AutoSize = True
        Me.lblSoto6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoto6.Location = New System.Drawing.Point(622, 867)
        Me.lblSoto6.Name = "lblSoto6"
        Me.lblSoto6.Size = New System.Drawing.Size(17, 14)
        Me.lblSoto6.TabIndex = 1097
        Me.lblSoto6.Text = "外"
        '
        'txtKojoGendogakuOverZenkikurikoshigaku4
        '
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Location = New System.Drawing.Point(520, 911)
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Name = "txtKojoGendogakuOverZenkikurikoshigaku4"
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.AdjustValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.TabIndex = 65
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Value = Nothing
        '
        'txtShichosonYoyugakuYokukiKurikoshigaku4
        '
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))

    End Sub

End Class
