Option Strict Off
Option Explicit On

Partial Public Class frmHtsB06x11
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.txtSikenKenkyuhigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSikenKenkyuhigaku5.TabIndex = CType(29, Short)
        Me.txtSikenKenkyuhigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSikenKenkyuhigaku5.Value = Nothing
        '
        'txtSikenKenkyuhigaku6
        '
        Me.txtSikenKenkyuhigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSikenKenkyuhigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtSikenKenkyuhigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSikenKenkyuhigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSikenKenkyuhigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSikenKenkyuhigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSikenKenkyuhigaku6.Location = New System.Drawing.Point(32, 12)
        Me.txtSikenKenkyuhigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSikenKenkyuhigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSikenKenkyuhigaku6.Name = "txtSikenKenkyuhigaku6"
        Me.txtSikenKenkyuhigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSikenKenkyuhigaku6.Size = New System.Drawing.Size(32, 16)
        Me.txtSikenKenkyuhigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSikenKenkyuhigaku6.TabIndex = CType(34, Short)
        Me.txtSikenKenkyuhigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSikenKenkyuhigaku6.Value = Nothing
        '
        'txtKijunSikenKenkyuhi
        '
        Me.txtKijunSikenKenkyuhi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKijunSikenKenkyuhi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKijunSikenKenkyuhi.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKijunSikenKenkyuhi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKijunSikenKenkyuhi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKijunSikenKenkyuhi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKijunSikenKenkyuhi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKijunSikenKenkyuhi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKijunSikenKenkyuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKijunSikenKenkyuhi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKijunSikenKenkyuhi.Location = New System.Drawing.Point(28, 14)
        Me.txtKijunSikenKenkyuhi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKijunSikenKenkyuhi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKijunSikenKenkyuhi.Name = "txtKijunSikenKenkyuhi"
        Me.txtKijunSikenKenkyuhi.ReadOnly = True
        Me.txtKijunSikenKenkyuhi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKijunSikenKenkyuhi.Size = New System.Drawing.Size(24, 16)
        Me.txtKijunSikenKenkyuhi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKijunSikenKenkyuhi.TabIndex = CType(2009, Short)
        Me.txtKijunSikenKenkyuhi.TabStop = False
        Me.txtKijunSikenKenkyuhi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKijunSikenKenkyuhi.Value = Nothing
        '
        'txtTokiBunSogaku1
        '
        Me.txtTokiBunSogaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunSogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiBunSogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiBunSogaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiBunSogaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunSogaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiBunSogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunSogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunSogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiBunSogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunSogaku1.Location = New System.Drawing.Point(34, 14)
        Me.txtTokiBunSogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiBunSogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiBunSogaku1.Name = "txtTokiBunSogaku1"
        Me.txtTokiBunSogaku1.ReadOnly = True
        Me.txtTokiBunSogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiBunSogaku1.Size = New System.Drawing.Size(20, 12)
        Me.txtTokiBunSogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunSogaku1.TabIndex = CType(2002, Short)
        Me.txtTokiBunSogaku1.TabStop = False
        Me.txtTokiBunSogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtTokiBunSogaku1.Value = Nothing
        '
        'txtTokiBunSogaku2
        '
        Me.txtTokiBunSogaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunSogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiBunSogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiBunSogaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiBunSogaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunSogaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiBunSogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunSogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunSogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiBunSogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunSogaku2.Location = New System.Drawing.Point(34, 14)
        Me.txtTokiBunSogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiBunSogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiBunSogaku2.Name = "txtTokiBunSogaku2"
        Me.txtTokiBunSogaku2.ReadOnly = True
        Me.txtTokiBunSogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiBunSogaku2.Size = New System.Drawing.Size(20, 12)
        Me.txtTokiBunSogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunSogaku2.TabIndex = CType(2001, Short)
        Me.txtTokiBunSogaku2.TabStop = False
        Me.txtTokiBunSogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtTokiBunSogaku2.Value = Nothing
        '
        'txtTokiBunSogaku3
        '
        Me.txtTokiBunSogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunSogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiBunSogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiBunSogaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiBunSogaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunSogaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiBunSogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunSogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunSogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiBunSogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunSogaku3.Location = New System.Drawing.Point(34, 14)
        Me.txtTokiBunSogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiBunSogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiBunSogaku3.Name = "txtTokiBunSogaku3"
        Me.txtTokiBunSogaku3.ReadOnly = True
        Me.txtTokiBunSogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiBunSogaku3.Size = New System.Drawing.Size(20, 12)
        Me.txtTokiBunSogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunSogaku3.TabIndex = CType(2000, Short)
        Me.txtTokiBunSogaku3.TabStop = False
        Me.txtTokiBunSogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtTokiBunSogaku3.Value = Nothing
        '
        'txtTokiBunTokubetsu1
        '
        Me.txtTokiBunTokubetsu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunTokubetsu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiBunTokubetsu1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiBunTokubetsu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiBunTokubetsu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunTokubetsu1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiBunTokubetsu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunTokubetsu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunTokubetsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiBunTokubetsu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunTokubetsu1.Location = New System.Drawing.Point(34, 14)
        Me.txtTokiBunTokubetsu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiBunTokubetsu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiBunTokubetsu1.Name = "txtTokiBunTokubetsu1"
        Me.txtTokiBunTokubetsu1.ReadOnly = True
        Me.txtTokiBunTokubetsu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiBunTokubetsu1.Size = New System.Drawing.Size(20, 12)
        Me.txtTokiBunTokubetsu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunTokubetsu1.TabIndex = CType(1999, Short)
        Me.txtTokiBunTokubetsu1.TabStop = False
        Me.txtTokiBunTokubetsu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtTokiBunTokubetsu1.Value = Nothing
        '
        'txtTokiBunTokubetsu3
        '
        Me.txtTokiBunTokubetsu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunTokubetsu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiBunTokubetsu3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiBunTokubetsu3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiBunTokubetsu3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunTokubetsu3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiBunTokubetsu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunTokubetsu3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunTokubetsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiBunTokubetsu3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunTokubetsu3.Location = New System.Drawing.Point(34, 14)
        Me.txtTokiBunTokubetsu3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiBunTokubetsu3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiBunTokubetsu3.Name = "txtTokiBunTokubetsu3"
        Me.txtTokiBunTokubetsu3.ReadOnly = True
        Me.txtTokiBunTokubetsu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiBunTokubetsu3.Size = New System.Drawing.Size(20, 12)
        Me.txtTokiBunTokubetsu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunTokubetsu3.TabIndex = CType(1998, Short)
        Me.txtTokiBunTokubetsu3.TabStop = False
        Me.txtTokiBunTokubetsu3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtTokiBunTokubetsu3.Value = Nothing
        '
        'txtTokiBunTokubetsu2
        '
        Me.txtTokiBunTokubetsu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunTokubetsu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiBunTokubetsu2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiBunTokubetsu2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiBunTokubetsu2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiBunTokubetsu2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiBunTokubetsu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunTokubetsu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunTokubetsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiBunTokubetsu2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiBunTokubetsu2.Location = New System.Drawing.Point(34, 14)
        Me.txtTokiBunTokubetsu2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiBunTokubetsu2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiBunTokubetsu2.Name = "txtTokiBunTokubetsu2"
        Me.txtTokiBunTokubetsu2.ReadOnly = True
        Me.txtTokiBunTokubetsu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiBunTokubetsu2.Size = New System.Drawing.Size(20, 12)
        Me.txtTokiBunTokubetsu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiBunTokubetsu2.TabIndex = CType(1997, Short)
        Me.txtTokiBunTokubetsu2.TabStop = False
        Me.txtTokiBunTokubetsu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtTokiBunTokubetsu2.Value = Nothing
        '
        'txtYokukiTotalSogakuYokuki
        '
        Me.txtYokukiTotalSogakuYokuki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalSogakuYokuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiTotalSogakuYokuki.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtYokukiTotalSogakuYokuki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiTotalSogakuYokuki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalSogakuYokuki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiTotalSogakuYokuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiTotalSogakuYokuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalSogakuYokuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTotalSogakuYokuki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiTotalSogakuYokuki.Location = New System.Drawing.Point(34, 14)
        Me.txtYokukiTotalSogakuYokuki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTotalSogakuYokuki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTotalSogakuYokuki.Name = "txtYokukiTotalSogakuYokuki"
        Me.txtYokukiTotalSogakuYokuki.ReadOnly = True
        Me.txtYokukiTotalSogakuYokuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiTotalSogakuYokuki.Size = New System.Drawing.Size(20, 12)
        Me.txtYokukiTotalSogakuYokuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalSogakuYokuki.TabIndex = CType(1996, Short)
        Me.txtYokukiTotalSogakuYokuki.TabStop = False
        Me.txtYokukiTotalSogakuYokuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtYokukiTotalSogakuYokuki.Value = Nothing
        '
        'txtYokukiTotalTokubetsuYokuki
        '
        Me.txtYokukiTotalTokubetsuYokuki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalTokubetsuYokuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiTotalTokubetsuYokuki.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtYokukiTotalTokubetsuYokuki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiTotalTokubetsuYokuki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalTokubetsuYokuki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiTotalTokubetsuYokuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiTotalTokubetsuYokuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalTokubetsuYokuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTotalTokubetsuYokuki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiTotalTokubetsuYokuki.Location = New System.Drawing.Point(34, 14)
        Me.txtYokukiTotalTokubetsuYokuki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTotalTokubetsuYokuki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTotalTokubetsuYokuki.Name = "txtYokukiTotalTokubetsuYokuki"
        Me.txtYokukiTotalTokubetsuYokuki.ReadOnly = True
        Me.txtYokukiTotalTokubetsuYokuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiTotalTokubetsuYokuki.Size = New System.Drawing.Size(20, 12)
        Me.txtYokukiTotalTokubetsuYokuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalTokubetsuYokuki.TabIndex = CType(1995, Short)
        Me.txtYokukiTotalTokubetsuYokuki.TabStop = False
        Me.txtYokukiTotalTokubetsuYokuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtYokukiTotalTokubetsuYokuki.Value = Nothing
        '
        'txtYokukiKurikoshiTokubetsu
        '
        Me.txtYokukiKurikoshiTokubetsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiTokubetsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiTokubetsu.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtYokukiKurikoshiTokubetsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKurikoshiTokubetsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiTokubetsu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKurikoshiTokubetsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiTokubetsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiTokubetsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiTokubetsu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiTokubetsu.Location = New System.Drawing.Point(34, 14)
        Me.txtYokukiKurikoshiTokubetsu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiTokubetsu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiTokubetsu.Name = "txtYokukiKurikoshiTokubetsu"
        Me.txtYokukiKurikoshiTokubetsu.ReadOnly = True
        Me.txtYokukiKurikoshiTokubetsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiTokubetsu.Size = New System.Drawing.Size(20, 12)
        Me.txtYokukiKurikoshiTokubetsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiTokubetsu.TabIndex = CType(1994, Short)
        Me.txtYokukiKurikoshiTokubetsu.TabStop = False
        Me.txtYokukiKurikoshiTokubetsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtYokukiKurikoshiTokubetsu.Value = Nothing
        '
        'txtYokukiTotalSogaku2
        '
        Me.txtYokukiTotalSogaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalSogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiTotalSogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtYokukiTotalSogaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiTotalSogaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalSogaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiTotalSogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiTotalSogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalSogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTotalSogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiTotalSogaku2.Location = New System.Drawing.Point(34, 14)
        Me.txtYokukiTotalSogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTotalSogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTotalSogaku2.Name = "txtYokukiTotalSogaku2"
        Me.txtYokukiTotalSogaku2.ReadOnly = True
        Me.txtYokukiTotalSogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiTotalSogaku2.Size = New System.Drawing.Size(20, 12)
        Me.txtYokukiTotalSogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalSogaku2.TabIndex = CType(1993, Short)
        Me.txtYokukiTotalSogaku2.TabStop = False
        Me.txtYokukiTotalSogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtYokukiTotalSogaku2.Value = Nothing
        '
        'txtYokukiTotalTokubetsu2
        '
        Me.txtYokukiTotalTokubetsu2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalTokubetsu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiTotalTokubetsu2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtYokukiTotalTokubetsu2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiTotalTokubetsu2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalTokubetsu2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiTotalTokubetsu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiTotalTokubetsu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalTokubetsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTotalTokubetsu2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiTotalTokubetsu2.Location = New System.Drawing.Point(34, 14)
        Me.txtYokukiTotalTokubetsu2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTotalTokubetsu2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTotalTokubetsu2.Name = "txtYokukiTotalTokubetsu2"
        Me.txtYokukiTotalTokubetsu2.ReadOnly = True
        Me.txtYokukiTotalTokubetsu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiTotalTokubetsu2.Size = New System.Drawing.Size(20, 12)
        Me.txtYokukiTotalTokubetsu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalTokubetsu2.TabIndex = CType(1992, Short)
        Me.txtYokukiTotalTokubetsu2.TabStop = False
        Me.txtYokukiTotalTokubetsu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtYokukiTotalTokubetsu2.Value = Nothing
        '
        'txtYokukiTotalTokubetsu3
        '
        Me.txtYokukiTotalTokubetsu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub
#End Region
End Class
