Partial Class frmHtsB06x11
    Inherits frmHtsTreePageBase

    '''<summary>
    '''Component 初期化
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'txtTokiShotokuHojinZei
        '
        Me.txtTokiShotokuHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiShotokuHojinZei.Name = "txtTokiShotokuHojinZei"
        Me.txtTokiShotokuHojinZei.ReadOnly = True
        Me.txtTokiShotokuHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiShotokuHojinZei.Size = New System.Drawing.Size(24, 16)
        Me.txtTokiShotokuHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShotokuHojinZei.TabIndex = 2018
        Me.txtTokiShotokuHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiShotokuHojinZei.Value = Nothing
        '
        'txtSpecialKenkyuKojoWariai
        '
        Me.txtSpecialKenkyuKojoWariai.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialKenkyuKojoWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialKenkyuKojoWariai.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtSpecialKenkyuKojoWariai.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialKenkyuKojoWariai.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialKenkyuKojoWariai.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialKenkyuKojoWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtSpecialKenkyuKojoWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKenkyuKojoWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialKenkyuKojoWariai.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtSpecialKenkyuKojoWariai.Location = New System.Drawing.Point(34, 14)
        Me.txtSpecialKenkyuKojoWariai.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtSpecialKenkyuKojoWariai.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtSpecialKenkyuKojoWariai.Name = "txtSpecialKenkyuKojoWariai"
        Me.txtSpecialKenkyuKojoWariai.ReadOnly = True
        Me.txtSpecialKenkyuKojoWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialKenkyuKojoWariai.Size = New System.Drawing.Size(24, 16)
        Me.txtSpecialKenkyuKojoWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKenkyuKojoWariai.TabIndex = 2017
        Me.txtSpecialKenkyuKojoWariai.TabStop = False
        Me.txtSpecialKenkyuKojoWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialKenkyuKojoWariai.Value = Nothing
        '
        'txtKenkyuhiSogakuKojoGendogaku
        '
        Me.txtKenkyuhiSogakuKojoGendogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKenkyuhiSogakuKojoGendogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKenkyuhiSogakuKojoGendogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKenkyuhiSogakuKojoGendogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKenkyuhiSogakuKojoGendogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKenkyuhiSogakuKojoGendogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKenkyuhiSogakuKojoGendogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKenkyuhiSogakuKojoGendogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKenkyuhiSogakuKojoGendogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKenkyuhiSogakuKojoGendogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKenkyuhiSogakuKojoGendogaku.Location = New System.Drawing.Point(34, 14)
        Me.txtKenkyuhiSogakuKojoGendogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKenkyuhiSogakuKojoGendogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKenkyuhiSogakuKojoGendogaku.Name = "txtKenkyuhiSogakuKojoGendogaku"
        Me.txtKenkyuhiSogakuKojoGendogaku.ReadOnly = True
        Me.txtKenkyuhiSogakuKojoGendogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKenkyuhiSogakuKojoGendogaku.Size = New System.Drawing.Size(24, 16)
        Me.txtKenkyuhiSogakuKojoGendogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKenkyuhiSogakuKojoGendogaku.TabIndex = 2013
        Me.txtKenkyuhiSogakuKojoGendogaku.TabStop = False
        Me.txtKenkyuhiSogakuKojoGendogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKenkyuhiSogakuKojoGendogaku.Value = Nothing
        '
        'txtKenkyuhiZokaKojoGendogaku
        '
        Me.txtKenkyuhiZokaKojoGendogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKenkyuhiZokaKojoGendogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKenkyuhiZokaKojoGendogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKenkyuhiZokaKojoGendogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKenkyuhiZokaKojoGendogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKenkyuhiZokaKojoGendogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKenkyuhiZokaKojoGendogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKenkyuhiZokaKojoGendogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKenkyuhiZokaKojoGendogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKenkyuhiZokaKojoGendogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKenkyuhiZokaKojoGendogaku.Location = New System.Drawing.Point(34, 14)
        Me.txtKenkyuhiZokaKojoGendogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKenkyuhiZokaKojoGendogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKenkyuhiZokaKojoGendogaku.Name = "txtKenkyuhiZokaKojoGendogaku"
        Me.txtKenkyuhiZokaKojoGendogaku.ReadOnly = True
        Me.txtKenkyuhiZokaKojoGendogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKenkyuhiZokaKojoGendogaku.Size = New System.Drawing.Size(24, 16)
        Me.txtKenkyuhiZokaKojoGendogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKenkyuhiZokaKojoGendogaku.TabIndex = 2008
        Me.txtKenkyuhiZokaKojoGendogaku.TabStop = False
        Me.txtKenkyuhiZokaKojoGendogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKenkyuhiZokaKojoGendogaku.Value = Nothing
        '
        'txtHikakuKenkyuhigaku
        '
        Me.txtHikakuKenkyuhigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKenkyuhigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKenkyuhigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtHikakuKenkyuhigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHikakuKenkyuhigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKenkyuhigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHikakuKenkyuhigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuKenkyuhigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKenkyuhigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKenkyuhigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuKenkyuhigaku.Location = New System.Drawing.Point(34, 14)
        Me.txtHikakuKenkyuhigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKenkyuhigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKenkyuhigaku.Name = "txtHikakuKenkyuhigaku"
        Me.txtHikakuKenkyuhigaku.ReadOnly = True
        Me.txtHikakuKenkyuhigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuKenkyuhigaku.Size = New System.Drawing.Size(24, 16)
        Me.txtHikakuKenkyuhigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKenkyuhigaku.TabIndex = 2001
        Me.txtHikakuKenkyuhigaku.TabStop = False
        Me.txtHikakuKenkyuhigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKenkyuhigaku.Value = Nothing
        '
        'txtSpecialKenkyuKojoGendogaku
        '
        Me.txtSpecialKenkyuKojoGendogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialKenkyuKojoGendogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialKenkyuKojoGendogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtSpecialKenkyuKojoGendogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialKenkyuKojoGendogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialKenkyuKojoGendogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialKenkyuKojoGendogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialKenkyuKojoGendogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKenkyuKojoGendogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialKenkyuKojoGendogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialKenkyuKojoGendogaku.Location = New System.Drawing.Point(34, 14)
        Me.txtSpecialKenkyuKojoGendogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialKenkyuKojoGendogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialKenkyuKojoGendogaku.Name = "txtSpecialKenkyuKojoGendogaku"
        Me.txtSpecialKenkyuKojoGendogaku.ReadOnly = True
        Me.txtSpecialKenkyuKojoGendogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialKenkyuKojoGendogaku.Size = New System.Drawing.Size(24, 16)
        Me.txtSpecialKenkyuKojoGendogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKenkyuKojoGendogaku.TabIndex = 1989
        Me.txtSpecialKenkyuKojoGendogaku.TabStop = False
        Me.txtSpecialKenkyuKojoGendogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialKenkyuKojoGendogaku.Value = Nothing
        '
        'txtSashihikiTokiZeiKijunZan
        '
        Me.txtSashihikiTokiZeiKijunZan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTokiZeiKijunZan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiTokiZeiKijunZan.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtSashihikiTokiZeiKijunZan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiTokiZeiKijunZan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTokiZeiKijunZan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiTokiZeiKijunZan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiTokiZeiKijunZan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTokiZeiKijunZan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiTokiZeiKijunZan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiTokiZeiKijunZan.Location = New System.Drawing.Point(34, 14)
        Me.txtSashihikiTokiZeiKijunZan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiTokiZeiKijunZan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiTokiZeiKijunZan.Name = "txtSashihikiTokiZeiKijunZan"
        Me.txtSashihikiTokiZeiKijunZan.ReadOnly = True
        Me.txtSashihikiTokiZeiKijunZan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiTokiZeiKijunZan.Size = New System.Drawing.Size(24, 16)
        Me.txtSashihikiTokiZeiKijunZan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTokiZeiKijunZan.TabIndex = 1979
        Me.txtSashihikiTokiZeiKijunZan.TabStop = False
        Me.txtSashihikiTokiZeiKijunZan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiTokiZeiKijunZan.Value = Nothing
        '
        'txtKurikoshiZeiChoka
        '
        Me.txtKurikoshiZeiChoka.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKurikoshiZeiChoka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurikoshiZeiChoka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKurikoshiZeiChoka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKurikoshiZeiChoka.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKurikoshiZeiChoka.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKurikoshiZeiChoka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKurikoshiZeiChoka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiZeiChoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurikoshiZeiChoka.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKurikoshiZeiChoka.Location = New System.Drawing.Point(34, 14)
        Me.txtKurikoshiZeiChoka.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurikoshiZeiChoka.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurikoshiZeiChoka.Name = "txtKurikoshiZeiChoka"
        Me.txtKurikoshiZeiChoka.ReadOnly = True
        Me.txtKurikoshiZeiChoka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKurikoshiZeiChoka.Size = New System.Drawing.Size(24, 16)
        Me.txtKurikoshiZeiChoka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiZeiChoka.TabIndex = 1978
        Me.txtKurikoshiZeiChoka.TabStop = False
        Me.txtKurikoshiZeiChoka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurikoshiZeiChoka.Value = Nothing
        '
        'txtHojinZeiKojo
        '
        Me.txtHojinZeiKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeiKojo.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtHojinZeiKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinZeiKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinZeiKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeiKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeiKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeiKojo.Location = New System.Drawing.Point(34, 14)
        Me.txtHojinZeiKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZeiKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeiKojo.Name = "txtHojinZeiKojo"
        Me.txtHojinZeiKojo.ReadOnly = True
        Me.txtHojinZeiKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinZeiKojo.Size = New System.Drawing.Size(24, 16)
        Me.txtHojinZeiKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiKojo.TabIndex = 1977
        Me.txtHojinZeiKojo.TabStop = False
        Me.txtHojinZeiKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZeiKojo.Value = Nothing
        '
        'txtDojo
        '
        Me.txtDojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDojo.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtDojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDojo.Location = New System.Drawing.Point(34, 14)
        Me.txtDojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDojo.Name = "txtDojo"
        Me.txtDojo.ReadOnly = True
        Me.txtDojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDojo.Size = New System.Drawing.Size(24, 16)
        Me.txtDojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDojo.TabIndex = 1976
        Me.txtDojo.TabStop = False
        Me.txtDojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDojo.Value = Nothing
        '
        'txtTokiZeigakuKijunZan
        '
        Me.txtTokiZeigakuKijunZan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZeigakuKijunZan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiZeigakuKijunZan.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtTokiZeigakuKijunZan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiZeigakuKijunZan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZeigakuKijunZan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiZeigakuKijunZan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiZeigakuKijunZan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZeigakuKijunZan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiZeigakuKijunZan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiZeigakuKijunZan.Location = New System.Drawing.Point(34, 14)
        Me.txtTokiZeigakuKijunZan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiZeigakuKijunZan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiZeigakuKijunZan.Name = "txtTokiZeigakuKijunZan"
        Me.txtTokiZeigakuKijunZan.ReadOnly = True
        Me.txtTokiZeigakuKijunZan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiZeigakuKijunZan.Size = New System.Drawing.Size(24, 16)
        Me.txtTokiZeigakuKijunZan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZeigakuKijunZan.TabIndex = 1975
        Me.txtTokiZeigakuKijunZan.TabStop = False
        Me.txtTokiZeigakuKijunZan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiZeigakuKijunZan.Value = Nothing
        '
        'txtTokiBunSpecialKojo
        '
        Me.txtTokiBunSpecialKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunSpecialKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiBunSpecialKojo.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtTokiBunSpecialKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiBunSpecialKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunSpecialKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiBunSpecialKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunSpecialKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunSpecialKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiBunSpecialKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunSpecialKojo.Location = New System.Drawing.Point(34, 14)
        Me.txtTokiBunSpecialKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiBunSpecialKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiBunSpecialKojo.Name = "txtTokiBunSpecialKojo"
        Me.txtTokiBunSpecialKojo.ReadOnly = True
        Me.txtTokiBunSpecialKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiBunSpecialKojo.Size = New System.Drawing.Size(24, 16)
        Me.txtTokiBunSpecialKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunSpecialKojo.TabIndex = 1974
        Me.txtTokiBunSpecialKojo.TabStop = False
        Me.txtTokiBunSpecialKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiBunSpecialKojo.Value = Nothing
        '
        'txtKingaku7Ari
        '
        Me.txtKingaku7Ari.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku7Ari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku7Ari.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKingaku7Ari.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku7Ari.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku7Ari.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku7Ari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku7Ari.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7Ari.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku7Ari.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku7Ari.Location = New System.Drawing.Point(34, 14)
        Me.txtKingaku7Ari.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku7Ari.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku7Ari.Name = "txtKingaku7Ari"
        Me.txtKingaku7Ari.ReadOnly = True
        Me.txtKingaku7Ari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku7Ari.Size = New System.Drawing.Size(24, 16)
        Me.txtKingaku7Ari.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7Ari.TabIndex = 1973
        Me.txtKingaku7Ari.TabStop = False
        Me.txtKingaku7Ari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku7Ari.Value = Nothing
        '
        'txtKingaku7Nashi
        '
        Me.txtKingaku7Nashi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku7Nashi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku7Nashi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKingaku7Nashi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku7Nashi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku7Nashi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku7Nashi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku7Nashi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7Nashi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku7Nashi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku7Nashi.Location = New System.Drawing.Point(34, 14)
        Me.txtKingaku7Nashi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    End Sub

End Class
