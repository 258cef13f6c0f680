Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim Appearance288 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance289 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance291 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance292 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance302 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance303 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtTokiKojoGaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoGaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGaku3.Location = New System.Drawing.Point(711, 1931)
        Me.txtTokiKojoGaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku3.Name = "txtTokiKojoGaku3"
        Me.txtTokiKojoGaku3.ReadOnly = True
        Me.txtTokiKojoGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKojoGaku3.Size = New System.Drawing.Size(102, 20)
        Me.txtTokiKojoGaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku3.TabIndex = 0
        Me.txtTokiKojoGaku3.TabStop = False
        Me.txtTokiKojoGaku3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKojoGaku3.Value = Nothing
        '
        'txtTokiKojoGaku1
        '
        Me.txtTokiKojoGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoGaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGaku1.Location = New System.Drawing.Point(366, 1931)
        Me.txtTokiKojoGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku1.Name = "txtTokiKojoGaku1"
        Me.txtTokiKojoGaku1.ReadOnly = True
        Me.txtTokiKojoGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKojoGaku1.Size = New System.Drawing.Size(116, 20)
        Me.txtTokiKojoGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku1.TabIndex = 0
        Me.txtTokiKojoGaku1.TabStop = False
        Me.txtTokiKojoGaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKojoGaku1.Value = Nothing
        '
        'txtSashihikiKei2
        '
        Me.txtSashihikiKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiKei2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSashihikiKei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiKei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiKei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKei2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiKei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKei2.Location = New System.Drawing.Point(490, 1728)
        Me.txtSashihikiKei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiKei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiKei2.Name = "txtSashihikiKei2"
        Me.txtSashihikiKei2.ReadOnly = True
        Me.txtSashihikiKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiKei2.Size = New System.Drawing.Size(128, 20)
        Me.txtSashihikiKei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKei2.TabIndex = 0
        Me.txtSashihikiKei2.TabStop = False
        Me.txtSashihikiKei2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSashihikiKei2.Value = Nothing
        '
        'txtSashihikiKei1
        '
        Me.txtSashihikiKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiKei1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSashihikiKei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiKei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiKei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKei1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiKei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKei1.Location = New System.Drawing.Point(354, 1728)
        Me.txtSashihikiKei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiKei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiKei1.Name = "txtSashihikiKei1"
        Me.txtSashihikiKei1.ReadOnly = True
        Me.txtSashihikiKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiKei1.Size = New System.Drawing.Size(128, 20)
        Me.txtSashihikiKei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKei1.TabIndex = 0
        Me.txtSashihikiKei1.TabStop = False
        Me.txtSashihikiKei1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSashihikiKei1.Value = Nothing
        '
        'txtItenShisanJoto1
        '
        Me.txtItenShisanJoto1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtItenShisanJoto1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtItenShisanJoto1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtItenShisanJoto1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtItenShisanJoto1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtItenShisanJoto1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtItenShisanJoto1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtItenShisanJoto1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtItenShisanJoto1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtItenShisanJoto1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtItenShisanJoto1.Location = New System.Drawing.Point(354, 1689)
        Me.txtItenShisanJoto1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtItenShisanJoto1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtItenShisanJoto1.Name = "txtItenShisanJoto1"
        Me.txtItenShisanJoto1.ReadOnly = True
        Me.txtItenShisanJoto1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtItenShisanJoto1.Size = New System.Drawing.Size(128, 20)
        Me.txtItenShisanJoto1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtItenShisanJoto1.TabIndex = 0
        Me.txtItenShisanJoto1.TabStop = False
        Me.txtItenShisanJoto1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtItenShisanJoto1.Value = Nothing
        '
        'txtShiharaiHaito1
        '
        Me.txtShiharaiHaito1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiharaiHaito1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiHaito1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShiharaiHaito1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiHaito1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiharaiHaito1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiharaiHaito1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShiharaiHaito1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiHaito1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiHaito1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShiharaiHaito1.Location = New System.Drawing.Point(366, 1630)
        Me.txtShiharaiHaito1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiHaito1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiHaito1.Name = "txtShiharaiHaito1"
        Me.txtShiharaiHaito1.ReadOnly = True
        Me.txtShiharaiHaito1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiHaito1.Size = New System.Drawing.Size(116, 20)
        Me.txtShiharaiHaito1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiHaito1.TabIndex = 0
        Me.txtShiharaiHaito1.TabStop = False
        Me.txtShiharaiHaito1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShiharaiHaito1.Value = Nothing
        '
        'txtKeiyakuHaito1
        '
        Me.txtKeiyakuHaito1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeiyakuHaito1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeiyakuHaito1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKeiyakuHaito1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKeiyakuHaito1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeiyakuHaito1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKeiyakuHaito1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKeiyakuHaito1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeiyakuHaito1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiyakuHaito1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKeiyakuHaito1.Location = New System.Drawing.Point(354, 1602)
        Me.txtKeiyakuHaito1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKeiyakuHaito1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKeiyakuHaito1.Name = "txtKeiyakuHaito1"
        Me.txtKeiyakuHaito1.ReadOnly = True
        Me.txtKeiyakuHaito1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKeiyakuHaito1.Size = New System.Drawing.Size(128, 20)
        Me.txtKeiyakuHaito1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeiyakuHaito1.TabIndex = 0
        Me.txtKeiyakuHaito1.TabStop = False
        Me.txtKeiyakuHaito1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKeiyakuHaito1.Value = Nothing
        '
        'lblTokiKojoGakuAsterisk
        '
        Appearance288.TextHAlignAsString = "Center"
        Appearance288.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGakuAsterisk.Appearance = Appearance288
        Me.lblTokiKojoGakuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoGakuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoGakuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGakuAsterisk.Location = New System.Drawing.Point(627, 1932)
        Me.lblTokiKojoGakuAsterisk.Name = "lblTokiKojoGakuAsterisk"
        Me.lblTokiKojoGakuAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblTokiKojoGakuAsterisk.TabIndex = 269
        Me.lblTokiKojoGakuAsterisk.Text = "※"
        '
        'lblShotokuKessonGakuAsterisk
        '
        Appearance289.TextVAlignAsString = "Middle"
        Me.lblShotokuKessonGakuAsterisk.Appearance = Appearance289
        Me.lblShotokuKessonGakuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuKessonGakuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuKessonGakuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKessonGakuAsterisk.Location = New System.Drawing.Point(626, 2250)
        Me.lblShotokuKessonGakuAsterisk.Name = "lblShotokuKessonGakuAsterisk"
        Me.lblShotokuKessonGakuAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblShotokuKessonGakuAsterisk.TabIndex = 275
        Me.lblShotokuKessonGakuAsterisk.Text = "外 ※"
        '
        'lblShotokuKessonGaku2
        '
        Appearance290.TextHAlignAsString = "Center"
        Appearance290.TextVAlignAsString = "Middle"
        Me.lblShotokuKessonGaku2.Appearance = Appearance290
        Me.lblShotokuKessonGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuKessonGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKessonGaku2.Location = New System.Drawing.Point(328, 2248)
        Me.lblShotokuKessonGaku2.Name = "lblShotokuKessonGaku2"
        Me.lblShotokuKessonGaku2.Size = New System.Drawing.Size(21, 42)
        Me.lblShotokuKessonGaku2.TabIndex = 274
        Me.lblShotokuKessonGaku2.Text = "52"
        '
        'lblShotokuKessonGaku1
        '
        Appearance291.TextHAlignAsString = "Center"
        Appearance291.TextVAlignAsString = "Middle"
        Me.lblShotokuKessonGaku1.Appearance = Appearance291
        Me.lblShotokuKessonGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuKessonGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKessonGaku1.Location = New System.Drawing.Point(8, 2246)
        Me.lblShotokuKessonGaku1.Name = "lblShotokuKessonGaku1"
        Me.lblShotokuKessonGaku1.Size = New System.Drawing.Size(316, 46)
        Me.lblShotokuKessonGaku1.TabIndex = 273
        Me.lblShotokuKessonGaku1.Text = "所　得　金　額　又　は　欠　損　金　額"
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.PrintDotted
        Me.JalnorexLine83.Location = New System.Drawing.Point(0, 2244)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine83.TabIndex = 272
        Me.JalnorexLine83.TabStop = False
        '
        'lblTokiKojoGaku3
        '
        Appearance292.TextHAlignAsString = "Center"
        Appearance292.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGaku3.Appearance = Appearance292
        Me.lblTokiKojoGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGaku3.Location = New System.Drawing.Point(328, 1924)
        Me.lblTokiKojoGaku3.Name = "lblTokiKojoGaku3"
        Me.lblTokiKojoGaku3.Size = New System.Drawing.Size(21, 35)
        Me.lblTokiKojoGaku3.TabIndex = 266
        Me.lblTokiKojoGaku3.Text = "44"
        '
        'lblTokiKojoGaku1
        '
        Appearance293.TextHAlignAsString = "Center"
        Appearance293.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGaku1.Appearance = Appearance293
        Me.lblTokiKojoGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGaku1.Location = New System.Drawing.Point(8, 1934)
        Me.lblTokiKojoGaku1.Name = "lblTokiKojoGaku1"
        Me.lblTokiKojoGaku1.Size = New System.Drawing.Size(316, 14)
        Me.lblTokiKojoGaku1.TabIndex = 264
        Me.lblTokiKojoGaku1.Text = "欠　損　金　等　の　当　期　控　除　額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.PrintDotted
        Me.JalnorexLine82.Location = New System.Drawing.Point(0, 1920)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine82.TabIndex = 263
        Me.JalnorexLine82.TabStop = False
        '
        'lblSashihikiKeiAsterisk
        '
        Appearance294.TextVAlignAsString = "Middle"
        Me.lblSashihikiKeiAsterisk.Appearance = Appearance294
        Me.lblSashihikiKeiAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiKeiAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiKeiAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKeiAsterisk.Location = New System.Drawing.Point(626, 1719)
        Me.lblSashihikiKeiAsterisk.Name = "lblSashihikiKeiAsterisk"
        Me.lblSashihikiKeiAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblSashihikiKeiAsterisk.TabIndex = 262
        Me.lblSashihikiKeiAsterisk.Text = "外 ※"
        '
        'lblSashihikiKei2
        '
        Appearance295.TextHAlignAsString = "Center"
        Appearance295.TextVAlignAsString = "Middle"
        Me.lblSashihikiKei2.Appearance = Appearance295
        Me.lblSashihikiKei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiKei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKei2.Location = New System.Drawing.Point(328, 1718)
        Me.lblSashihikiKei2.Name = "lblSashihikiKei2"
        Me.lblSashihikiKei2.Size = New System.Drawing.Size(21, 42)
        Me.lblSashihikiKei2.TabIndex = 261
        Me.lblSashihikiKei2.Text = "39"
        '
        'lblSashihikiKei1
        '
        Appearance296.TextHAlignAsString = "Center"
        Appearance296.TextVAlignAsString = "Middle"
        Me.lblSashihikiKei1.Appearance = Appearance296
        Me.lblSashihikiKei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiKei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKei1.Location = New System.Drawing.Point(8, 1715)
        Me.lblSashihikiKei1.Name = "lblSashihikiKei1"
        Me.lblSashihikiKei1.Size = New System.Drawing.Size(316, 46)
        Me.lblSashihikiKei1.TabIndex = 260
        Me.lblSashihikiKei1.Text = "差　　　　　　引　　　　　　計"
        '
        'lblItenShisanJotoAsterisk
        '
        Appearance297.TextHAlignAsString = "Center"
        Appearance297.TextVAlignAsString = "Middle"
        Me.lblItenShisanJotoAsterisk.Appearance = Appearance297
        Me.lblItenShisanJotoAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblItenShisanJotoAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblItenShisanJotoAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItenShisanJotoAsterisk.Location = New System.Drawing.Point(627, 1690)
        Me.lblItenShisanJotoAsterisk.Name = "lblItenShisanJotoAsterisk"
        Me.lblItenShisanJotoAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblItenShisanJotoAsterisk.TabIndex = 258
        Me.lblItenShisanJotoAsterisk.Text = "※"
        '
        'lblItenShisanJoto3
        '
        Appearance298.TextHAlignAsString = "Center"
        Appearance298.TextVAlignAsString = "Middle"
        Me.lblItenShisanJoto3.Appearance = Appearance298
        Me.lblItenShisanJoto3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblItenShisanJoto3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblItenShisanJoto3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItenShisanJoto3.Location = New System.Drawing.Point(328, 1689)
        Me.lblItenShisanJoto3.Name = "lblItenShisanJoto3"
        Me.lblItenShisanJoto3.Size = New System.Drawing.Size(21, 22)
        Me.lblItenShisanJoto3.TabIndex = 256
        Me.lblItenShisanJoto3.Text = "38"
        '
        'lblShiharaiHaito3
        '
        Appearance299.TextHAlignAsString = "Center"
        Appearance299.TextVAlignAsString = "Middle"
        Me.lblShiharaiHaito3.Appearance = Appearance299
        Me.lblShiharaiHaito3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShiharaiHaito3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShiharaiHaito3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaiHaito3.Location = New System.Drawing.Point(328, 1630)
        Me.lblShiharaiHaito3.Name = "lblShiharaiHaito3"
        Me.lblShiharaiHaito3.Size = New System.Drawing.Size(21, 22)
        Me.lblShiharaiHaito3.TabIndex = 246
        Me.lblShiharaiHaito3.Text = "36"
        '
        'lblKeiyakuHaito3
        '
        Appearance300.TextHAlignAsString = "Center"
        Appearance300.TextVAlignAsString = "Middle"
        Me.lblKeiyakuHaito3.Appearance = Appearance300
        Me.lblKeiyakuHaito3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKeiyakuHaito3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKeiyakuHaito3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiyakuHaito3.Location = New System.Drawing.Point(328, 1601)
        Me.lblKeiyakuHaito3.Name = "lblKeiyakuHaito3"
        Me.lblKeiyakuHaito3.Size = New System.Drawing.Size(21, 22)
        Me.lblKeiyakuHaito3.TabIndex = 223
        Me.lblKeiyakuHaito3.Text = "35"
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.PrintDotted
        Me.JalnorexLine80.Location = New System.Drawing.Point(0, 1654)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine80.TabIndex = 253
        Me.JalnorexLine80.TabStop = False
        '
        'lblItenShisanJoto1
        '
        Appearance301.TextVAlignAsString = "Middle"
        Me.lblItenShisanJoto1.Appearance = Appearance301
        Me.lblItenShisanJoto1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblItenShisanJoto1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblItenShisanJoto1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItenShisanJoto1.JustifyFull = True
        Me.lblItenShisanJoto1.Location = New System.Drawing.Point(8, 1686)
        Me.lblItenShisanJoto1.Name = "lblItenShisanJoto1"
        Me.lblItenShisanJoto1.Size = New System.Drawing.Size(316, 14)
        Me.lblItenShisanJoto1.TabIndex = 254
        Me.lblItenShisanJoto1.Text = "非適格合併又は残余財産の全部分配等に"
        '
        'lblShiharaiHaito1
        '
        Appearance302.TextVAlignAsString = "Middle"
        Me.lblShiharaiHaito1.Appearance = Appearance302
        Me.lblShiharaiHaito1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShiharaiHaito1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShiharaiHaito1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaiHaito1.JustifyFull = True
        Me.lblShiharaiHaito1.Location = New System.Drawing.Point(8, 1627)
        Me.lblShiharaiHaito1.Name = "lblShiharaiHaito1"
        Me.lblShiharaiHaito1.Size = New System.Drawing.Size(316, 14)
        Me.lblShiharaiHaito1.TabIndex = 244
        Me.lblShiharaiHaito1.Text = "特定目的会社等の支払配当又は特定目的信託に"
        '
        'lblKeiyakuHaito1
        '
        Appearance303.TextVAlignAsString = "Middle"
        Me.lblKeiyakuHaito1.Appearance = Appearance303
        Me.lblKeiyakuHaito1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKeiyakuHaito1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKeiyakuHaito1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiyakuHaito1.JustifyFull = True
        Me.lblKeiyakuHaito1.Location = New System.Drawing.Point(8, 1605)
        Me.lblKeiyakuHaito1.Name = "lblKeiyakuHaito1"
        Me.lblKeiyakuHaito1.Size = New System.Drawing.Size(316, 14)
        Me.lblKeiyakuHaito1.TabIndex = 221
        Me.lblKeiyakuHaito1.Text = "契約者配当の益金算入額"
        '
        'lblSokeiAsterisk
        '
        Appearance304.TextVAlignAsString = "Middle"
        Me.lblSokeiAsterisk.Appearance = Appearance304
        Me.lblSokeiAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSokeiAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSokeiAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSokeiAsterisk.Location = New System.Drawing.Point(626, 1965)
        Me.lblSokeiAsterisk.Name = "lblSokeiAsterisk"
        Me.lblSokeiAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblSokeiAsterisk.TabIndex = 219
        Me.lblSokeiAsterisk.Text = "外 ※"
        '
        'txtSokei32
        '
        Me.txtSokei32.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSokei32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSokei32.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
    End Sub
End Class
