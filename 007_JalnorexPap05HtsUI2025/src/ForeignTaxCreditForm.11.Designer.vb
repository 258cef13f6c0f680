Partial Public Class frmHtsC07x02 : Inherits frmHtsTreePageBase

    '''<summary>
    ''' デザイナー サポートに必要なメソッドです。
    ''' コード エディターを使ってこのメソッドの内容を変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'txtShichosonTokiKojogaku3
        '
        Me.txtShichosonTokiKojogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonTokiKojogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonTokiKojogaku3.Name = "txtShichosonTokiKojogaku3"
        Me.txtShichosonTokiKojogaku3.ReadOnly = True
        Me.txtShichosonTokiKojogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonTokiKojogaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonTokiKojogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokiKojogaku3.TabIndex = 44
        Me.txtShichosonTokiKojogaku3.TabStop = False
        Me.txtShichosonTokiKojogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonTokiKojogaku3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonTokiKojogaku2
        '
        Me.txtShichosonTokiKojogaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonTokiKojogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonTokiKojogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtShichosonTokiKojogaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonTokiKojogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonTokiKojogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokiKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonTokiKojogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonTokiKojogaku2.Location = New System.Drawing.Point(629, 214)
        Me.txtShichosonTokiKojogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonTokiKojogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonTokiKojogaku2.Name = "txtShichosonTokiKojogaku2"
        Me.txtShichosonTokiKojogaku2.ReadOnly = True
        Me.txtShichosonTokiKojogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonTokiKojogaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonTokiKojogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokiKojogaku2.TabIndex = 35
        Me.txtShichosonTokiKojogaku2.TabStop = False
        Me.txtShichosonTokiKojogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonTokiKojogaku2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenTokiKojogaku4
        '
        Me.txtDofukenTokiKojogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenTokiKojogaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenTokiKojogaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtDofukenTokiKojogaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenTokiKojogaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenTokiKojogaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTokiKojogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenTokiKojogaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenTokiKojogaku4.Location = New System.Drawing.Point(629, 335)
        Me.txtDofukenTokiKojogaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenTokiKojogaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenTokiKojogaku4.Name = "txtDofukenTokiKojogaku4"
        Me.txtDofukenTokiKojogaku4.ReadOnly = True
        Me.txtDofukenTokiKojogaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenTokiKojogaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenTokiKojogaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTokiKojogaku4.TabIndex = 48
        Me.txtDofukenTokiKojogaku4.TabStop = False
        Me.txtDofukenTokiKojogaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenTokiKojogaku4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenTokiKojogaku3
        '
        Me.txtDofukenTokiKojogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenTokiKojogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenTokiKojogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtDofukenTokiKojogaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenTokiKojogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenTokiKojogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTokiKojogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenTokiKojogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenTokiKojogaku3.Location = New System.Drawing.Point(629, 255)
        Me.txtDofukenTokiKojogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenTokiKojogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenTokiKojogaku3.Name = "txtDofukenTokiKojogaku3"
        Me.txtDofukenTokiKojogaku3.ReadOnly = True
        Me.txtDofukenTokiKojogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenTokiKojogaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenTokiKojogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTokiKojogaku3.TabIndex = 41
        Me.txtDofukenTokiKojogaku3.TabStop = False
        Me.txtDofukenTokiKojogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenTokiKojogaku3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenTokiKojogaku2
        '
        Me.txtDofukenTokiKojogaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenTokiKojogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenTokiKojogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtDofukenTokiKojogaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenTokiKojogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenTokiKojogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTokiKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenTokiKojogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenTokiKojogaku2.Location = New System.Drawing.Point(629, 181)
        Me.txtDofukenTokiKojogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenTokiKojogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenTokiKojogaku2.Name = "txtDofukenTokiKojogaku2"
        Me.txtDofukenTokiKojogaku2.ReadOnly = True
        Me.txtDofukenTokiKojogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenTokiKojogaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenTokiKojogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTokiKojogaku2.TabIndex = 32
        Me.txtDofukenTokiKojogaku2.TabStop = False
        Me.txtDofukenTokiKojogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenTokiKojogaku2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonTokiKojogaku1
        '
        Me.txtShichosonTokiKojogaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonTokiKojogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonTokiKojogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtShichosonTokiKojogaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonTokiKojogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonTokiKojogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokiKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonTokiKojogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShichosonTokiKojogaku1.Location = New System.Drawing.Point(629, 134)
        Me.txtShichosonTokiKojogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonTokiKojogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonTokiKojogaku1.Name = "txtShichosonTokiKojogaku1"
        Me.txtShichosonTokiKojogaku1.ReadOnly = True
        Me.txtShichosonTokiKojogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonTokiKojogaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonTokiKojogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokiKojogaku1.TabIndex = 28
        Me.txtShichosonTokiKojogaku1.TabStop = False
        Me.txtShichosonTokiKojogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShichosonTokiKojogaku1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenTokiKojogaku1
        '
        Me.txtDofukenTokiKojogaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenTokiKojogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenTokiKojogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtDofukenTokiKojogaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenTokiKojogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenTokiKojogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTokiKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenTokiKojogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenTokiKojogaku1.Location = New System.Drawing.Point(629, 101)
        Me.txtDofukenTokiKojogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenTokiKojogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenTokiKojogaku1.Name = "txtDofukenTokiKojogaku1"
        Me.txtDofukenTokiKojogaku1.ReadOnly = True
        Me.txtDofukenTokiKojogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenTokiKojogaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenTokiKojogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTokiKojogaku1.TabIndex = 26
        Me.txtDofukenTokiKojogaku1.TabStop = False
        Me.txtDofukenTokiKojogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDofukenTokiKojogaku1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKojoTaishoTokiKojoForeignZei
        '
        Me.txtKojoTaishoTokiKojoForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoTokiKojoForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoTokiKojoForeignZei.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKojoTaishoTokiKojoForeignZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoTokiKojoForeignZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTaishoTokiKojoForeignZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoTokiKojoForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaishoTokiKojoForeignZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTaishoTokiKojoForeignZei.Location = New System.Drawing.Point(313, 109)
        Me.txtKojoTaishoTokiKojoForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTaishoTokiKojoForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTaishoTokiKojoForeignZei.Name = "txtKojoTaishoTokiKojoForeignZei"
        Me.txtKojoTaishoTokiKojoForeignZei.ReadOnly = True
        Me.txtKojoTaishoTokiKojoForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTaishoTokiKojoForeignZei.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoTaishoTokiKojoForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoTokiKojoForeignZei.TabIndex = 3
        Me.txtKojoTaishoTokiKojoForeignZei.TabStop = False
        Me.txtKojoTaishoTokiKojoForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoTaishoTokiKojoForeignZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiChokaForeignZeiGedan
        '
        Me.txtTokiChokaForeignZeiGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiChokaForeignZeiGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiChokaForeignZeiGedan.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiChokaForeignZeiGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiChokaForeignZeiGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiChokaForeignZeiGedan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiChokaForeignZeiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiChokaForeignZeiGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiChokaForeignZeiGedan.Location = New System.Drawing.Point(313, 307)
        Me.txtTokiChokaForeignZeiGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiChokaForeignZeiGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiChokaForeignZeiGedan.Name = "txtTokiChokaForeignZeiGedan"
        Me.txtTokiChokaForeignZeiGedan.ReadOnly = True
        Me.txtTokiChokaForeignZeiGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiChokaForeignZeiGedan.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiChokaForeignZeiGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiChokaForeignZeiGedan.TabIndex = 8
        Me.txtTokiChokaForeignZeiGedan.TabStop = False
        Me.txtTokiChokaForeignZeiGedan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiChokaForeignZeiGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiChokaForeignZeiJodan
        '
        Me.txtTokiChokaForeignZeiJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiChokaForeignZeiJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiChokaForeignZeiJodan.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiChokaForeignZeiJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiChokaForeignZeiJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiChokaForeignZeiJodan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiChokaForeignZeiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiChokaForeignZeiJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiChokaForeignZeiJodan.Location = New System.Drawing.Point(313, 276)
        Me.txtTokiChokaForeignZeiJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiChokaForeignZeiJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiChokaForeignZeiJodan.Name = "txtTokiChokaForeignZeiJodan"
        Me.txtTokiChokaForeignZeiJodan.ReadOnly = True
        Me.txtTokiChokaForeignZeiJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiChokaForeignZeiJodan.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiChokaForeignZeiJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiChokaForeignZeiJodan.TabIndex = 7
        Me.txtTokiChokaForeignZeiJodan.TabStop = False
        Me.txtTokiChokaForeignZeiJodan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiChokaForeignZeiJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiKokuzeiKojoGendogaku
        '
        Me.txtTokiKokuzeiKojoGendogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKokuzeiKojoGendogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKokuzeiKojoGendogaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiKokuzeiKojoGendogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKokuzeiKojoGendogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKokuzeiKojoGendogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKokuzeiKojoGendogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKokuzeiKojoGendogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKokuzeiKojoGendogaku.Location = New System.Drawing.Point(313, 238)
        Me.txtTokiKokuzeiKojoGendogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKokuzeiKojoGendogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKokuzeiKojoGendogaku.Name = "txtTokiKokuzeiKojoGendogaku"
        Me.txtTokiKokuzeiKojoGendogaku.ReadOnly = True
        Me.txtTokiKokuzeiKojoGendogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKokuzeiKojoGendogaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKokuzeiKojoGendogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKokuzeiKojoGendogaku.TabIndex = 6
        Me.txtTokiKokuzeiKojoGendogaku.TabStop = False
        Me.txtTokiKokuzeiKojoGendogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKokuzeiKojoGendogaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTokiDofukenKojoGendogaku
        '
        Me.txtTokiDofukenKojoGendogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiDofukenKojoGendogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiDofukenKojoGendogaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiDofukenKojoGendogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiDofukenKojoGendogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiDofukenKojoGendogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiDofukenKojoGendogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiDofukenKojoGendogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiDofukenKojoGendogaku.Location = New System.Drawing.Point(313, 346)
        Me.txtTokiDofukenKojoGendogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiDofukenKojoGendogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiDofukenKojoGendogaku.Name = "txtTokiDofukenKojoGendogaku"
        Me.txtTokiDofukenKojoGendogaku.ReadOnly = True
        Me.txtTokiDofukenKojoGendogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiDofukenKojoGendogaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiDofukenKojoGendogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiDofukenKojoGendogaku.TabIndex = 9
        Me.txtTokiDofukenKojoGendogaku.TabStop = False
        Me.txtTokiDofukenKojoGendogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiDofukenKojoGendogaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKojoTaishoKei
        '
        Me.txtKojoTaishoKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoKei.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKojoTaishoKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTaishoKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaishoKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTaishoKei.Location = New System.Drawing.Point(313, 192)
        Me.txtKojoTaishoKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTaishoKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTaishoKei.Name = "txtKojoTaishoKei"
        Me.txtKojoTaishoKei.ReadOnly = True
        Me.txtKojoTaishoKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTaishoKei.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoTaishoKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoKei.TabIndex = 5
        Me.txtKojoTaishoKei.TabStop = False
        Me.txtKojoTaishoKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoTaishoKei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKojoTaishoGendoChokaForeignZei
        '
        Me.txtKojoTaishoGendoChokaForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoGendoChokaForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoGendoChokaForeignZei.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKojoTaishoGendoChokaForeignZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoGendoChokaForeignZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTaishoGendoChokaForeignZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    End Sub
End Class
