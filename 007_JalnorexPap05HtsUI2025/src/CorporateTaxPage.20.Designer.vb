Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtHojinKei1
        '
        Me.txtHojinKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinKei1.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinKei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKei1.TabIndex = 282
        Me.txtHojinKei1.TabStop = False
        Me.txtHojinKei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinKei1.Value = Nothing
        '
        'txtHojinKei2
        '
        Me.txtHojinKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinKei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinKei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinKei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinKei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinKei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinKei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinKei2.Location = New System.Drawing.Point(269, 219)
        Me.txtHojinKei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinKei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinKei2.Name = "txtHojinKei2"
        Me.txtHojinKei2.ReadOnly = True
        Me.txtHojinKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinKei2.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinKei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKei2.TabIndex = 281
        Me.txtHojinKei2.TabStop = False
        Me.txtHojinKei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinKei2.Value = Nothing
        '
        'txtHojinKei3
        '
        Me.txtHojinKei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinKei3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinKei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinKei3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKei3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinKei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinKei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinKei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinKei3.Location = New System.Drawing.Point(380, 219)
        Me.txtHojinKei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinKei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinKei3.Name = "txtHojinKei3"
        Me.txtHojinKei3.ReadOnly = True
        Me.txtHojinKei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinKei3.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinKei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKei3.TabIndex = 280
        Me.txtHojinKei3.TabStop = False
        Me.txtHojinKei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinKei3.Value = Nothing
        '
        'txtHojinKei4
        '
        Me.txtHojinKei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinKei4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinKei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinKei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinKei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinKei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinKei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinKei4.Location = New System.Drawing.Point(491, 219)
        Me.txtHojinKei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinKei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinKei4.Name = "txtHojinKei4"
        Me.txtHojinKei4.ReadOnly = True
        Me.txtHojinKei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinKei4.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinKei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKei4.TabIndex = 279
        Me.txtHojinKei4.TabStop = False
        Me.txtHojinKei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinKei4.Value = Nothing
        '
        'txtHojinKei5
        '
        Me.txtHojinKei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinKei5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinKei5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinKei5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKei5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinKei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinKei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinKei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinKei5.Location = New System.Drawing.Point(602, 219)
        Me.txtHojinKei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinKei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinKei5.Name = "txtHojinKei5"
        Me.txtHojinKei5.ReadOnly = True
        Me.txtHojinKei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinKei5.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinKei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKei5.TabIndex = 278
        Me.txtHojinKei5.TabStop = False
        Me.txtHojinKei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinKei5.Value = Nothing
        '
        'txtHojinKei6
        '
        Me.txtHojinKei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinKei6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinKei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinKei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinKei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinKei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinKei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinKei6.Location = New System.Drawing.Point(713, 219)
        Me.txtHojinKei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinKei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinKei6.Name = "txtHojinKei6"
        Me.txtHojinKei6.ReadOnly = True
        Me.txtHojinKei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinKei6.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinKei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKei6.TabIndex = 277
        Me.txtHojinKei6.TabStop = False
        Me.txtHojinKei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinKei6.Value = Nothing
        '
        'txtHojinTyukan6
        '
        Me.txtHojinTyukan6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTyukan6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTyukan6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinTyukan6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinTyukan6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTyukan6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinTyukan6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinTyukan6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTyukan6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTyukan6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinTyukan6.Location = New System.Drawing.Point(713, 142)
        Me.txtHojinTyukan6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTyukan6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTyukan6.Name = "txtHojinTyukan6"
        Me.txtHojinTyukan6.ReadOnly = True
        Me.txtHojinTyukan6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinTyukan6.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinTyukan6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTyukan6.TabIndex = 257
        Me.txtHojinTyukan6.TabStop = False
        Me.txtHojinTyukan6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinTyukan6.Value = Nothing
        '
        'txtHojinTyukan3
        '
        Me.txtHojinTyukan3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTyukan3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinTyukan3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTyukan3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTyukan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTyukan3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTyukan3.Location = New System.Drawing.Point(380, 142)
        Me.txtHojinTyukan3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTyukan3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTyukan3.Name = "txtHojinTyukan3"
        Me.txtHojinTyukan3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinTyukan3.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinTyukan3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTyukan3.TabIndex = 23
        Me.txtHojinTyukan3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinTyukan3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinTyukan3.Value = Nothing
        '
        'txtHojinTyukan4
        '
        Me.txtHojinTyukan4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTyukan4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinTyukan4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTyukan4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTyukan4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTyukan4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTyukan4.Location = New System.Drawing.Point(491, 142)
        Me.txtHojinTyukan4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTyukan4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTyukan4.Name = "txtHojinTyukan4"
        Me.txtHojinTyukan4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinTyukan4.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinTyukan4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTyukan4.TabIndex = 24
        Me.txtHojinTyukan4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinTyukan4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinTyukan4.Value = Nothing
        '
        'txtHojinTyukan5
        '
        Me.txtHojinTyukan5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTyukan5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinTyukan5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTyukan5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTyukan5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTyukan5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinTyukan5.Location = New System.Drawing.Point(602, 142)
        Me.txtHojinTyukan5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTyukan5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTyukan5.Name = "txtHojinTyukan5"
        Me.txtHojinTyukan5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinTyukan5.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinTyukan5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTyukan5.TabIndex = 25
        Me.txtHojinTyukan5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinTyukan5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinTyukan5.Value = Nothing
        '
        'lblHojinKakutei
        '
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblHojinKakutei.Appearance = Appearance119
        Me.lblHojinKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinKakutei.JustifyFull = True
        Me.lblHojinKakutei.JustifyPaddingLeft = 10
        Me.lblHojinKakutei.JustifyPaddingRight = 10
        Me.lblHojinKakutei.Location = New System.Drawing.Point(42, 170)
        Me.lblHojinKakutei.Name = "lblHojinKakutei"
        Me.lblHojinKakutei.Size = New System.Drawing.Size(94, 36)
        Me.lblHojinKakutei.TabIndex = 244
        Me.lblHojinKakutei.Text = "確定"
        '
        'txtHojinNendo2_2Kin6
        '
        Me.txtHojinNendo2_2Kin6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNendo2_2Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo2_2Kin6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinNendo2_2Kin6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinNendo2_2Kin6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNendo2_2Kin6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinNendo2_2Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinNendo2_2Kin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_2Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo2_2Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinNendo2_2Kin6.Location = New System.Drawing.Point(713, 102)
        Me.txtHojinNendo2_2Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo2_2Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo2_2Kin6.Name = "txtHojinNendo2_2Kin6"
        Me.txtHojinNendo2_2Kin6.ReadOnly = True
        Me.txtHojinNendo2_2Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNendo2_2Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo2_2Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_2Kin6.TabIndex = 242
        Me.txtHojinNendo2_2Kin6.TabStop = False
        Me.txtHojinNendo2_2Kin6.Value = Nothing
        '
        'txtHojinNendo2_2Kin4
        '
        Me.txtHojinNendo2_2Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo2_2Kin4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinNendo2_2Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_2Kin4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_2Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo2_2Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_2Kin4.Location = New System.Drawing.Point(491, 102)
        Me.txtHojinNendo2_2Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo2_2Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo2_2Kin4.Name = "txtHojinNendo2_2Kin4"
        Me.txtHojinNendo2_2Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNendo2_2Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo2_2Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_2Kin4.TabIndex = 18
        Me.txtHojinNendo2_2Kin4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinNendo2_2Kin4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinNendo2_2Kin4.Value = Nothing
        '
        'txtHojinNendo2_2Kin5
        '
        Me.txtHojinNendo2_2Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo2_2Kin5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinNendo2_2Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_2Kin5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_2Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo2_2Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_2Kin5.Location = New System.Drawing.Point(602, 102)
        Me.txtHojinNendo2_2Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo2_2Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo2_2Kin5.Name = "txtHojinNendo2_2Kin5"
        Me.txtHojinNendo2_2Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNendo2_2Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo2_2Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_2Kin5.TabIndex = 20
        Me.txtHojinNendo2_2Kin5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinNendo2_2Kin5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinNendo2_2Kin5.Value = Nothing
        '
        'txtHojinNendo2_2Kin3
        '
        Me.txtHojinNendo2_2Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo2_2Kin3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinNendo2_2Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_2Kin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_2Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo2_2Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_2Kin3.Location = New System.Drawing.Point(380, 102)
        Me.txtHojinNendo2_2Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo2_2Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo2_2Kin3.Name = "txtHojinNendo2_2Kin3"
        Me.txtHojinNendo2_2Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNendo2_2Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo2_2Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_2Kin3.TabIndex = 16
        Me.txtHojinNendo2_2Kin3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinNendo2_2Kin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinNendo2_2Kin3.Value = Nothing
        '
        'txtHojinNendo2_2Kin1
        '
        Me.txtHojinNendo2_2Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo2_2Kin1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinNendo2_2Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_2Kin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo2_2Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo2_2Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo2_2Kin1.Location = New System.Drawing.Point(158, 102)
        Me.txtHojinNendo2_2Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo2_2Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo2_2Kin1.Name = "txtHojinNendo2_2Kin1"
    End Sub

End Class
