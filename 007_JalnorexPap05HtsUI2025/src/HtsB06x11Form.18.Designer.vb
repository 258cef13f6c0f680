Partial Class frmHtsB06x11
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    ''' デザイナーサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtKingaku7Nashi
        '
        Me.txtKingaku7Nashi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku7Nashi.Name = "txtKingaku7Nashi"
        Me.txtKingaku7Nashi.ReadOnly = True
        Me.txtKingaku7Nashi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku7Nashi.Size = New System.Drawing.Size(24, 16)
        Me.txtKingaku7Nashi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku7Nashi.TabIndex = 1972
        Me.txtKingaku7Nashi.TabStop = False
        Me.txtKingaku7Nashi.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKingaku7Nashi.Value = Nothing
        '
        'txtTokiZeigakuKijun
        '
        Me.txtTokiZeigakuKijun.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZeigakuKijun.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiZeigakuKijun.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiZeigakuKijun.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiZeigakuKijun.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZeigakuKijun.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiZeigakuKijun.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiZeigakuKijun.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZeigakuKijun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiZeigakuKijun.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiZeigakuKijun.Location = New System.Drawing.Point(34, 14)
        Me.txtTokiZeigakuKijun.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiZeigakuKijun.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiZeigakuKijun.Name = "txtTokiZeigakuKijun"
        Me.txtTokiZeigakuKijun.ReadOnly = True
        Me.txtTokiZeigakuKijun.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiZeigakuKijun.Size = New System.Drawing.Size(24, 16)
        Me.txtTokiZeigakuKijun.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZeigakuKijun.TabIndex = 1970
        Me.txtTokiZeigakuKijun.TabStop = False
        Me.txtTokiZeigakuKijun.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiZeigakuKijun.Value = Nothing
        '
        'txtTokiSpecialKojo
        '
        Me.txtTokiSpecialKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiSpecialKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSpecialKojo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiSpecialKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiSpecialKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiSpecialKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiSpecialKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiSpecialKojo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSpecialKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSpecialKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiSpecialKojo.Location = New System.Drawing.Point(34, 14)
        Me.txtTokiSpecialKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSpecialKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSpecialKojo.Name = "txtTokiSpecialKojo"
        Me.txtTokiSpecialKojo.ReadOnly = True
        Me.txtTokiSpecialKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSpecialKojo.Size = New System.Drawing.Size(24, 16)
        Me.txtTokiSpecialKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSpecialKojo.TabIndex = 1969
        Me.txtTokiSpecialKojo.TabStop = False
        Me.txtTokiSpecialKojo.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiSpecialKojo.Value = Nothing
        '
        'txtKenkyuhiZokagaku
        '
        Me.txtKenkyuhiZokagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKenkyuhiZokagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKenkyuhiZokagaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKenkyuhiZokagaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKenkyuhiZokagaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKenkyuhiZokagaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKenkyuhiZokagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKenkyuhiZokagaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKenkyuhiZokagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKenkyuhiZokagaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKenkyuhiZokagaku.Location = New System.Drawing.Point(34, 14)
        Me.txtKenkyuhiZokagaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKenkyuhiZokagaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKenkyuhiZokagaku.Name = "txtKenkyuhiZokagaku"
        Me.txtKenkyuhiZokagaku.ReadOnly = True
        Me.txtKenkyuhiZokagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKenkyuhiZokagaku.Size = New System.Drawing.Size(24, 16)
        Me.txtKenkyuhiZokagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKenkyuhiZokagaku.TabIndex = 1968
        Me.txtKenkyuhiZokagaku.TabStop = False
        Me.txtKenkyuhiZokagaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKenkyuhiZokagaku.Value = Nothing
        '
        'txtZeigakuGendo
        '
        Me.txtZeigakuGendo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigakuGendo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuGendo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigakuGendo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigakuGendo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigakuGendo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigakuGendo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuGendo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuGendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuGendo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigakuGendo.Location = New System.Drawing.Point(34, 14)
        Me.txtZeigakuGendo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigakuGendo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigakuGendo.Name = "txtZeigakuGendo"
        Me.txtZeigakuGendo.ReadOnly = True
        Me.txtZeigakuGendo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigakuGendo.Size = New System.Drawing.Size(24, 16)
        Me.txtZeigakuGendo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuGendo.TabIndex = 1966
        Me.txtZeigakuGendo.TabStop = False
        Me.txtZeigakuGendo.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZeigakuGendo.Value = Nothing
        '
        'txtUnder10Per
        '
        Me.txtUnder10Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUnder10Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUnder10Per.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtUnder10Per.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUnder10Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUnder10Per.DisabledForeColor = System.Drawing.Color.Black
        Me.txtUnder10Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtUnder10Per.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtUnder10Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUnder10Per.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtUnder10Per.Location = New System.Drawing.Point(34, 14)
        Me.txtUnder10Per.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtUnder10Per.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtUnder10Per.Name = "txtUnder10Per"
        Me.txtUnder10Per.ReadOnly = True
        Me.txtUnder10Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtUnder10Per.Size = New System.Drawing.Size(24, 16)
        Me.txtUnder10Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtUnder10Per.TabIndex = 1965
        Me.txtUnder10Per.TabStop = False
        Me.txtUnder10Per.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtUnder10Per.Value = Nothing
        '
        'txtShikenWarigaku
        '
        Me.txtShikenWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShikenWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShikenWarigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShikenWarigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShikenWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShikenWarigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShikenWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtShikenWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShikenWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShikenWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtShikenWarigaku.Location = New System.Drawing.Point(28, 12)
        Me.txtShikenWarigaku.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtShikenWarigaku.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtShikenWarigaku.Name = "txtShikenWarigaku"
        Me.txtShikenWarigaku.ReadOnly = True
        Me.txtShikenWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShikenWarigaku.Size = New System.Drawing.Size(24, 16)
        Me.txtShikenWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShikenWarigaku.TabIndex = 1964
        Me.txtShikenWarigaku.TabStop = False
        Me.txtShikenWarigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShikenWarigaku.Value = Nothing
        '
        'lblOver10Per
        '
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblOver10Per.Appearance = Appearance175
        Me.lblOver10Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOver10Per.JustifyFull = True
        Me.lblOver10Per.Location = New System.Drawing.Point(34, 14)
        Me.lblOver10Per.Name = "lblOver10Per"
        Me.lblOver10Per.Size = New System.Drawing.Size(24, 16)
        Me.lblOver10Per.TabIndex = 0
        Me.lblOver10Per.Text = "0.1"
        '
        'txtShikenGaku
        '
        Me.txtShikenGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShikenGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShikenGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShikenGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShikenGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShikenGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShikenGaku.Location = New System.Drawing.Point(28, 12)
        Me.txtShikenGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShikenGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShikenGaku.Name = "txtShikenGaku"
        Me.txtShikenGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShikenGaku.Size = New System.Drawing.Size(24, 16)
        Me.txtShikenGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShikenGaku.TabIndex = 3
        Me.txtShikenGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShikenGaku.Value = Nothing
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance224.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance224
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(734, 74)
        Me.grpKoteiGuide.TabIndex = 978
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(734, 74)
        Me.lblKoteiGuide.TabIndex = 128
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'HtsB06x11Form
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB06x11"
        Me.ReportClassName = New String() {"HtsB06x11Edit"}
        Me.Size = New System.Drawing.Size(860, 595)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlRight.ResumeLayout(False)
        Me.pnlUriageMeisai.ResumeLayout(False)
        CType(Me.txtChoseiHikakuShikenGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKaiteiShikenGakuKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKaiteiShikenGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiTogaiGetsusu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiRenketsuGetsusu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKaiteiShikenGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiTogaiGetsusu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiRenketsuGetsusu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKaiteiShikenGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiTogaiGetsusu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiRenketsuGetsusu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKaiteiShikenGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiTogaiGetsusu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiRenketsuGetsusu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKaiteiShikenGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiTogaiGetsusu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiRenketsuGetsusu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKaiteiShikenGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiTogaiGetsusu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiRenketsuGetsusu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeikinUriage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiUriageKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiUriageToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiUriage6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageTogaiGetsusu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuGetsusu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageKin6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiUriage5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageTogaiGetsusu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuGetsusu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageKin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiUriage4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageTogaiGetsusu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuGetsusu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageKin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiUriage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageTogaiGetsusu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuGetsusu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageKin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiUriage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageTogaiGetsusu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuGetsusu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageKin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiUriage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageTogaiGetsusu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuGetsusu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUriageKin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoTokubetsu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoSogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoTokubetsu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoSogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiTokiUriage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiKenkyuhigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiKenkyuhigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiKenkyuhigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiKenkyuhigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiKenkyuhigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSikenKenkyuhigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSikenKenkyuhigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSikenKenkyuhigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSikenKenkyuhigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSikenKenkyuhigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunSikenKenkyuhi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiBunSogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiBunSogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiBunSogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiBunTokubetsu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiBunTokubetsu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiBunTokubetsu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTotalSogakuYokuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTotalTokubetsuYokuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiTokubetsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTotalSogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTotalTokubetsu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTotalTokubetsu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTotalTokubetsu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTotalSogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTotalSogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiTogaiGetsusu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiKenkyuHi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiKenkyuHi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialShokyaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiKenkyuHi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialShokyaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyodoShikenTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialKyodoShiken2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialKyodoShiken1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKenkyuHi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKenkyuHi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaihatsuShokyakuHi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHutsuShokyaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaihatsuShokyakuHi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHutsuShokyaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKurikoshiSogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKurikoshiTokubetsu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKurikoshiSogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKurikoshiTokubetsu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaiteiKenkyuhiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiShotokuHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialKenkyuKojoWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKenkyuhiSogakuKojoGendogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKenkyuhiZokaKojoGendogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikakuKenkyuhigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialKenkyuKojoGendogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiTokiZeiKijunZan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurikoshiZeiChoka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeiKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiZeigakuKijunZan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiBunSpecialKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7Ari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku7Nashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiZeigakuKijun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSpecialKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKenkyuhiZokagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuGendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnder10Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShikenWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShikenGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
