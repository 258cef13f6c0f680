Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region " コントロール作成処理 "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

        '
        'txtShotokuSashihikiTotal
        '
        Me.txtShotokuSashihikiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuSashihikiTotal.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuSashihikiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuSashihikiTotal.TabIndex = 124
        Me.txtShotokuSashihikiTotal.TabStop = False
        Me.txtShotokuSashihikiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuSashihikiTotal.Value = Nothing
        '
        'txtShotokuToukiKojoGaku
        '
        Me.txtShotokuToukiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuToukiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuToukiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.txtShotokuToukiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuToukiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuToukiKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuToukiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuToukiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuToukiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuToukiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuToukiKojoGaku.Location = New System.Drawing.Point(392, 1523)
        Me.txtShotokuToukiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuToukiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuToukiKojoGaku.Name = "txtShotokuToukiKojoGaku"
        Me.txtShotokuToukiKojoGaku.ReadOnly = True
        Me.txtShotokuToukiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuToukiKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuToukiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuToukiKojoGaku.TabIndex = 123
        Me.txtShotokuToukiKojoGaku.TabStop = False
        Me.txtShotokuToukiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuToukiKojoGaku.Value = Nothing
        '
        'txtShotokuGaikokuHojinZei
        '
        Me.txtShotokuGaikokuHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuGaikokuHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuGaikokuHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.txtShotokuGaikokuHojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuGaikokuHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuGaikokuHojinZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuGaikokuHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuGaikokuHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuGaikokuHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuGaikokuHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuGaikokuHojinZei.Location = New System.Drawing.Point(392, 1462)
        Me.txtShotokuGaikokuHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuGaikokuHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuGaikokuHojinZei.Name = "txtShotokuGaikokuHojinZei"
        Me.txtShotokuGaikokuHojinZei.ReadOnly = True
        Me.txtShotokuGaikokuHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuGaikokuHojinZei.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuGaikokuHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuGaikokuHojinZei.TabIndex = 122
        Me.txtShotokuGaikokuHojinZei.TabStop = False
        Me.txtShotokuGaikokuHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuGaikokuHojinZei.Value = Nothing
        '
        'txtShotokuToshiModoshiGaku
        '
        Me.txtShotokuToshiModoshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuToshiModoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuToshiModoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.txtShotokuToshiModoshiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuToshiModoshiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuToshiModoshiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuToshiModoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuToshiModoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuToshiModoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuToshiModoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuToshiModoshiGaku.Location = New System.Drawing.Point(392, 1432)
        Me.txtShotokuToshiModoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuToshiModoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuToshiModoshiGaku.Name = "txtShotokuToshiModoshiGaku"
        Me.txtShotokuToshiModoshiGaku.ReadOnly = True
        Me.txtShotokuToshiModoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuToshiModoshiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuToshiModoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuToshiModoshiGaku.TabIndex = 121
        Me.txtShotokuToshiModoshiGaku.TabStop = False
        Me.txtShotokuToshiModoshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuToshiModoshiGaku.Value = Nothing
        '
        'txtShotokuToshiKuriireGaku
        '
        Me.txtShotokuToshiKuriireGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuToshiKuriireGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuToshiKuriireGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.txtShotokuToshiKuriireGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuToshiKuriireGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuToshiKuriireGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuToshiKuriireGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuToshiKuriireGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuToshiKuriireGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuToshiKuriireGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuToshiKuriireGaku.Location = New System.Drawing.Point(392, 1402)
        Me.txtShotokuToshiKuriireGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuToshiKuriireGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuToshiKuriireGaku.Name = "txtShotokuToshiKuriireGaku"
        Me.txtShotokuToshiKuriireGaku.ReadOnly = True
        Me.txtShotokuToshiKuriireGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuToshiKuriireGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuToshiKuriireGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuToshiKuriireGaku.TabIndex = 120
        Me.txtShotokuToshiKuriireGaku.TabStop = False
        Me.txtShotokuToshiKuriireGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuToshiKuriireGaku.Value = Nothing
        '
        'txtShotokuKasanShotokuZei
        '
        Me.txtShotokuKasanShotokuZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKasanShotokuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKasanShotokuZei.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.txtShotokuKasanShotokuZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKasanShotokuZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKasanShotokuZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuKasanShotokuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuKasanShotokuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKasanShotokuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKasanShotokuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuKasanShotokuZei.Location = New System.Drawing.Point(392, 1372)
        Me.txtShotokuKasanShotokuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKasanShotokuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKasanShotokuZei.Name = "txtShotokuKasanShotokuZei"
        Me.txtShotokuKasanShotokuZei.ReadOnly = True
        Me.txtShotokuKasanShotokuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuKasanShotokuZei.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuKasanShotokuZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKasanShotokuZei.TabIndex = 119
        Me.txtShotokuKasanShotokuZei.TabStop = False
        Me.txtShotokuKasanShotokuZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuKasanShotokuZei.Value = Nothing
        '
        'txtShotokuGaku
        '
        Me.txtShotokuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.txtShotokuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuGaku.Location = New System.Drawing.Point(392, 1342)
        Me.txtShotokuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuGaku.Name = "txtShotokuGaku"
        Me.txtShotokuGaku.ReadOnly = True
        Me.txtShotokuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuGaku.TabIndex = 118
        Me.txtShotokuGaku.TabStop = False
        Me.txtShotokuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuGaku.Value = Nothing
        '
        'txtKingaku25
        '
        Me.txtKingaku25.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku25.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.txtKingaku25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku25.Location = New System.Drawing.Point(712, 1176)
        Me.txtKingaku25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku25.Name = "txtKingaku25"
        Me.txtKingaku25.ReadOnly = True
        Me.txtKingaku25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku25.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku25.TabIndex = 52
        Me.txtKingaku25.TabStop = False
        Me.txtKingaku25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku25.Value = Nothing
        '
        'txtKingaku24
        '
        Me.txtKingaku24.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku24.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.txtKingaku24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku24.Location = New System.Drawing.Point(712, 1145)
        Me.txtKingaku24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku24.Name = "txtKingaku24"
        Me.txtKingaku24.ReadOnly = True
        Me.txtKingaku24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku24.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku24.TabIndex = 50
        Me.txtKingaku24.TabStop = False
        Me.txtKingaku24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku24.Value = Nothing
        '
        'txtKingaku23
        '
        Me.txtKingaku23.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku23.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.txtKingaku23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku23.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku23.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku23.Location = New System.Drawing.Point(712, 1112)
        Me.txtKingaku23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku23.Name = "txtKingaku23"
        Me.txtKingaku23.ReadOnly = True
        Me.txtKingaku23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku23.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku23.TabIndex = 49
        Me.txtKingaku23.TabStop = False
        Me.txtKingaku23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku23.Value = Nothing
        '
        'txtKingaku20
        '
        Me.txtKingaku20.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku20.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.txtKingaku20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku20.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku20.Location = New System.Drawing.Point(712, 1016)
        Me.txtKingaku20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku20.Name = "txtKingaku20"
        Me.txtKingaku20.ReadOnly = True
        Me.txtKingaku20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku20.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku20.TabIndex = 46
        Me.txtKingaku20.TabStop = False
        Me.txtKingaku20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku20.Value = Nothing
        '
        'txtKingaku16
        '
        Me.txtKingaku16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku16.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.txtKingaku16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku16.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku16.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku16.Location = New System.Drawing.Point(712, 888)
        Me.txtKingaku16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku16.Name = "txtKingaku16"
        Me.txtKingaku16.ReadOnly = True
        Me.txtKingaku16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku16.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku16.TabIndex = 40
        Me.txtKingaku16.TabStop = False
        Me.txtKingaku16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKingaku16.Value = Nothing
        '
        'txtSashihikiJigyoZeiGaku
        '
        Me.txtSashihikiJigyoZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiJigyoZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiJigyoZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.txtSashihikiJigyoZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiJigyoZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiJigyoZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiJigyoZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiJigyoZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiJigyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiJigyoZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiJigyoZeiGaku.Location = New System.Drawing.Point(140, 857)
        Me.txtSashihikiJigyoZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiJigyoZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiJigyoZeiGaku.Name = "txtSashihikiJigyoZeiGaku"
        Me.txtSashihikiJigyoZeiGaku.ReadOnly = True
        Me.txtSashihikiJigyoZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiJigyoZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihikiJigyoZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiJigyoZeiGaku.TabIndex = 45
        Me.txtSashihikiJigyoZeiGaku.TabStop = False
        Me.txtSashihikiJigyoZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSashihikiJigyoZeiGaku.Value = Nothing
        '
        'TaxAmount49Editor
        '
        Me.TaxAmount49Editor.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxAmount49Editor.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TaxAmount49Editor.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.TaxAmount49Editor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TaxAmount49Editor.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxAmount49Editor.DisabledForeColor = System.Drawing.Color.Black
        Me.TaxAmount49Editor.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.TaxAmount49Editor.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount49Editor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TaxAmount49Editor.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.TaxAmount49Editor.Location = New System.Drawing.Point(392, 951)
        Me.TaxAmount49Editor.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.TaxAmount49Editor.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.TaxAmount49Editor.Name = "txtZeigaku49"
        Me.TaxAmount49Editor.ReadOnly = True
        Me.TaxAmount49Editor.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.TaxAmount49Editor.Size = New System.Drawing.Size(108, 20)
        Me.TaxAmount49Editor.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount49Editor.TabIndex = 97
        Me.TaxAmount49Editor.TabStop = False
        Me.TaxAmount49Editor.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.TaxAmount49Editor.Value = Nothing
        '
        'TaxAmount53Editor
        '
        Me.TaxAmount53Editor.BackColor = System.Drawing.Color.White
        Me.TaxAmount53Editor.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TaxAmount53Editor.ClearAction = GrapeCity.Win.Input.ClearAction.Disabled
        Me.TaxAmount53Editor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TaxAmount53Editor.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
    End Sub

#End Region

End Class
