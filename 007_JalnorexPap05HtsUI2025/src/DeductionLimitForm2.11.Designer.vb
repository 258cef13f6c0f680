Partial Public Class frmHtsC07x02x01
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "

    'メモ: 以降のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.TabIndex = 43
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.Value = Nothing
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine59.Location = New System.Drawing.Point(123, 444)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine59.TabIndex = 1363
        Me.JalnorexLine59.TabStop = False
        '
        'txtKokuzeiYoyugakuZenkikurikoshigaku4
        '
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.Location = New System.Drawing.Point(208, 418)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.Name = "txtKokuzeiYoyugakuZenkikurikoshigaku4"
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.TabIndex = 40
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuZenkikurikoshigaku4.Value = Nothing
        '
        'lblDofuken4
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblDofuken4.Appearance = Appearance1
        Me.lblDofuken4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofuken4.JustifyFull = True
        Me.lblDofuken4.Location = New System.Drawing.Point(126, 456)
        Me.lblDofuken4.Name = "lblDofuken4"
        Me.lblDofuken4.Size = New System.Drawing.Size(74, 16)
        Me.lblDofuken4.TabIndex = 1362
        Me.lblDofuken4.Text = "道府県民税"
        '
        'lblKokuzei4
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKokuzei4.Appearance = Appearance2
        Me.lblKokuzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokuzei4.JustifyFull = True
        Me.lblKokuzei4.Location = New System.Drawing.Point(126, 420)
        Me.lblKokuzei4.Name = "lblKokuzei4"
        Me.lblKokuzei4.Size = New System.Drawing.Size(74, 16)
        Me.lblKokuzei4.TabIndex = 1361
        Me.lblKokuzei4.Text = "国税"
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.Location = New System.Drawing.Point(0, 410)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine56.TabIndex = 1350
        Me.JalnorexLine56.TabStop = False
        '
        'txtKojoGendogakuOverYokukiKurikoshigaku3
        '
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.Location = New System.Drawing.Point(722, 382)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.Name = "txtKojoGendogakuOverYokukiKurikoshigaku3"
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.ReadOnly = True
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.TabIndex = 37
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.TabStop = False
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverYokukiKurikoshigaku3.Value = Nothing
        '
        'txtShichosonYoyugakuYokukiKurikoshigaku3
        '
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.Location = New System.Drawing.Point(415, 382)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.Name = "txtShichosonYoyugakuYokukiKurikoshigaku3"
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.ReadOnly = True
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.TabIndex = 34
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.TabStop = False
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuYokukiKurikoshigaku3.Value = Nothing
        '
        'txtDofukenYoyugakuYokukiKurikoshigaku3
        '
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.Location = New System.Drawing.Point(415, 344)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.Name = "txtDofukenYoyugakuYokukiKurikoshigaku3"
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.ReadOnly = True
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.TabIndex = 31
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.TabStop = False
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuYokukiKurikoshigaku3.Value = Nothing
        '
        'txtKokuzeiYoyugakuYokukiKurikoshigaku3
        '
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Location = New System.Drawing.Point(415, 307)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Name = "txtKokuzeiYoyugakuYokukiKurikoshigaku3"
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.ReadOnly = True
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.TabIndex = 28
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.TabStop = False
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3.Value = Nothing
        '
        'txtKojoGendogakuOverTokiMinashigaku3
        '
        Me.txtKojoGendogakuOverTokiMinashigaku3.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKojoGendogakuOverTokiMinashigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiMinashigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKojoGendogakuOverTokiMinashigaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtKojoGendogakuOverTokiMinashigaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiMinashigaku3.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKojoGendogakuOverTokiMinashigaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiMinashigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiMinashigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiMinashigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiMinashigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiMinashigaku3.Location = New System.Drawing.Point(620, 382)
        Me.txtKojoGendogakuOverTokiMinashigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiMinashigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiMinashigaku3.Name = "txtKojoGendogakuOverTokiMinashigaku3"
        Me.txtKojoGendogakuOverTokiMinashigaku3.ReadOnly = True
        Me.txtKojoGendogakuOverTokiMinashigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuOverTokiMinashigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiMinashigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiMinashigaku3.TabIndex = 36
        Me.txtKojoGendogakuOverTokiMinashigaku3.TabStop = False
        Me.txtKojoGendogakuOverTokiMinashigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiMinashigaku3.Value = Nothing
        '
        'txtShichosonYoyugakuTokiKasangaku3
        '
        Me.txtShichosonYoyugakuTokiKasangaku3.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtShichosonYoyugakuTokiKasangaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuTokiKasangaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtShichosonYoyugakuTokiKasangaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtShichosonYoyugakuTokiKasangaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuTokiKasangaku3.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtShichosonYoyugakuTokiKasangaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuTokiKasangaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiKasangaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiKasangaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuTokiKasangaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiKasangaku3.Location = New System.Drawing.Point(312, 382)
        Me.txtShichosonYoyugakuTokiKasangaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuTokiKasangaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuTokiKasangaku3.Name = "txtShichosonYoyugakuTokiKasangaku3"
        Me.txtShichosonYoyugakuTokiKasangaku3.ReadOnly = True
        Me.txtShichosonYoyugakuTokiKasangaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonYoyugakuTokiKasangaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuTokiKasangaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiKasangaku3.TabIndex = 33
        Me.txtShichosonYoyugakuTokiKasangaku3.TabStop = False
        Me.txtShichosonYoyugakuTokiKasangaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuTokiKasangaku3.Value = Nothing
        '
        'txtDofukenYoyugakuTokiKasangaku3
        '
        Me.txtDofukenYoyugakuTokiKasangaku3.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtDofukenYoyugakuTokiKasangaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuTokiKasangaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtDofukenYoyugakuTokiKasangaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtDofukenYoyugakuTokiKasangaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuTokiKasangaku3.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtDofukenYoyugakuTokiKasangaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuTokiKasangaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiKasangaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiKasangaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuTokiKasangaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiKasangaku3.Location = New System.Drawing.Point(312, 344)
        Me.txtDofukenYoyugakuTokiKasangaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuTokiKasangaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuTokiKasangaku3.Name = "txtDofukenYoyugakuTokiKasangaku3"
        Me.txtDofukenYoyugakuTokiKasangaku3.ReadOnly = True
        Me.txtDofukenYoyugakuTokiKasangaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenYoyugakuTokiKasangaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuTokiKasangaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiKasangaku3.TabIndex = 30
        Me.txtDofukenYoyugakuTokiKasangaku3.TabStop = False
        Me.txtDofukenYoyugakuTokiKasangaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuTokiKasangaku3.Value = Nothing
        '
        'txtKokuzeiYoyugakuTokiKasangaku3
        '
        Me.txtKokuzeiYoyugakuTokiKasangaku3.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKokuzeiYoyugakuTokiKasangaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuTokiKasangaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKokuzeiYoyugakuTokiKasangaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtKokuzeiYoyugakuTokiKasangaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuTokiKasangaku3.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKokuzeiYoyugakuTokiKasangaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuTokiKasangaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiKasangaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiKasangaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuTokiKasangaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiKasangaku3.Location = New System.Drawing.Point(312, 307)
        Me.txtKokuzeiYoyugakuTokiKasangaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuTokiKasangaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuTokiKasangaku3.Name = "txtKokuzeiYoyugakuTokiKasangaku3"
        Me.txtKokuzeiYoyugakuTokiKasangaku3.ReadOnly = True
        Me.txtKokuzeiYoyugakuTokiKasangaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokuzeiYoyugakuTokiKasangaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuTokiKasangaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiKasangaku3.TabIndex = 27
        Me.txtKokuzeiYoyugakuTokiKasangaku3.TabStop = False
        Me.txtKokuzeiYoyugakuTokiKasangaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuTokiKasangaku3.Value = Nothing
        '
        'txtJigyoNendoTo3
        '
        Me.txtJigyoNendoTo3.ButtonWidth = 11
        Me.txtJigyoNendoTo3.CmbEraWidth = 22
        Me.txtJigyoNendoTo3.CmbNumWidth = 21
        Me.txtJigyoNendoTo3.Day = 0
        Me.txtJigyoNendoTo3.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.Era = "令和"
        Me.txtJigyoNendoTo3.EraNumber = 5
        Me.txtJigyoNendoTo3.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.EraSetting = True
        Me.txtJigyoNendoTo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo3.Location = New System.Drawing.Point(4, 361)
        Me.txtJigyoNendoTo3.Month = 0
        Me.txtJigyoNendoTo3.Name = "txtJigyoNendoTo3"
        Me.txtJigyoNendoTo3.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoTo3.TabIndex = 25
        Me.txtJigyoNendoTo3.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.Year = 0
        '
        'txtJigyoNendoFrom3
        '
        Me.txtJigyoNendoFrom3.ButtonWidth = 11
        Me.txtJigyoNendoFrom3.CmbEraWidth = 22
        Me.txtJigyoNendoFrom3.CmbNumWidth = 21
        Me.txtJigyoNendoFrom3.Day = 0
        Me.txtJigyoNendoFrom3.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom3.Era = "令和"
        Me.txtJigyoNendoFrom3.EraNumber = 5
        Me.txtJigyoNendoFrom3.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom3.EraSetting = True
        Me.txtJigyoNendoFrom3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom3.Location = New System.Drawing.Point(4, 322)
        Me.txtJigyoNendoFrom3.Month = 0
        Me.txtJigyoNendoFrom3.Name = "txtJigyoNendoFrom3"
        Me.txtJigyoNendoFrom3.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoFrom3.TabIndex = 24
        Me.txtJigyoNendoFrom3.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom3.Year = 0
        '
        'txtKojoGendogakuOverZenkikurikoshigaku3
        '
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.Location = New System.Drawing.Point(518, 382)
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.Name = "txtKojoGendogakuOverZenkikurikoshigaku3"
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.TabIndex = 35
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverZenkikurikoshigaku3.Value = Nothing
        '
        'txtShichosonYoyugakuZenkikurikoshigaku3
        '
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Location = New System.Drawing.Point(208, 382)
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuZenkikurikoshigaku3.Name = "txtShichosonYoyugakuZenkikurikoshigaku3"
    End Sub

#End Region

End Class
