Partial Public Class frmHtsB06x03
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtShichosonYoyugakuTokiShiyogaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuTokiShiyogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiShiyogaku3.TabIndex = 48
        Me.txtShichosonYoyugakuTokiShiyogaku3.TabStop = False
        Me.txtShichosonYoyugakuTokiShiyogaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonYoyugakuTokiShiyogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuTokiShiyogaku3.Value = Nothing
        '
        'txtDofukenYoyugakuTokiShiyogaku3
        '
        Me.txtDofukenYoyugakuTokiShiyogaku3.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtDofukenYoyugakuTokiShiyogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuTokiShiyogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtDofukenYoyugakuTokiShiyogaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenYoyugakuTokiShiyogaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuTokiShiyogaku3.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtDofukenYoyugakuTokiShiyogaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuTokiShiyogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiShiyogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiShiyogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuTokiShiyogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiShiyogaku3.Location = New System.Drawing.Point(314, 755)
        Me.txtDofukenYoyugakuTokiShiyogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuTokiShiyogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuTokiShiyogaku3.Name = "txtDofukenYoyugakuTokiShiyogaku3"
        Me.txtDofukenYoyugakuTokiShiyogaku3.ReadOnly = True
        Me.txtDofukenYoyugakuTokiShiyogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenYoyugakuTokiShiyogaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuTokiShiyogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiShiyogaku3.TabIndex = 45
        Me.txtDofukenYoyugakuTokiShiyogaku3.TabStop = False
        Me.txtDofukenYoyugakuTokiShiyogaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenYoyugakuTokiShiyogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuTokiShiyogaku3.Value = Nothing
        '
        'txtKokuzeiYoyugakuTokiShiyogaku3
        '
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.Location = New System.Drawing.Point(314, 716)
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.Name = "txtKokuzeiYoyugakuTokiShiyogaku3"
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.ReadOnly = True
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.TabIndex = 42
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.TabStop = False
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuTokiShiyogaku3.Value = Nothing
        '
        'txtShichosonYoyugakuTokiShiyogaku2
        '
        Me.txtShichosonYoyugakuTokiShiyogaku2.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtShichosonYoyugakuTokiShiyogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuTokiShiyogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtShichosonYoyugakuTokiShiyogaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonYoyugakuTokiShiyogaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuTokiShiyogaku2.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtShichosonYoyugakuTokiShiyogaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuTokiShiyogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiShiyogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiShiyogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuTokiShiyogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiShiyogaku2.Location = New System.Drawing.Point(314, 678)
        Me.txtShichosonYoyugakuTokiShiyogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuTokiShiyogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuTokiShiyogaku2.Name = "txtShichosonYoyugakuTokiShiyogaku2"
        Me.txtShichosonYoyugakuTokiShiyogaku2.ReadOnly = True
        Me.txtShichosonYoyugakuTokiShiyogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonYoyugakuTokiShiyogaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuTokiShiyogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiShiyogaku2.TabIndex = 33
        Me.txtShichosonYoyugakuTokiShiyogaku2.TabStop = False
        Me.txtShichosonYoyugakuTokiShiyogaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonYoyugakuTokiShiyogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuTokiShiyogaku2.Value = Nothing
        '
        'txtDofukenYoyugakuTokiShiyogaku2
        '
        Me.txtDofukenYoyugakuTokiShiyogaku2.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtDofukenYoyugakuTokiShiyogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuTokiShiyogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtDofukenYoyugakuTokiShiyogaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenYoyugakuTokiShiyogaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuTokiShiyogaku2.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtDofukenYoyugakuTokiShiyogaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuTokiShiyogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiShiyogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiShiyogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuTokiShiyogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiShiyogaku2.Location = New System.Drawing.Point(314, 638)
        Me.txtDofukenYoyugakuTokiShiyogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuTokiShiyogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuTokiShiyogaku2.Name = "txtDofukenYoyugakuTokiShiyogaku2"
        Me.txtDofukenYoyugakuTokiShiyogaku2.ReadOnly = True
        Me.txtDofukenYoyugakuTokiShiyogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenYoyugakuTokiShiyogaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuTokiShiyogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiShiyogaku2.TabIndex = 30
        Me.txtDofukenYoyugakuTokiShiyogaku2.TabStop = False
        Me.txtDofukenYoyugakuTokiShiyogaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenYoyugakuTokiShiyogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuTokiShiyogaku2.Value = Nothing
        '
        'txtKokuzeiYoyugakuTokiShiyogaku2
        '
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.Location = New System.Drawing.Point(314, 605)
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.Name = "txtKokuzeiYoyugakuTokiShiyogaku2"
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.ReadOnly = True
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.TabIndex = 27
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.TabStop = False
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuTokiShiyogaku2.Value = Nothing
        '
        'txtShichosonYoyugakuTokiShiyogaku1
        '
        Me.txtShichosonYoyugakuTokiShiyogaku1.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtShichosonYoyugakuTokiShiyogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuTokiShiyogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtShichosonYoyugakuTokiShiyogaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonYoyugakuTokiShiyogaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuTokiShiyogaku1.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtShichosonYoyugakuTokiShiyogaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuTokiShiyogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiShiyogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiShiyogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuTokiShiyogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiShiyogaku1.Location = New System.Drawing.Point(314, 560)
        Me.txtShichosonYoyugakuTokiShiyogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuTokiShiyogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuTokiShiyogaku1.Name = "txtShichosonYoyugakuTokiShiyogaku1"
        Me.txtShichosonYoyugakuTokiShiyogaku1.ReadOnly = True
        Me.txtShichosonYoyugakuTokiShiyogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonYoyugakuTokiShiyogaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuTokiShiyogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiShiyogaku1.TabIndex = 20
        Me.txtShichosonYoyugakuTokiShiyogaku1.TabStop = False
        Me.txtShichosonYoyugakuTokiShiyogaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonYoyugakuTokiShiyogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYoyugakuTokiShiyogaku1.Value = Nothing
        '
        'txtDofukenYoyugakuTokiShiyogaku1
        '
        Me.txtDofukenYoyugakuTokiShiyogaku1.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtDofukenYoyugakuTokiShiyogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuTokiShiyogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtDofukenYoyugakuTokiShiyogaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenYoyugakuTokiShiyogaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuTokiShiyogaku1.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtDofukenYoyugakuTokiShiyogaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuTokiShiyogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiShiyogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiShiyogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuTokiShiyogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiShiyogaku1.Location = New System.Drawing.Point(314, 522)
        Me.txtDofukenYoyugakuTokiShiyogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuTokiShiyogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuTokiShiyogaku1.Name = "txtDofukenYoyugakuTokiShiyogaku1"
        Me.txtDofukenYoyugakuTokiShiyogaku1.ReadOnly = True
        Me.txtDofukenYoyugakuTokiShiyogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenYoyugakuTokiShiyogaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuTokiShiyogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiShiyogaku1.TabIndex = 18
        Me.txtDofukenYoyugakuTokiShiyogaku1.TabStop = False
        Me.txtDofukenYoyugakuTokiShiyogaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenYoyugakuTokiShiyogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYoyugakuTokiShiyogaku1.Value = Nothing
        '
        'txtKokuzeiYoyugakuTokiShiyogaku1
        '
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.Location = New System.Drawing.Point(314, 488)
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.Name = "txtKokuzeiYoyugakuTokiShiyogaku1"
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.ReadOnly = True
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.TabIndex = 16
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.TabStop = False
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKokuzeiYoyugakuTokiShiyogaku1.Value = Nothing
    End Sub
End Class
