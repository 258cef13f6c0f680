Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        '
        'TaxAmount40Editor
        '
        Me.TaxAmount40Editor.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.TaxAmount40Editor.Name = "txtZeigaku40"
        Me.TaxAmount40Editor.ReadOnly = True
        Me.TaxAmount40Editor.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.TaxAmount40Editor.Size = New System.Drawing.Size(108, 20)
        Me.TaxAmount40Editor.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount40Editor.TabIndex = 79
        Me.TaxAmount40Editor.TabStop = False
        Me.TaxAmount40Editor.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.TaxAmount40Editor.Value = Nothing
        '
        'TaxAmount38Editor
        '
        Me.TaxAmount38Editor.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxAmount38Editor.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.TaxAmount38Editor.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.TaxAmount38Editor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TaxAmount38Editor.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxAmount38Editor.DisabledForeColor = System.Drawing.Color.Black
        Me.TaxAmount38Editor.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.TaxAmount38Editor.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount38Editor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TaxAmount38Editor.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.TaxAmount38Editor.Location = New System.Drawing.Point(392, 567)
        Me.TaxAmount38Editor.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.TaxAmount38Editor.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.TaxAmount38Editor.Name = "txtZeigaku38"
        Me.TaxAmount38Editor.ReadOnly = True
        Me.TaxAmount38Editor.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.TaxAmount38Editor.Size = New System.Drawing.Size(108, 20)
        Me.TaxAmount38Editor.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount38Editor.TabIndex = 75
        Me.TaxAmount38Editor.TabStop = False
        Me.TaxAmount38Editor.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.TaxAmount38Editor.Value = Nothing
        '
        'TaxAmount37Editor
        '
        Me.TaxAmount37Editor.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxAmount37Editor.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.TaxAmount37Editor.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.TaxAmount37Editor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TaxAmount37Editor.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxAmount37Editor.DisabledForeColor = System.Drawing.Color.Black
        Me.TaxAmount37Editor.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.TaxAmount37Editor.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount37Editor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TaxAmount37Editor.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.TaxAmount37Editor.Location = New System.Drawing.Point(392, 535)
        Me.TaxAmount37Editor.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.TaxAmount37Editor.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.TaxAmount37Editor.Name = "txtZeigaku37"
        Me.TaxAmount37Editor.ReadOnly = True
        Me.TaxAmount37Editor.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.TaxAmount37Editor.Size = New System.Drawing.Size(108, 20)
        Me.TaxAmount37Editor.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount37Editor.TabIndex = 72
        Me.TaxAmount37Editor.TabStop = False
        Me.TaxAmount37Editor.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.TaxAmount37Editor.Value = Nothing
        '
        'TaxAmount36Editor
        '
        Me.TaxAmount36Editor.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxAmount36Editor.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.TaxAmount36Editor.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.TaxAmount36Editor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TaxAmount36Editor.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxAmount36Editor.DisabledForeColor = System.Drawing.Color.Black
        Me.TaxAmount36Editor.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.TaxAmount36Editor.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount36Editor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TaxAmount36Editor.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.TaxAmount36Editor.Location = New System.Drawing.Point(392, 503)
        Me.TaxAmount36Editor.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.TaxAmount36Editor.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.TaxAmount36Editor.Name = "txtZeigaku36"
        Me.TaxAmount36Editor.ReadOnly = True
        Me.TaxAmount36Editor.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.TaxAmount36Editor.Size = New System.Drawing.Size(108, 20)
        Me.TaxAmount36Editor.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount36Editor.TabIndex = 70
        Me.TaxAmount36Editor.TabStop = False
        Me.TaxAmount36Editor.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.TaxAmount36Editor.Value = Nothing
        '
        'TaxAmount35Editor
        '
        Me.TaxAmount35Editor.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxAmount35Editor.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.TaxAmount35Editor.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.TaxAmount35Editor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TaxAmount35Editor.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxAmount35Editor.DisabledForeColor = System.Drawing.Color.Black
        Me.TaxAmount35Editor.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.TaxAmount35Editor.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount35Editor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TaxAmount35Editor.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.TaxAmount35Editor.Location = New System.Drawing.Point(392, 471)
        Me.TaxAmount35Editor.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.TaxAmount35Editor.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.TaxAmount35Editor.Name = "txtZeigaku35"
        Me.TaxAmount35Editor.ReadOnly = True
        Me.TaxAmount35Editor.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.TaxAmount35Editor.Size = New System.Drawing.Size(108, 20)
        Me.TaxAmount35Editor.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount35Editor.TabIndex = 67
        Me.TaxAmount35Editor.TabStop = False
        Me.TaxAmount35Editor.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.TaxAmount35Editor.Value = Nothing
        '
        'txtKazeiKin43
        '
        Me.txtKazeiKin43.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin43.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.txtKazeiKin43.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiKin43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin43.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin43.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin43.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin43.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin43.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin43.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin43.Location = New System.Drawing.Point(188, 727)
        Me.txtKazeiKin43.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.txtKazeiKin43.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin43.Name = "txtKazeiKin43"
        Me.txtKazeiKin43.ReadOnly = True
        Me.txtKazeiKin43.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiKin43.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin43.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin43.TabIndex = 84
        Me.txtKazeiKin43.TabStop = False
        Me.txtKazeiKin43.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiKin43.Value = Nothing
        '
        'txtKazeiKin42
        '
        Me.txtKazeiKin42.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin42.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.txtKazeiKin42.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiKin42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin42.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin42.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin42.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin42.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin42.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin42.Location = New System.Drawing.Point(188, 695)
        Me.txtKazeiKin42.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.txtKazeiKin42.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin42.Name = "txtKazeiKin42"
        Me.txtKazeiKin42.ReadOnly = True
        Me.txtKazeiKin42.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiKin42.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin42.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin42.TabIndex = 81
        Me.txtKazeiKin42.TabStop = False
        Me.txtKazeiKin42.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiKin42.Value = Nothing
        '
        'txtKazeiKin41
        '
        Me.txtKazeiKin41.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin41.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.txtKazeiKin41.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiKin41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin41.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin41.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin41.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin41.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin41.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin41.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin41.Location = New System.Drawing.Point(188, 663)
        Me.txtKazeiKin41.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.txtKazeiKin41.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin41.Name = "txtKazeiKin41"
        Me.txtKazeiKin41.ReadOnly = True
        Me.txtKazeiKin41.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiKin41.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin41.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin41.TabIndex = 80
        Me.txtKazeiKin41.TabStop = False
        Me.txtKazeiKin41.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiKin41.Value = Nothing
        '
        'txtKazeiKin40
        '
        Me.txtKazeiKin40.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin40.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.txtKazeiKin40.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiKin40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin40.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin40.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin40.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin40.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin40.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin40.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin40.Location = New System.Drawing.Point(188, 631)
        Me.txtKazeiKin40.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.txtKazeiKin40.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin40.Name = "txtKazeiKin40"
        Me.txtKazeiKin40.ReadOnly = True
        Me.txtKazeiKin40.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiKin40.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin40.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin40.TabIndex = 77
        Me.txtKazeiKin40.TabStop = False
        Me.txtKazeiKin40.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiKin40.Value = Nothing
        '
        'txtKazeiKin39
        '
        Me.txtKazeiKin39.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin39.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.txtKazeiKin39.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiKin39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin39.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin39.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin39.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin39.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin39.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin39.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin39.Location = New System.Drawing.Point(188, 599)
        Me.txtKazeiKin39.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.txtKazeiKin39.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin39.Name = "txtKazeiKin39"
        Me.txtKazeiKin39.ReadOnly = True
        Me.txtKazeiKin39.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiKin39.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin39.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin39.TabIndex = 76
        Me.txtKazeiKin39.TabStop = False
        Me.txtKazeiKin39.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiKin39.Value = Nothing
        '
        'txtKazeiKin38
        '
        Me.txtKazeiKin38.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin38.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.txtKazeiKin38.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiKin38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin38.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin38.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin38.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin38.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin38.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin38.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin38.Location = New System.Drawing.Point(188, 567)
        Me.txtKazeiKin38.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.txtKazeiKin38.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin38.Name = "txtKazeiKin38"
        Me.txtKazeiKin38.ReadOnly = True
        Me.txtKazeiKin38.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiKin38.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin38.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin38.TabIndex = 73
        Me.txtKazeiKin38.TabStop = False
        Me.txtKazeiKin38.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiKin38.Value = Nothing
        '
        'txtKazeiKin37
        '
        Me.txtKazeiKin37.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin37.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.txtKazeiKin37.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiKin37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin37.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin37.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin37.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin37.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin37.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin37.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin37.Location = New System.Drawing.Point(188, 535)
        Me.txtKazeiKin37.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.txtKazeiKin37.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin37.Name = "txtKazeiKin37"
        Me.txtKazeiKin37.ReadOnly = True
        Me.txtKazeiKin37.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiKin37.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin37.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin37.TabIndex = 71
        Me.txtKazeiKin37.TabStop = False
        Me.txtKazeiKin37.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiKin37.Value = Nothing
        '
        'txtKazeiKin36
        '
        Me.txtKazeiKin36.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin36.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.txtKazeiKin36.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiKin36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin36.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin36.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin36.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin36.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin36.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin36.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin36.Location = New System.Drawing.Point(188, 503)
        Me.txtKazeiKin36.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.txtKazeiKin36.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin36.Name = "txtKazeiKin36"
        Me.txtKazeiKin36.ReadOnly = True
        Me.txtKazeiKin36.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiKin36.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin36.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin36.TabIndex = 68
        Me.txtKazeiKin36.TabStop = False
        Me.txtKazeiKin36.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiKin36.Value = Nothing
        '
        'txtKazeiKin35
        '
        Me.txtKazeiKin35.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin35.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.txtKazeiKin35.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiKin35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin35.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin35.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin35.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin35.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin35.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin35.Location = New System.Drawing.Point(188, 471)
        Me.txtKazeiKin35.MaxValue = New Decimal(New Int32() {1215752191, 23, 0, 0})
        Me.txtKazeiKin35.MinValue = New Decimal(New Int32() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin35.Name = "txtKazeiKin35"
        Me.txtKazeiKin35.ReadOnly = True
        Me.txtKazeiKin35.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextField, GrapeCity.Win.Input.KeyActions.PreviousField})
        Me.txtKazeiKin35.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin35.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin35.TabIndex = 65
        Me.txtKazeiKin35.TabStop = False
        Me.txtKazeiKin35.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiKin35.Value = Nothing
        '
        'txtZeiritsu44
        '
        Me.txtZeiritsu44.BackColor = System.Drawing.Color.White
        Me.txtZeiritsu44.CalculateValue = New Decimal(New Int32() {0, 0, 0, 0})
        Me.txtZeiritsu44.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtZeiritsu44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeiritsu44.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZeiritsu44.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu44.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu44.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu44.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu44.Location = New System.Drawing.Point(304, 759)
    End Sub

End Class
