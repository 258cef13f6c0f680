Partial Public Class frmHtsC06_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        'txtChukanFukakachiGaku
        '
        Me.txtChukanFukakachiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtChukanFukakachiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtChukanFukakachiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanFukakachiGaku.TabIndex = 49
        Me.txtChukanFukakachiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChukanFukakachiGaku.Value = Nothing
        '
        'txtChukanShotokuwariGaku
        '
        Me.txtChukanShotokuwariGaku.BackColor = System.Drawing.Color.White
        Me.txtChukanShotokuwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanShotokuwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtChukanShotokuwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChukanShotokuwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChukanShotokuwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShotokuwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanShotokuwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShotokuwariGaku.Location = New System.Drawing.Point(140, 889)
        Me.txtChukanShotokuwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanShotokuwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanShotokuwariGaku.Name = "txtChukanShotokuwariGaku"
        Me.txtChukanShotokuwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtChukanShotokuwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtChukanShotokuwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShotokuwariGaku.TabIndex = 48
        Me.txtChukanShotokuwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChukanShotokuwariGaku.Value = Nothing
        '
        'txtZeigaku55
        '
        Me.txtZeigaku55.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku55.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku55.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZeigaku55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku55.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku55.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigaku55.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku55.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku55.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku55.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku55.Location = New System.Drawing.Point(392, 1048)
        Me.txtZeigaku55.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku55.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku55.Name = "txtZeigaku55"
        Me.txtZeigaku55.ReadOnly = True
        Me.txtZeigaku55.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtZeigaku55.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku55.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku55.TabIndex = 103
        Me.txtZeigaku55.TabStop = False
        Me.txtZeigaku55.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigaku55.Value = Nothing
        '
        'txtSashihiki
        '
        Me.txtSashihiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihiki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihiki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihiki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihiki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihiki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihiki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihiki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihiki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihiki.Location = New System.Drawing.Point(140, 1310)
        Me.txtSashihiki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihiki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihiki.Name = "txtSashihiki"
        Me.txtSashihiki.ReadOnly = True
        Me.txtSashihiki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtSashihiki.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihiki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihiki.TabIndex = 117
        Me.txtSashihiki.TabStop = False
        Me.txtSashihiki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihiki.Value = Nothing
        '
        'txtNofusubekiTokubetsuzeigaku
        '
        Me.txtNofusubekiTokubetsuzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofusubekiTokubetsuzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofusubekiTokubetsuzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNofusubekiTokubetsuzeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofusubekiTokubetsuzeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofusubekiTokubetsuzeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofusubekiTokubetsuzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofusubekiTokubetsuzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNofusubekiTokubetsuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofusubekiTokubetsuzeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofusubekiTokubetsuzeigaku.Location = New System.Drawing.Point(140, 1277)
        Me.txtNofusubekiTokubetsuzeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofusubekiTokubetsuzeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofusubekiTokubetsuzeigaku.Name = "txtNofusubekiTokubetsuzeigaku"
        Me.txtNofusubekiTokubetsuzeigaku.ReadOnly = True
        Me.txtNofusubekiTokubetsuzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNofusubekiTokubetsuzeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtNofusubekiTokubetsuzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNofusubekiTokubetsuzeigaku.TabIndex = 115
        Me.txtNofusubekiTokubetsuzeigaku.TabStop = False
        Me.txtNofusubekiTokubetsuzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofusubekiTokubetsuzeigaku.Value = Nothing
        '
        'txtSashihikiTokubetsuZeiGaku
        '
        Me.txtSashihikiTokubetsuZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTokubetsuZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiTokubetsuZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiTokubetsuZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiTokubetsuZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTokubetsuZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiTokubetsuZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiTokubetsuZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTokubetsuZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiTokubetsuZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiTokubetsuZeiGaku.Location = New System.Drawing.Point(392, 1208)
        Me.txtSashihikiTokubetsuZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiTokubetsuZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiTokubetsuZeiGaku.Name = "txtSashihikiTokubetsuZeiGaku"
        Me.txtSashihikiTokubetsuZeiGaku.ReadOnly = True
        Me.txtSashihikiTokubetsuZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtSashihikiTokubetsuZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihikiTokubetsuZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTokubetsuZeiGaku.TabIndex = 60
        Me.txtSashihikiTokubetsuZeiGaku.TabStop = False
        Me.txtSashihikiTokubetsuZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiTokubetsuZeiGaku.Value = Nothing
        '
        'txtTotalChihohoujin
        '
        Me.txtTotalChihohoujin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalChihohoujin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalChihohoujin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTotalChihohoujin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalChihohoujin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalChihohoujin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalChihohoujin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalChihohoujin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalChihohoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalChihohoujin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalChihohoujin.Location = New System.Drawing.Point(392, 1176)
        Me.txtTotalChihohoujin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalChihohoujin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalChihohoujin.Name = "txtTotalChihohoujin"
        Me.txtTotalChihohoujin.ReadOnly = True
        Me.txtTotalChihohoujin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtTotalChihohoujin.Size = New System.Drawing.Size(108, 20)
        Me.txtTotalChihohoujin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalChihohoujin.TabIndex = 110
        Me.txtTotalChihohoujin.TabStop = False
        Me.txtTotalChihohoujin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalChihohoujin.Value = Nothing
        '
        'txtShunyuwariZeigaku
        '
        Me.txtShunyuwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShunyuwariZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShunyuwariZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuwariZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuwariZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuwariZeigaku.Location = New System.Drawing.Point(392, 1143)
        Me.txtShunyuwariZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShunyuwariZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuwariZeigaku.Name = "txtShunyuwariZeigaku"
        Me.txtShunyuwariZeigaku.ReadOnly = True
        Me.txtShunyuwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtShunyuwariZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShunyuwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariZeigaku.TabIndex = 109
        Me.txtShunyuwariZeigaku.TabStop = False
        Me.txtShunyuwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShunyuwariZeigaku.Value = Nothing
        '
        'txtShunyuwariKazei
        '
        Me.txtShunyuwariKazei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariKazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShunyuwariKazei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuwariKazei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariKazei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShunyuwariKazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuwariKazei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuwariKazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuwariKazei.Location = New System.Drawing.Point(188, 1143)
        Me.txtShunyuwariKazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShunyuwariKazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuwariKazei.Name = "txtShunyuwariKazei"
        Me.txtShunyuwariKazei.ReadOnly = True
        Me.txtShunyuwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtShunyuwariKazei.Size = New System.Drawing.Size(108, 20)
        Me.txtShunyuwariKazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariKazei.TabIndex = 107
        Me.txtShunyuwariKazei.TabStop = False
        Me.txtShunyuwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShunyuwariKazei.Value = Nothing
        '
        'txtShotokuwariZeigaku
        '
        Me.txtShotokuwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuwariZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuwariZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuwariZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuwariZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuwariZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuwariZeigaku.Location = New System.Drawing.Point(392, 1111)
        Me.txtShotokuwariZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuwariZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuwariZeigaku.Name = "txtShotokuwariZeigaku"
        Me.txtShotokuwariZeigaku.ReadOnly = True
        Me.txtShotokuwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtShotokuwariZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeigaku.TabIndex = 106
        Me.txtShotokuwariZeigaku.TabStop = False
        Me.txtShotokuwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuwariZeigaku.Value = Nothing
        '
        'txtShotokuwariKazei
        '
        Me.txtShotokuwariKazei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuwariKazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuwariKazei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuwariKazei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuwariKazei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuwariKazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuwariKazei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuwariKazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuwariKazei.Location = New System.Drawing.Point(188, 1111)
        Me.txtShotokuwariKazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuwariKazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuwariKazei.Name = "txtShotokuwariKazei"
        Me.txtShotokuwariKazei.ReadOnly = True
        Me.txtShotokuwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtShotokuwariKazei.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuwariKazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariKazei.TabIndex = 104
        Me.txtShotokuwariKazei.TabStop = False
        Me.txtShotokuwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuwariKazei.Value = Nothing
        '
        'txtChukanShunyuGaku
        '
        Me.txtChukanShunyuGaku.BackColor = System.Drawing.Color.White
        Me.txtChukanShunyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanShunyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtChukanShunyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChukanShunyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChukanShunyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShunyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanShunyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanShunyuGaku.Location = New System.Drawing.Point(392, 919)
        Me.txtChukanShunyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanShunyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanShunyuGaku.Name = "txtChukanShunyuGaku"
        Me.txtChukanShunyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtChukanShunyuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtChukanShunyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanShunyuGaku.TabIndex = 51
        Me.txtChukanShunyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChukanShunyuGaku.Value = Nothing
        '
        'JalnorexLabel12
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.JalnorexLabel12.Appearance = Appearance57
        Me.JalnorexLabel12.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexLabel12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.JalnorexLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel12.Location = New System.Drawing.Point(518, 1206)
        Me.JalnorexLabel12.Name = "JalnorexLabel12"
        Me.JalnorexLabel12.Size = New System.Drawing.Size(9, 9)
        Me.JalnorexLabel12.TabIndex = 2495
        Me.JalnorexLabel12.Text = "の"
        '
        'JalnorexLabel11
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.JalnorexLabel11.Appearance = Appearance58
        Me.JalnorexLabel11.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexLabel11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.JalnorexLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel11.Location = New System.Drawing.Point(519, 1214)
        Me.JalnorexLabel11.Name = "JalnorexLabel11"
        Me.JalnorexLabel11.Size = New System.Drawing.Size(9, 20)
        Me.JalnorexLabel11.TabIndex = 2494
        Me.JalnorexLabel11.Text = "計算"
        '
        'JalnorexLabel10
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.JalnorexLabel10.Appearance = Appearance59
        Me.JalnorexLabel10.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.JalnorexLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel10.Location = New System.Drawing.Point(518, 1186)
        Me.JalnorexLabel10.Name = "JalnorexLabel10"
        Me.JalnorexLabel10.Size = New System.Drawing.Size(9, 9)
        Me.JalnorexLabel10.TabIndex = 2493
        Me.JalnorexLabel10.Text = "の"
        '
        'JalnorexLabel9
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.JalnorexLabel9.Appearance = Appearance60
        Me.JalnorexLabel9.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexLabel9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.JalnorexLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel9.Location = New System.Drawing.Point(519, 1161)
        Me.JalnorexLabel9.Name = "JalnorexLabel9"
        Me.JalnorexLabel9.Size = New System.Drawing.Size(9, 25)
        Me.JalnorexLabel9.TabIndex = 2492
        Me.JalnorexLabel9.Text = vbCrLf & "場合　"
        '
        'lblCaseTokyo2
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblCaseTokyo2.Appearance = Appearance61
        Me.lblCaseTokyo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblCaseTokyo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblCaseTokyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaseTokyo2.Location = New System.Drawing.Point(519, 1196)
        Me.lblCaseTokyo2.Name = "lblCaseTokyo2"
        Me.lblCaseTokyo2.Size = New System.Drawing.Size(9, 12)
        Me.lblCaseTokyo2.TabIndex = 2491
        Me.lblCaseTokyo2.Text = "⑦"
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine111.Location = New System.Drawing.Point(360, 945)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(1, 129)
        Me.JalnorexLine111.TabIndex = 2487
        Me.JalnorexLine111.TabStop = False
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine108.Location = New System.Drawing.Point(20, 884)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(1, 62)
        Me.JalnorexLine108.TabIndex = 2486
        Me.JalnorexLine108.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine103.Location = New System.Drawing.Point(21, 913)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(483, 1)
        Me.JalnorexLine103.TabIndex = 2485
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine102.Location = New System.Drawing.Point(1, 817)
    End Sub
End Class
