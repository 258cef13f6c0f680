Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase

    '''<summary>
    ''' デザイナーサポートに必要なメソッドです。このメソッドの内容を
    ''' コード エディタで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.txtShotokuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuGaku.Location = New System.Drawing.Point(392, 1342)
        Me.txtShotokuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuGaku.Name = "txtShotokuGaku"
        Me.txtShotokuGaku.ReadOnly = True
        Me.txtShotokuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtShotokuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuGaku.TabIndex = 118
        Me.txtShotokuGaku.TabStop = False
        Me.txtShotokuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShotokuGaku.Value = Nothing
        '
        'txtKingaku25
        '
        Me.txtKingaku25.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku25.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtKingaku25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku25.Location = New System.Drawing.Point(712, 1176)
        Me.txtKingaku25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku25.Name = "txtKingaku25"
        Me.txtKingaku25.ReadOnly = True
        Me.txtKingaku25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtKingaku25.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku25.TabIndex = 52
        Me.txtKingaku25.TabStop = False
        Me.txtKingaku25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku25.Value = Nothing
        '
        'txtKingaku24
        '
        Me.txtKingaku24.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku24.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtKingaku24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku24.Location = New System.Drawing.Point(712, 1145)
        Me.txtKingaku24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku24.Name = "txtKingaku24"
        Me.txtKingaku24.ReadOnly = True
        Me.txtKingaku24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtKingaku24.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku24.TabIndex = 50
        Me.txtKingaku24.TabStop = False
        Me.txtKingaku24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku24.Value = Nothing
        '
        'txtKingaku23
        '
        Me.txtKingaku23.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku23.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtKingaku23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku23.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku23.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku23.Location = New System.Drawing.Point(712, 1112)
        Me.txtKingaku23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku23.Name = "txtKingaku23"
        Me.txtKingaku23.ReadOnly = True
        Me.txtKingaku23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtKingaku23.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku23.TabIndex = 49
        Me.txtKingaku23.TabStop = False
        Me.txtKingaku23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku23.Value = Nothing
        '
        'txtKingaku20
        '
        Me.txtKingaku20.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtKingaku20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku20.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku20.Location = New System.Drawing.Point(712, 1016)
        Me.txtKingaku20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku20.Name = "txtKingaku20"
        Me.txtKingaku20.ReadOnly = True
        Me.txtKingaku20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtKingaku20.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku20.TabIndex = 46
        Me.txtKingaku20.TabStop = False
        Me.txtKingaku20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku20.Value = Nothing
        '
        'txtKingaku16
        '
        Me.txtKingaku16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtKingaku16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku16.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku16.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku16.Location = New System.Drawing.Point(712, 888)
        Me.txtKingaku16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku16.Name = "txtKingaku16"
        Me.txtKingaku16.ReadOnly = True
        Me.txtKingaku16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtKingaku16.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku16.TabIndex = 40
        Me.txtKingaku16.TabStop = False
        Me.txtKingaku16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku16.Value = Nothing
        '
        'txtSashihikiJigyoZeiGaku
        '
        Me.txtSashihikiJigyoZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiJigyoZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiJigyoZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtSashihikiJigyoZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiJigyoZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiJigyoZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiJigyoZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiJigyoZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiJigyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiJigyoZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiJigyoZeiGaku.Location = New System.Drawing.Point(140, 857)
        Me.txtSashihikiJigyoZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiJigyoZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiJigyoZeiGaku.Name = "txtSashihikiJigyoZeiGaku"
        Me.txtSashihikiJigyoZeiGaku.ReadOnly = True
        Me.txtSashihikiJigyoZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtSashihikiJigyoZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihikiJigyoZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiJigyoZeiGaku.TabIndex = 45
        Me.txtSashihikiJigyoZeiGaku.TabStop = False
        Me.txtSashihikiJigyoZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSashihikiJigyoZeiGaku.Value = Nothing
        '
        'txtZeigaku49
        '
        Me.txtZeigaku49.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku49.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku49.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtZeigaku49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku49.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku49.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigaku49.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku49.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku49.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku49.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku49.Location = New System.Drawing.Point(392, 951)
        Me.txtZeigaku49.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku49.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku49.Name = "txtZeigaku49"
        Me.txtZeigaku49.ReadOnly = True
        Me.txtZeigaku49.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtZeigaku49.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku49.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku49.TabIndex = 97
        Me.txtZeigaku49.TabStop = False
        Me.txtZeigaku49.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZeigaku49.Value = Nothing
        '
        'txtZeigaku53
        '
        Me.txtZeigaku53.BackColor = System.Drawing.Color.White
        Me.txtZeigaku53.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku53.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtZeigaku53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku53.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku53.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku53.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku53.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku53.Location = New System.Drawing.Point(392, 1015)
        Me.txtZeigaku53.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku53.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku53.Name = "txtZeigaku53"
        Me.txtZeigaku53.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtZeigaku53.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku53.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku53.TabIndex = 56
        Me.txtZeigaku53.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZeigaku53.Value = Nothing
        '
        'txtZeigaku48
        '
        Me.txtZeigaku48.BackColor = System.Drawing.Color.White
        Me.txtZeigaku48.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku48.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtZeigaku48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku48.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZeigaku48.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku48.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku48.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku48.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku48.Location = New System.Drawing.Point(140, 951)
        Me.txtZeigaku48.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku48.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku48.Name = "txtZeigaku48"
        Me.txtZeigaku48.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtZeigaku48.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku48.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku48.TabIndex = 52
        Me.txtZeigaku48.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZeigaku48.Value = Nothing
        '
        'txtZeigaku46
        '
        Me.txtZeigaku46.BackColor = System.Drawing.Color.White
        Me.txtZeigaku46.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku46.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtZeigaku46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku46.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZeigaku46.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku46.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku46.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku46.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku46.Location = New System.Drawing.Point(392, 823)
        Me.txtZeigaku46.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku46.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku46.Name = "txtZeigaku46"
        Me.txtZeigaku46.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtZeigaku46.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku46.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku46.TabIndex = 45
        Me.txtZeigaku46.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZeigaku46.Value = Nothing
        '
        'txtKingaku10
        '
        Me.txtKingaku10.BackColor = System.Drawing.Color.White
        Me.txtKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtKingaku10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku10.Location = New System.Drawing.Point(712, 759)
        Me.txtKingaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku10.Name = "txtKingaku10"
        Me.txtKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtKingaku10.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku10.TabIndex = 24
        Me.txtKingaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku10.Value = Nothing
        '
        'txtKingaku09
        '
        Me.txtKingaku09.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku09.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtKingaku09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku09.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKingaku09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku09.Location = New System.Drawing.Point(712, 727)
        Me.txtKingaku09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku09.Name = "txtKingaku09"
        Me.txtKingaku09.ReadOnly = True
        Me.txtKingaku09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtKingaku09.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku09.TabIndex = 23
        Me.txtKingaku09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku09.Value = Nothing
        '
        'txtKingaku12
        '
        Me.txtKingaku12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku12.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtKingaku12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku12.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku12.Location = New System.Drawing.Point(712, 790)
        Me.txtKingaku12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku12.Name = "txtKingaku12"
        Me.txtKingaku12.ReadOnly = True
        Me.txtKingaku12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Validate, GrapeCity.Win.Input.KeyActions.PreviousItem})
        Me.txtKingaku12.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku12.TabIndex = 35
        Me.txtKingaku12.TabStop = False
        Me.txtKingaku12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku12.Value = Nothing
        '
        'txtKingaku08
        '
        Me.txtKingaku08.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku08.ClearAction = GrapeCity.Win.Input.ClearAction.ClearDataOnly
        Me.txtKingaku08.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku08.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku08.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.OnRight, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku08.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku08.Location = New System.Drawing.Point(712, 600)
        Me.txtKingaku08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku08.Name = "txtKingaku08"
        Me.txtKingaku08.ReadOnly = True
    End Sub
End Class
