Partial Public Class frmHtsC06x02x05
	Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtTotalKojoMisaiGakuDojoSoto.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTotalKojoMisaiGakuDojoSoto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKojoMisaiGakuDojoSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKojoMisaiGakuDojoSoto.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalKojoMisaiGakuDojoSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKojoMisaiGakuDojoSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKojoMisaiGakuDojoSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTotalKojoMisaiGakuDojoSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKojoMisaiGakuDojoSoto.Location = New System.Drawing.Point(440, 625)
        Me.txtTotalKojoMisaiGakuDojoSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKojoMisaiGakuDojoSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKojoMisaiGakuDojoSoto.Name = "txtTotalKojoMisaiGakuDojoSoto"
        Me.txtTotalKojoMisaiGakuDojoSoto.ReadOnly = True
        Me.txtTotalKojoMisaiGakuDojoSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ShiftEnter, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalKojoMisaiGakuDojoSoto.Size = New System.Drawing.Size(114, 20)
        Me.txtTotalKojoMisaiGakuDojoSoto.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinShowButtons.Focus, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKojoMisaiGakuDojoSoto.TabIndex = 0
        Me.txtTotalKojoMisaiGakuDojoSoto.TabStop = False
        Me.txtTotalKojoMisaiGakuDojoSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalKojoMisaiGakuDojoSoto.Value = Nothing
        '
        'txtTotalKojoKampuHojinZeiDojoSoto
        '
        Me.txtTotalKojoKampuHojinZeiDojoSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKojoKampuHojinZeiDojoSoto.CalculateValue = CType(0, Decimal)
        Me.txtTotalKojoKampuHojinZeiDojoSoto.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTotalKojoKampuHojinZeiDojoSoto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKojoKampuHojinZeiDojoSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKojoKampuHojinZeiDojoSoto.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalKojoKampuHojinZeiDojoSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKojoKampuHojinZeiDojoSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKojoKampuHojinZeiDojoSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTotalKojoKampuHojinZeiDojoSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKojoKampuHojinZeiDojoSoto.Location = New System.Drawing.Point(188, 625)
        Me.txtTotalKojoKampuHojinZeiDojoSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKojoKampuHojinZeiDojoSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKojoKampuHojinZeiDojoSoto.Name = "txtTotalKojoKampuHojinZeiDojoSoto"
        Me.txtTotalKojoKampuHojinZeiDojoSoto.ReadOnly = True
        Me.txtTotalKojoKampuHojinZeiDojoSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ShiftEnter, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalKojoKampuHojinZeiDojoSoto.Size = New System.Drawing.Size(114, 20)
        Me.txtTotalKojoKampuHojinZeiDojoSoto.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinShowButtons.Focus, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKojoKampuHojinZeiDojoSoto.TabIndex = 0
        Me.txtTotalKojoKampuHojinZeiDojoSoto.TabStop = False
        Me.txtTotalKojoKampuHojinZeiDojoSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalKojoKampuHojinZeiDojoSoto.Value = Nothing
        '
        'txtTotalYokukiKurikoshiGakuDojo
        '
        Me.txtTotalYokukiKurikoshiGakuDojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYokukiKurikoshiGakuDojo.CalculateValue = CType(0, Decimal)
        Me.txtTotalYokukiKurikoshiGakuDojo.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTotalYokukiKurikoshiGakuDojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalYokukiKurikoshiGakuDojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYokukiKurikoshiGakuDojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalYokukiKurikoshiGakuDojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalYokukiKurikoshiGakuDojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYokukiKurikoshiGakuDojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTotalYokukiKurikoshiGakuDojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalYokukiKurikoshiGakuDojo.Location = New System.Drawing.Point(690, 578)
        Me.txtTotalYokukiKurikoshiGakuDojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalYokukiKurikoshiGakuDojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalYokukiKurikoshiGakuDojo.Name = "txtTotalYokukiKurikoshiGakuDojo"
        Me.txtTotalYokukiKurikoshiGakuDojo.ReadOnly = True
        Me.txtTotalYokukiKurikoshiGakuDojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ShiftEnter, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalYokukiKurikoshiGakuDojo.Size = New System.Drawing.Size(114, 20)
        Me.txtTotalYokukiKurikoshiGakuDojo.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinShowButtons.Focus, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYokukiKurikoshiGakuDojo.TabIndex = 0
        Me.txtTotalYokukiKurikoshiGakuDojo.TabStop = False
        Me.txtTotalYokukiKurikoshiGakuDojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalYokukiKurikoshiGakuDojo.Value = Nothing
        '
        'txtTotalKojoMisaiGakuDojo
        '
        Me.txtTotalKojoMisaiGakuDojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKojoMisaiGakuDojo.CalculateValue = CType(0, Decimal)
        Me.txtTotalKojoMisaiGakuDojo.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTotalKojoMisaiGakuDojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKojoMisaiGakuDojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKojoMisaiGakuDojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalKojoMisaiGakuDojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKojoMisaiGakuDojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKojoMisaiGakuDojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTotalKojoMisaiGakuDojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKojoMisaiGakuDojo.Location = New System.Drawing.Point(440, 578)
        Me.txtTotalKojoMisaiGakuDojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKojoMisaiGakuDojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKojoMisaiGakuDojo.Name = "txtTotalKojoMisaiGakuDojo"
        Me.txtTotalKojoMisaiGakuDojo.ReadOnly = True
        Me.txtTotalKojoMisaiGakuDojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ShiftEnter, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalKojoMisaiGakuDojo.Size = New System.Drawing.Size(114, 20)
        Me.txtTotalKojoMisaiGakuDojo.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinShowButtons.Focus, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKojoMisaiGakuDojo.TabIndex = 0
        Me.txtTotalKojoMisaiGakuDojo.TabStop = False
        Me.txtTotalKojoMisaiGakuDojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalKojoMisaiGakuDojo.Value = Nothing
        '
        'txtTotalTokiKojoGakuDojo
        '
        Me.txtTotalTokiKojoGakuDojo.BackColor = System.Drawing.Color.White
        Me.txtTotalTokiKojoGakuDojo.CalculateValue = CType(0, Decimal)
        Me.txtTotalTokiKojoGakuDojo.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTotalTokiKojoGakuDojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalTokiKojoGakuDojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTotalTokiKojoGakuDojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTotalTokiKojoGakuDojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalTokiKojoGakuDojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTotalTokiKojoGakuDojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTotalTokiKojoGakuDojo.Location = New System.Drawing.Point(565, 578)
        Me.txtTotalTokiKojoGakuDojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalTokiKojoGakuDojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalTokiKojoGakuDojo.Name = "txtTotalTokiKojoGakuDojo"
        Me.txtTotalTokiKojoGakuDojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ShiftEnter, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalTokiKojoGakuDojo.Size = New System.Drawing.Size(114, 20)
        Me.txtTotalTokiKojoGakuDojo.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinShowButtons.Focus, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalTokiKojoGakuDojo.TabIndex = 43
        Me.txtTotalTokiKojoGakuDojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalTokiKojoGakuDojo.Value = Nothing
        '
        'txtTotalKojoKampuHojinZeiDojo
        '
        Me.txtTotalKojoKampuHojinZeiDojo.BackColor = System.Drawing.Color.White
        Me.txtTotalKojoKampuHojinZeiDojo.CalculateValue = CType(0, Decimal)
        Me.txtTotalKojoKampuHojinZeiDojo.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTotalKojoKampuHojinZeiDojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKojoKampuHojinZeiDojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTotalKojoKampuHojinZeiDojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTotalKojoKampuHojinZeiDojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKojoKampuHojinZeiDojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTotalKojoKampuHojinZeiDojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTotalKojoKampuHojinZeiDojo.Location = New System.Drawing.Point(188, 578)
        Me.txtTotalKojoKampuHojinZeiDojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKojoKampuHojinZeiDojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKojoKampuHojinZeiDojo.Name = "txtTotalKojoKampuHojinZeiDojo"
        Me.txtTotalKojoKampuHojinZeiDojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ShiftEnter, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalKojoKampuHojinZeiDojo.Size = New System.Drawing.Size(114, 20)
        Me.txtTotalKojoKampuHojinZeiDojo.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinShowButtons.Focus, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKojoKampuHojinZeiDojo.TabIndex = 42
        Me.txtTotalKojoKampuHojinZeiDojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalKojoKampuHojinZeiDojo.Value = Nothing
        '
        'txtTokiKojoTokiKojoGaku
        '
        Me.txtTokiKojoTokiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoTokiKojoGaku.CalculateValue = CType(0, Decimal)
        Me.txtTokiKojoTokiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTokiKojoTokiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoTokiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoTokiKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoTokiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoTokiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoTokiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiKojoTokiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKojoTokiKojoGaku.Location = New System.Drawing.Point(565, 531)
        Me.txtTokiKojoTokiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoTokiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoTokiKojoGaku.Name = "txtTokiKojoTokiKojoGaku"
        Me.txtTokiKojoTokiKojoGaku.ReadOnly = True
        Me.txtTokiKojoTokiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ShiftEnter, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKojoTokiKojoGaku.Size = New System.Drawing.Size(114, 20)
        Me.txtTokiKojoTokiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinShowButtons.Focus, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoTokiKojoGaku.TabIndex = 0
        Me.txtTokiKojoTokiKojoGaku.TabStop = False
        Me.txtTokiKojoTokiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKojoTokiKojoGaku.Value = Nothing
        '
        'txtSubTotalTokiKojoGaku
        '
        Me.txtSubTotalTokiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubTotalTokiKojoGaku.CalculateValue = CType(0, Decimal)
        Me.txtSubTotalTokiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSubTotalTokiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSubTotalTokiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubTotalTokiKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSubTotalTokiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubTotalTokiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSubTotalTokiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtSubTotalTokiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubTotalTokiKojoGaku.Location = New System.Drawing.Point(565, 484)
        Me.txtSubTotalTokiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSubTotalTokiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSubTotalTokiKojoGaku.Name = "txtSubTotalTokiKojoGaku"
        Me.txtSubTotalTokiKojoGaku.ReadOnly = True
        Me.txtSubTotalTokiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ShiftEnter, GrapeCity.Win.Input.KeyActions)})
        Me.txtSubTotalTokiKojoGaku.Size = New System.Drawing.Size(114, 20)
        Me.txtSubTotalTokiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinShowButtons.Focus, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSubTotalTokiKojoGaku.TabIndex = 0
        Me.txtSubTotalTokiKojoGaku.TabStop = False
        Me.txtSubTotalTokiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSubTotalTokiKojoGaku.Value = Nothing
        '
        'txtSubTotalKojoMisaiGaku
        '
        Me.txtSubTotalKojoMisaiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubTotalKojoMisaiGaku.CalculateValue = CType(0, Decimal)
        Me.txtSubTotalKojoMisaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSubTotalKojoMisaiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSubTotalKojoMisaiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubTotalKojoMisaiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSubTotalKojoMisaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubTotalKojoMisaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSubTotalKojoMisaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtSubTotalKojoMisaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubTotalKojoMisaiGaku.Location = New System.Drawing.Point(440, 484)
        Me.txtSubTotalKojoMisaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSubTotalKojoMisaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSubTotalKojoMisaiGaku.Name = "txtSubTotalKojoMisaiGaku"
        Me.txtSubTotalKojoMisaiGaku.ReadOnly = True
        Me.txtSubTotalKojoMisaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ShiftEnter, GrapeCity.Win.Input.KeyActions)})
        Me.txtSubTotalKojoMisaiGaku.Size = New System.Drawing.Size(114, 20)
        Me.txtSubTotalKojoMisaiGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinShowButtons.Focus, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSubTotalKojoMisaiGaku.TabIndex = 0
        Me.txtSubTotalKojoMisaiGaku.TabStop = False
        Me.txtSubTotalKojoMisaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSubTotalKojoMisaiGaku.Value = Nothing
        '
        'txtSubTotalKiKojoGaku
        '
        Me.txtSubTotalKiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubTotalKiKojoGaku.CalculateValue = CType(0, Decimal)
        Me.txtSubTotalKiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSubTotalKiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSubTotalKiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubTotalKiKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSubTotalKiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubTotalKiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSubTotalKiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtSubTotalKiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubTotalKiKojoGaku.Location = New System.Drawing.Point(314, 484)
        Me.txtSubTotalKiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSubTotalKiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSubTotalKiKojoGaku.Name = "txtSubTotalKiKojoGaku"
        Me.txtSubTotalKiKojoGaku.ReadOnly = True
        Me.txtSubTotalKiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ShiftEnter, GrapeCity.Win.Input.KeyActions)})
        Me.txtSubTotalKiKojoGaku.Size = New System.Drawing.Size(114, 20)
        Me.txtSubTotalKiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinShowButtons.Focus, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSubTotalKiKojoGaku.TabIndex = 0
        Me.txtSubTotalKiKojoGaku.TabStop = False
        Me.txtSubTotalKiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSubTotalKiKojoGaku.Value = Nothing
        '
        'txtSubTotalKojoKampuHojinZei
        '
        Me.txtSubTotalKojoKampuHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubTotalKojoKampuHojinZei.CalculateValue = CType(0, Decimal)
        Me.txtSubTotalKojoKampuHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtSubTotalKojoKampuHojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSubTotalKojoKampuHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubTotalKojoKampuHojinZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSubTotalKojoKampuHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubTotalKojoKampuHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSubTotalKojoKampuHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtSubTotalKojoKampuHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubTotalKojoKampuHojinZei.Location = New System.Drawing.Point(188, 484)
        Me.txtSubTotalKojoKampuHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSubTotalKojoKampuHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSubTotalKojoKampuHojinZei.Name = "txtSubTotalKojoKampuHojinZei"
        Me.txtSubTotalKojoKampuHojinZei.ReadOnly = True
        Me.txtSubTotalKojoKampuHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.If, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.ShiftEnter, GrapeCity.Win.Input.KeyActions)})
        Me.txtSubTotalKojoKampuHojinZei.Size = New System.Drawing.Size(114, 20)
        Me.txtSubTotalKojoKampuHojinZei.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinShowButtons.Focus, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSubTotalKojoKampuHojinZei.TabIndex = 0
        Me.txtSubTotalKojoKampuHojinZei.TabStop = False
        Me.txtSubTotalKojoKampuHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSubTotalKojoKampuHojinZei.Value = Nothing
        '
        'lblDojoSoto
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblDojoSoto.Appearance = Appearance5
        Me.lblDojoSoto.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDojoSoto.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblDojoSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDojoSoto.JustifyFull = True
        Me.lblDojoSoto.Location = New System.Drawing.Point(52, 612)
        Me.lblDojoSoto.Name = "lblDojoSoto"
        Me.lblDojoSoto.Size = New System.Drawing.Size(100, 46)
        Me.lblDojoSoto.TabIndex = 2538
        Me.lblDojoSoto.Text = "上記以外"
        Me.lblDojoSoto.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine114.Location = New System.Drawing.Point(25, 564)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(1, 94)
        Me.JalnorexLine114.TabIndex = 2537
        Me.JalnorexLine114.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine19.Location = New System.Drawing.Point(1, 564)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(809, 1)
        Me.JalnorexLine19.TabIndex = 42
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine26.Location = New System.Drawing.Point(26, 611)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(784, 1)
        Me.JalnorexLine26.TabIndex = 43
        Me.JalnorexLine26.TabStop = False
        '
        'lblHojinZeiDojo1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHojinZeiDojo1.Appearance = Appearance6
        Me.lblHojinZeiDojo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeiDojo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiDojo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiDojo1.JustifyFull = True
        Me.lblHojinZeiDojo1.Location = New System.Drawing.Point(34, 565)
        Me.lblHojinZeiDojo1.Name = "lblHojinZeiDojo1"
        Me.lblHojinZeiDojo1.Size = New System.Drawing.Size(139, 17)
        Me.lblHojinZeiDojo1.TabIndex = 1940
        Me.lblHojinZeiDojo1.Text = "中間期間において"
        Me.lblHojinZeiDojo1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHojinZeiDojo3
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblHojinZeiDojo3.Appearance = Appearance7
        Me.lblHojinZeiDojo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeiDojo3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiDojo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiDojo3.JustifyFull = True
        Me.lblHojinZeiDojo3.Location = New System.Drawing.Point(34, 596)
        Me.lblHojinZeiDojo3.Name = "lblHojinZeiDojo3"
        Me.lblHojinZeiDojo3.Size = New System.Drawing.Size(139, 17)
        Me.lblHojinZeiDojo3.TabIndex = 1941
        Me.lblHojinZeiDojo3.Text = "還付法人税額"
        Me.lblHojinZeiDojo3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHojinZeiDojo2
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblHojinZeiDojo2.Appearance = Appearance8
        Me.lblHojinZeiDojo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeiDojo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiDojo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiDojo2.JustifyFull = True
        Me.lblHojinZeiDojo2.Location = New System.Drawing.Point(34, 580)
        Me.lblHojinZeiDojo2.Name = "lblHojinZeiDojo2"
        Me.lblHojinZeiDojo2.Size = New System.Drawing.Size(139, 17)
        Me.lblHojinZeiDojo2.TabIndex = 1942
        Me.lblHojinZeiDojo2.Text = "生じた控除対象"
        Me.lblHojinZeiDojo2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblDojo
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblDojo.Appearance = Appearance4
        Me.lblDojo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblDojo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblDojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDojo.Location = New System.Drawing.Point(3, 566)
        Me.lblDojo.Name = "lblDojo"
        Me.lblDojo.Size = New System.Drawing.Size(21, 92)
    End Sub

End Class
