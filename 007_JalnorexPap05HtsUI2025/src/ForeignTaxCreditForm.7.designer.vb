Partial Public Class frmHtsC07x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.txtShichosonYokukiKurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonYokukiKurikoshigaku6.Size = New System.Drawing.Size(96, 21)
        Me.txtShichosonYokukiKurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYokukiKurikoshigaku6.TabIndex = 68
        Me.txtShichosonYokukiKurikoshigaku6.TabStop = False
        Me.txtShichosonYokukiKurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYokukiKurikoshigaku6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonYokukiKurikoshigaku5
        '
        Me.txtShichosonYokukiKurikoshigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYokukiKurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYokukiKurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtShichosonYokukiKurikoshigaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYokukiKurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonYokukiKurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYokukiKurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYokukiKurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonYokukiKurikoshigaku5.Location = New System.Drawing.Point(728, 453)
        Me.txtShichosonYokukiKurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYokukiKurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYokukiKurikoshigaku5.Name = "txtShichosonYokukiKurikoshigaku5"
        Me.txtShichosonYokukiKurikoshigaku5.ReadOnly = True
        Me.txtShichosonYokukiKurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonYokukiKurikoshigaku5.Size = New System.Drawing.Size(96, 21)
        Me.txtShichosonYokukiKurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYokukiKurikoshigaku5.TabIndex = 60
        Me.txtShichosonYokukiKurikoshigaku5.TabStop = False
        Me.txtShichosonYokukiKurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYokukiKurikoshigaku5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonYokukiKurikoshigaku4
        '
        Me.txtShichosonYokukiKurikoshigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYokukiKurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYokukiKurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtShichosonYokukiKurikoshigaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYokukiKurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonYokukiKurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYokukiKurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYokukiKurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonYokukiKurikoshigaku4.Location = New System.Drawing.Point(728, 373)
        Me.txtShichosonYokukiKurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYokukiKurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYokukiKurikoshigaku4.Name = "txtShichosonYokukiKurikoshigaku4"
        Me.txtShichosonYokukiKurikoshigaku4.ReadOnly = True
        Me.txtShichosonYokukiKurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonYokukiKurikoshigaku4.Size = New System.Drawing.Size(96, 21)
        Me.txtShichosonYokukiKurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYokukiKurikoshigaku4.TabIndex = 52
        Me.txtShichosonYokukiKurikoshigaku4.TabStop = False
        Me.txtShichosonYokukiKurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonYokukiKurikoshigaku4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenYokukiKurikoshigaku6
        '
        Me.txtDofukenYokukiKurikoshigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYokukiKurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYokukiKurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtDofukenYokukiKurikoshigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYokukiKurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenYokukiKurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYokukiKurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYokukiKurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenYokukiKurikoshigaku6.Location = New System.Drawing.Point(728, 494)
        Me.txtDofukenYokukiKurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYokukiKurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYokukiKurikoshigaku6.Name = "txtDofukenYokukiKurikoshigaku6"
        Me.txtDofukenYokukiKurikoshigaku6.ReadOnly = True
        Me.txtDofukenYokukiKurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenYokukiKurikoshigaku6.Size = New System.Drawing.Size(96, 21)
        Me.txtDofukenYokukiKurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYokukiKurikoshigaku6.TabIndex = 65
        Me.txtDofukenYokukiKurikoshigaku6.TabStop = False
        Me.txtDofukenYokukiKurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYokukiKurikoshigaku6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenYokukiKurikoshigaku5
        '
        Me.txtDofukenYokukiKurikoshigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYokukiKurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYokukiKurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtDofukenYokukiKurikoshigaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYokukiKurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenYokukiKurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYokukiKurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYokukiKurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenYokukiKurikoshigaku5.Location = New System.Drawing.Point(728, 414)
        Me.txtDofukenYokukiKurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYokukiKurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYokukiKurikoshigaku5.Name = "txtDofukenYokukiKurikoshigaku5"
        Me.txtDofukenYokukiKurikoshigaku5.ReadOnly = True
        Me.txtDofukenYokukiKurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenYokukiKurikoshigaku5.Size = New System.Drawing.Size(96, 21)
        Me.txtDofukenYokukiKurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYokukiKurikoshigaku5.TabIndex = 57
        Me.txtDofukenYokukiKurikoshigaku5.TabStop = False
        Me.txtDofukenYokukiKurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenYokukiKurikoshigaku5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKojoMisaiForeignZeiKeiGedan
        '
        Me.txtKojoMisaiForeignZeiKeiGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiForeignZeiKeiGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoMisaiForeignZeiKeiGedan.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtKojoMisaiForeignZeiKeiGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiForeignZeiKeiGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiForeignZeiKeiGedan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiForeignZeiKeiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoMisaiForeignZeiKeiGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiForeignZeiKeiGedan.Location = New System.Drawing.Point(529, 636)
        Me.txtKojoMisaiForeignZeiKeiGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoMisaiForeignZeiKeiGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoMisaiForeignZeiKeiGedan.Name = "txtKojoMisaiForeignZeiKeiGedan"
        Me.txtKojoMisaiForeignZeiKeiGedan.ReadOnly = True
        Me.txtKojoMisaiForeignZeiKeiGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoMisaiForeignZeiKeiGedan.Size = New System.Drawing.Size(96, 21)
        Me.txtKojoMisaiForeignZeiKeiGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiForeignZeiKeiGedan.TabIndex = 72
        Me.txtKojoMisaiForeignZeiKeiGedan.TabStop = False
        Me.txtKojoMisaiForeignZeiKeiGedan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoMisaiForeignZeiKeiGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKojoMisaiForeignZeiKeiJodan
        '
        Me.txtKojoMisaiForeignZeiKeiJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiForeignZeiKeiJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoMisaiForeignZeiKeiJodan.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtKojoMisaiForeignZeiKeiJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoMisaiForeignZeiKeiJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiForeignZeiKeiJodan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiForeignZeiKeiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoMisaiForeignZeiKeiJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoMisaiForeignZeiKeiJodan.Location = New System.Drawing.Point(529, 580)
        Me.txtKojoMisaiForeignZeiKeiJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoMisaiForeignZeiKeiJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoMisaiForeignZeiKeiJodan.Name = "txtKojoMisaiForeignZeiKeiJodan"
        Me.txtKojoMisaiForeignZeiKeiJodan.ReadOnly = True
        Me.txtKojoMisaiForeignZeiKeiJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoMisaiForeignZeiKeiJodan.Size = New System.Drawing.Size(96, 21)
        Me.txtKojoMisaiForeignZeiKeiJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoMisaiForeignZeiKeiJodan.TabIndex = 69
        Me.txtKojoMisaiForeignZeiKeiJodan.TabStop = False
        Me.txtKojoMisaiForeignZeiKeiJodan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoMisaiForeignZeiKeiJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiKojogakuKeiGedan
        '
        Me.txtTokiKojogakuKeiGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojogakuKeiGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojogakuKeiGedan.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtTokiKojogakuKeiGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojogakuKeiGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojogakuKeiGedan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojogakuKeiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojogakuKeiGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojogakuKeiGedan.Location = New System.Drawing.Point(629, 636)
        Me.txtTokiKojogakuKeiGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojogakuKeiGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojogakuKeiGedan.Name = "txtTokiKojogakuKeiGedan"
        Me.txtTokiKojogakuKeiGedan.ReadOnly = True
        Me.txtTokiKojogakuKeiGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojogakuKeiGedan.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKojogakuKeiGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojogakuKeiGedan.TabIndex = 73
        Me.txtTokiKojogakuKeiGedan.TabStop = False
        Me.txtTokiKojogakuKeiGedan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojogakuKeiGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiKojogakuKeiJodan
        '
        Me.txtTokiKojogakuKeiJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojogakuKeiJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojogakuKeiJodan.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtTokiKojogakuKeiJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojogakuKeiJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojogakuKeiJodan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojogakuKeiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojogakuKeiJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojogakuKeiJodan.Location = New System.Drawing.Point(629, 580)
        Me.txtTokiKojogakuKeiJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojogakuKeiJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojogakuKeiJodan.Name = "txtTokiKojogakuKeiJodan"
        Me.txtTokiKojogakuKeiJodan.ReadOnly = True
        Me.txtTokiKojogakuKeiJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojogakuKeiJodan.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKojogakuKeiJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojogakuKeiJodan.TabIndex = 70
        Me.txtTokiKojogakuKeiJodan.TabStop = False
        Me.txtTokiKojogakuKeiJodan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojogakuKeiJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonTokiKojogaku6
        '
        Me.txtShichosonTokiKojogaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonTokiKojogaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonTokiKojogaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtShichosonTokiKojogaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonTokiKojogaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonTokiKojogaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokiKojogaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonTokiKojogaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonTokiKojogaku6.Location = New System.Drawing.Point(629, 533)
        Me.txtShichosonTokiKojogaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonTokiKojogaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonTokiKojogaku6.Name = "txtShichosonTokiKojogaku6"
        Me.txtShichosonTokiKojogaku6.ReadOnly = True
        Me.txtShichosonTokiKojogaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonTokiKojogaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonTokiKojogaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokiKojogaku6.TabIndex = 67
        Me.txtShichosonTokiKojogaku6.TabStop = False
        Me.txtShichosonTokiKojogaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonTokiKojogaku6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonTokiKojogaku5
        '
        Me.txtShichosonTokiKojogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonTokiKojogaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonTokiKojogaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtShichosonTokiKojogaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonTokiKojogaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonTokiKojogaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokiKojogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonTokiKojogaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonTokiKojogaku5.Location = New System.Drawing.Point(629, 453)
        Me.txtShichosonTokiKojogaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonTokiKojogaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonTokiKojogaku5.Name = "txtShichosonTokiKojogaku5"
        Me.txtShichosonTokiKojogaku5.ReadOnly = True
        Me.txtShichosonTokiKojogaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonTokiKojogaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonTokiKojogaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokiKojogaku5.TabIndex = 59
        Me.txtShichosonTokiKojogaku5.TabStop = False
        Me.txtShichosonTokiKojogaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonTokiKojogaku5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonTokiKojogaku4
        '
        Me.txtShichosonTokiKojogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonTokiKojogaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonTokiKojogaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtShichosonTokiKojogaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonTokiKojogaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonTokiKojogaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokiKojogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonTokiKojogaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonTokiKojogaku4.Location = New System.Drawing.Point(629, 373)
        Me.txtShichosonTokiKojogaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonTokiKojogaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonTokiKojogaku4.Name = "txtShichosonTokiKojogaku4"
        Me.txtShichosonTokiKojogaku4.ReadOnly = True
        Me.txtShichosonTokiKojogaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonTokiKojogaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonTokiKojogaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokiKojogaku4.TabIndex = 51
        Me.txtShichosonTokiKojogaku4.TabStop = False
        Me.txtShichosonTokiKojogaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonTokiKojogaku4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenTokiKojogaku6
        '
        Me.txtDofukenTokiKojogaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenTokiKojogaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenTokiKojogaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtDofukenTokiKojogaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenTokiKojogaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenTokiKojogaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTokiKojogaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenTokiKojogaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenTokiKojogaku6.Location = New System.Drawing.Point(629, 494)
        Me.txtDofukenTokiKojogaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenTokiKojogaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenTokiKojogaku6.Name = "txtDofukenTokiKojogaku6"
        Me.txtDofukenTokiKojogaku6.ReadOnly = True
        Me.txtDofukenTokiKojogaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenTokiKojogaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenTokiKojogaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTokiKojogaku6.TabIndex = 64
        Me.txtDofukenTokiKojogaku6.TabStop = False
        Me.txtDofukenTokiKojogaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenTokiKojogaku6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenTokiKojogaku5
        '
        Me.txtDofukenTokiKojogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenTokiKojogaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenTokiKojogaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtDofukenTokiKojogaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenTokiKojogaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenTokiKojogaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTokiKojogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
End Class
