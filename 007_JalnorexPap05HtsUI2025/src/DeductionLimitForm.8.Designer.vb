Option Strict Off
Option Explicit On

Partial Public Class frmHtsB06x03
	Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
		'
		'lblTokiNo7
		'
		Me.lblTokiNo7.Name = "lblTokiNo7"
		Me.lblTokiNo7.Size = New System.Drawing.Size(17, 13)
		Me.lblTokiNo7.TabIndex = 1214
		Me.lblTokiNo7.Text = "(7)"
		'
		'txtTokiKojoGendogakuOverTokishiyogaku
		'
		Me.txtTokiKojoGendogakuOverTokishiyogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiKojoGendogakuOverTokishiyogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiKojoGendogakuOverTokishiyogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNone
		Me.txtTokiKojoGendogakuOverTokishiyogaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
		Me.txtTokiKojoGendogakuOverTokishiyogaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTokiKojoGendogakuOverTokishiyogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiKojoGendogakuOverTokishiyogaku.DisabledForeColor = System.Drawing.Color.Black
		Me.txtTokiKojoGendogakuOverTokishiyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiKojoGendogakuOverTokishiyogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiKojoGendogakuOverTokishiyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiKojoGendogakuOverTokishiyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiKojoGendogakuOverTokishiyogaku.Location = New System.Drawing.Point(622, 1464)
		Me.txtTokiKojoGendogakuOverTokishiyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiKojoGendogakuOverTokishiyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiKojoGendogakuOverTokishiyogaku.Name = "txtTokiKojoGendogakuOverTokishiyogaku"
		Me.txtTokiKojoGendogakuOverTokishiyogaku.ReadOnly = True
		Me.txtTokiKojoGendogakuOverTokishiyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiKojoGendogakuOverTokishiyogaku.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiKojoGendogakuOverTokishiyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiKojoGendogakuOverTokishiyogaku.TabIndex = 129
		Me.txtTokiKojoGendogakuOverTokishiyogaku.TabStop = False
		Me.txtTokiKojoGendogakuOverTokishiyogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtTokiKojoGendogakuOverTokishiyogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtTokiKojoGendogakuOverTokishiyogaku.Value = Nothing
		'
		'txtTokiKojoGendogakuOverZenkikurikoshigaku
		'
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNone
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Location = New System.Drawing.Point(520, 1464)
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Name = "txtTokiKojoGendogakuOverZenkikurikoshigaku"
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.ReadOnly = True
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.TabIndex = 127
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.TabStop = False
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Value = Nothing
		'
		'txtTokiKojoGendogakuOverTokishiyogakuSoto
		'
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNone
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.DisabledForeColor = System.Drawing.Color.Black
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.Location = New System.Drawing.Point(622, 1424)
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.Name = "txtTokiKojoGendogakuOverTokishiyogakuSoto"
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.ReadOnly = True
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.TabIndex = 128
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.TabStop = False
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtTokiKojoGendogakuOverTokishiyogakuSoto.Value = Nothing
		'
		'txtTokiSubYoyugakuYokukiKurikoshigaku
		'
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNone
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(417, 1464)
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.Name = "txtTokiSubYoyugakuYokukiKurikoshigaku"
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.ReadOnly = True
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.TabIndex = 126
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.TabStop = False
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtTokiSubYoyugakuYokukiKurikoshigaku.Value = Nothing
		'
		'txtTokiSubYoyugakuTokiShiyogaku
		'
		Me.txtTokiSubYoyugakuTokiShiyogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiSubYoyugakuTokiShiyogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiSubYoyugakuTokiShiyogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNone
		Me.txtTokiSubYoyugakuTokiShiyogaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
		Me.txtTokiSubYoyugakuTokiShiyogaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTokiSubYoyugakuTokiShiyogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiSubYoyugakuTokiShiyogaku.DisabledForeColor = System.Drawing.Color.Black
		Me.txtTokiSubYoyugakuTokiShiyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiSubYoyugakuTokiShiyogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiSubYoyugakuTokiShiyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiSubYoyugakuTokiShiyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiSubYoyugakuTokiShiyogaku.Location = New System.Drawing.Point(314, 1464)
		Me.txtTokiSubYoyugakuTokiShiyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiSubYoyugakuTokiShiyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiSubYoyugakuTokiShiyogaku.Name = "txtTokiSubYoyugakuTokiShiyogaku"
		Me.txtTokiSubYoyugakuTokiShiyogaku.ReadOnly = True
		Me.txtTokiSubYoyugakuTokiShiyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiSubYoyugakuTokiShiyogaku.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiSubYoyugakuTokiShiyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiSubYoyugakuTokiShiyogaku.TabIndex = 125
		Me.txtTokiSubYoyugakuTokiShiyogaku.TabStop = False
		Me.txtTokiSubYoyugakuTokiShiyogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtTokiSubYoyugakuTokiShiyogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtTokiSubYoyugakuTokiShiyogaku.Value = Nothing
		'
		'txtTokiSubYoyugakuZenkikurikoshigaku
		'
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNone
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.Location = New System.Drawing.Point(211, 1464)
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.Name = "txtTokiSubYoyugakuZenkikurikoshigaku"
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.ReadOnly = True
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.TabIndex = 124
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.TabStop = False
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtTokiSubYoyugakuZenkikurikoshigaku.Value = Nothing
		'
		'txtTokiShichosonYoyugakuTokiShiyogaku
		'
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNone
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.DisabledForeColor = System.Drawing.Color.Black
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.Location = New System.Drawing.Point(314, 1424)
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.Name = "txtTokiShichosonYoyugakuTokiShiyogaku"
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.ReadOnly = True
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.TabIndex = 122
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.TabStop = False
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtTokiShichosonYoyugakuTokiShiyogaku.Value = Nothing
		'
		'txtTokiShichosonYoyugakuZenkikurikoshigaku
		'
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNone
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.Location = New System.Drawing.Point(211, 1424)
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.Name = "txtTokiShichosonYoyugakuZenkikurikoshigaku"
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.ReadOnly = True
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.TabIndex = 121
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.TabStop = False
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtTokiShichosonYoyugakuZenkikurikoshigaku.Value = Nothing
		'
		'txtTokiDofukenYoyugakuTokiShiyogaku
		'
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNone
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.DisabledForeColor = System.Drawing.Color.Black
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.Location = New System.Drawing.Point(314, 1385)
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.Name = "txtTokiDofukenYoyugakuTokiShiyogaku"
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.ReadOnly = True
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.TabIndex = 119
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.TabStop = False
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtTokiDofukenYoyugakuTokiShiyogaku.Value = Nothing
		'
		'txtTokiDofukenYoyugakuZenkikurikoshigaku
		'
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNone
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.Location = New System.Drawing.Point(211, 1385)
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.Name = "txtTokiDofukenYoyugakuZenkikurikoshigaku"
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.ReadOnly = True
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.TabIndex = 118
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.TabStop = False
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtTokiDofukenYoyugakuZenkikurikoshigaku.Value = Nothing
		'
		'txtTokiKokuzeiYoyugakuTokiShiyogaku
		'
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNone
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.DisabledForeColor = System.Drawing.Color.Black
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.Location = New System.Drawing.Point(314, 1345)
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.Name = "txtTokiKokuzeiYoyugakuTokiShiyogaku"
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.ReadOnly = True
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.Size = New System.Drawing.Size(95, 21)
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.TabIndex = 116
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.TabStop = False
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtTokiKokuzeiYoyugakuTokiShiyogaku.Value = Nothing
		'
		'txtTokiKokuzeiYoyugakuZenkikurikoshigaku
		'
		Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNone
		Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Standard
	End Sub
#End Region
End Class
