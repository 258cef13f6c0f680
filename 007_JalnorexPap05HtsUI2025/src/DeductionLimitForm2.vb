Option Explicit On
Option Strict On

Partial Public Class frmHtsC07x02x01
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblKokuzei5
        '
        Me.lblKokuzei5.Location = New System.Drawing.Point(126, 531)
        Me.lblKokuzei5.Name = "lblKokuzei5"
        Me.lblKokuzei5.Size = New System.Drawing.Size(74, 16)
        Me.lblKokuzei5.TabIndex = 1381
        Me.lblKokuzei5.Text = "国税"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine57.Location = New System.Drawing.Point(0, 521)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine57.TabIndex = 1370
        Me.JalnorexLine57.TabStop = False
        '
        'txtKojoGendogakuOverYokukiKurikoshigaku4
        '
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Location = New System.Drawing.Point(722, 493)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Name = "txtKojoGendogakuOverYokukiKurikoshigaku4"
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.ReadOnly = True
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.TabIndex = 51
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.TabStop = False
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoGendogakuOverYokukiKurikoshigaku4.Value = Nothing
        '
        'txtShichosonYoyugakuYokukiKurikoshigaku4
        '
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.Location = New System.Drawing.Point(415, 493)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.Name = "txtShichosonYoyugakuYokukiKurikoshigaku4"
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.ReadOnly = True
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.TabIndex = 48
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.TabStop = False
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShichosonYoyugakuYokukiKurikoshigaku4.Value = Nothing
        '
        'txtDofukenYoyugakuYokukiKurikoshigaku4
        '
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.Location = New System.Drawing.Point(415, 455)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.Name = "txtDofukenYoyugakuYokukiKurikoshigaku4"
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.ReadOnly = True
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.TabIndex = 45
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.TabStop = False
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenYoyugakuYokukiKurikoshigaku4.Value = Nothing
        '
        'txtKokuzeiYoyugakuYokukiKurikoshigaku4
        '
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.Location = New System.Drawing.Point(415, 418)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.Name = "txtKokuzeiYoyugakuYokukiKurikoshigaku4"
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.ReadOnly = True
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.TabIndex = 42
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.TabStop = False
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4.Value = Nothing
        '
        'txtKojoGendogakuOverTokiMinashigaku4
        '
        Me.txtKojoGendogakuOverTokiMinashigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiMinashigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiMinashigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoGendogakuOverTokiMinashigaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKojoGendogakuOverTokiMinashigaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiMinashigaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiMinashigaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiMinashigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiMinashigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiMinashigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiMinashigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiMinashigaku4.Location = New System.Drawing.Point(620, 493)
        Me.txtKojoGendogakuOverTokiMinashigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiMinashigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiMinashigaku4.Name = "txtKojoGendogakuOverTokiMinashigaku4"
        Me.txtKojoGendogakuOverTokiMinashigaku4.ReadOnly = True
        Me.txtKojoGendogakuOverTokiMinashigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuOverTokiMinashigaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiMinashigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiMinashigaku4.TabIndex = 50
        Me.txtKojoGendogakuOverTokiMinashigaku4.TabStop = False
        Me.txtKojoGendogakuOverTokiMinashigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoGendogakuOverTokiMinashigaku4.Value = Nothing
        '
        'txtShichosonYoyugakuTokiKasangaku4
        '
        Me.txtShichosonYoyugakuTokiKasangaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiKasangaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuTokiKasangaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShichosonYoyugakuTokiKasangaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonYoyugakuTokiKasangaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuTokiKasangaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiKasangaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuTokiKasangaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiKasangaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiKasangaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuTokiKasangaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiKasangaku4.Location = New System.Drawing.Point(312, 493)
        Me.txtShichosonYoyugakuTokiKasangaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuTokiKasangaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuTokiKasangaku4.Name = "txtShichosonYoyugakuTokiKasangaku4"
        Me.txtShichosonYoyugakuTokiKasangaku4.ReadOnly = True
        Me.txtShichosonYoyugakuTokiKasangaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonYoyugakuTokiKasangaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuTokiKasangaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiKasangaku4.TabIndex = 47
        Me.txtShichosonYoyugakuTokiKasangaku4.TabStop = False
        Me.txtShichosonYoyugakuTokiKasangaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShichosonYoyugakuTokiKasangaku4.Value = Nothing
        '
        'txtDofukenYoyugakuTokiKasangaku4
        '
        Me.txtDofukenYoyugakuTokiKasangaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiKasangaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuTokiKasangaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDofukenYoyugakuTokiKasangaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenYoyugakuTokiKasangaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuTokiKasangaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiKasangaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuTokiKasangaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiKasangaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiKasangaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuTokiKasangaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiKasangaku4.Location = New System.Drawing.Point(312, 455)
        Me.txtDofukenYoyugakuTokiKasangaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuTokiKasangaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuTokiKasangaku4.Name = "txtDofukenYoyugakuTokiKasangaku4"
        Me.txtDofukenYoyugakuTokiKasangaku4.ReadOnly = True
        Me.txtDofukenYoyugakuTokiKasangaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenYoyugakuTokiKasangaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuTokiKasangaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiKasangaku4.TabIndex = 44
        Me.txtDofukenYoyugakuTokiKasangaku4.TabStop = False
        Me.txtDofukenYoyugakuTokiKasangaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenYoyugakuTokiKasangaku4.Value = Nothing
        '
        'txtKokuzeiYoyugakuTokiKasangaku4
        '
        Me.txtKokuzeiYoyugakuTokiKasangaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiKasangaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuTokiKasangaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKokuzeiYoyugakuTokiKasangaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKokuzeiYoyugakuTokiKasangaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuTokiKasangaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiKasangaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuTokiKasangaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiKasangaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiKasangaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuTokiKasangaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiKasangaku4.Location = New System.Drawing.Point(312, 418)
        Me.txtKokuzeiYoyugakuTokiKasangaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuTokiKasangaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuTokiKasangaku4.Name = "txtKokuzeiYoyugakuTokiKasangaku4"
        Me.txtKokuzeiYoyugakuTokiKasangaku4.ReadOnly = True
        Me.txtKokuzeiYoyugakuTokiKasangaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokuzeiYoyugakuTokiKasangaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuTokiKasangaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiKasangaku4.TabIndex = 41
        Me.txtKokuzeiYoyugakuTokiKasangaku4.TabStop = False
        Me.txtKokuzeiYoyugakuTokiKasangaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKokuzeiYoyugakuTokiKasangaku4.Value = Nothing
        '
        'txtJigyoNendoTo4
        '
        Me.txtJigyoNendoTo4.ButtonWidth = 11
        Me.txtJigyoNendoTo4.CmbEraWidth = 22
        Me.txtJigyoNendoTo4.CmbNumWidth = 21
        Me.txtJigyoNendoTo4.Day = 0
        Me.txtJigyoNendoTo4.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.Era = "令和"
        Me.txtJigyoNendoTo4.EraNumber = 5
        Me.txtJigyoNendoTo4.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.EraSetting = True
        Me.txtJigyoNendoTo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo4.Location = New System.Drawing.Point(4, 472)
        Me.txtJigyoNendoTo4.Month = 0
        Me.txtJigyoNendoTo4.Name = "txtJigyoNendoTo4"
        Me.txtJigyoNendoTo4.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoTo4.TabIndex = 39
        Me.txtJigyoNendoTo4.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.Year = 0
        '
        'txtJigyoNendoFrom4
        '
        Me.txtJigyoNendoFrom4.ButtonWidth = 11
        Me.txtJigyoNendoFrom4.CmbEraWidth = 22
        Me.txtJigyoNendoFrom4.CmbNumWidth = 21
        Me.txtJigyoNendoFrom4.Day = 0
        Me.txtJigyoNendoFrom4.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom4.Era = "令和"
        Me.txtJigyoNendoFrom4.EraNumber = 5
        Me.txtJigyoNendoFrom4.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom4.EraSetting = True
        Me.txtJigyoNendoFrom4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom4.Location = New System.Drawing.Point(4, 433)
        Me.txtJigyoNendoFrom4.Month = 0
        Me.txtJigyoNendoFrom4.Name = "txtJigyoNendoFrom4"
        Me.txtJigyoNendoFrom4.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoFrom4.TabIndex = 38
        Me.txtJigyoNendoFrom4.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom4.Year = 0
        '
        'txtKojoGendogakuOverZenkikurikoshigaku4
        '
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Location = New System.Drawing.Point(518, 493)
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Name = "txtKojoGendogakuOverZenkikurikoshigaku4"
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.TabIndex = 49
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoGendogakuOverZenkikurikoshigaku4.Value = Nothing
        '
        'txtShichosonYoyugakuZenkikurikoshigaku4
        '
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.Location = New System.Drawing.Point(208, 493)
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.Name = "txtShichosonYoyugakuZenkikurikoshigaku4"
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.TabIndex = 46
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShichosonYoyugakuZenkikurikoshigaku4.Value = Nothing
        '
        'lblShichoson4
        '
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblShichoson4.Appearance = Appearance55
        Me.lblShichoson4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichoson4.JustifyFull = True
        Me.lblShichoson4.Location = New System.Drawing.Point(126, 494)
        Me.lblShichoson4.Name = "lblShichoson4"
        Me.lblShichoson4.Size = New System.Drawing.Size(74, 16)
        Me.lblShichoson4.TabIndex = 1365
        Me.lblShichoson4.Text = "市町村民税"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine58.Location = New System.Drawing.Point(123, 483)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine58.TabIndex = 1364
        Me.JalnorexLine58.TabStop = False
        '
        'txtDofukenYoyugakuZenkikurikoshigaku4
        '
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.Location = New System.Drawing.Point(208, 455)
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.Name = "txtDofukenYoyugakuZenkikurikoshigaku4"
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenYoyugakuZenkikurikoshigaku4.Size = New System.Drawing.Size(95, 21)
    End Sub

End Class
