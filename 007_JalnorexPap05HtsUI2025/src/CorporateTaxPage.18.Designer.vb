Partial Public Class frmHtsB05x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'txtShityosonTyukan6
        '
        Me.txtShityosonTyukan6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonTyukan6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonTyukan6.Name = "txtShityosonTyukan6"
        Me.txtShityosonTyukan6.ReadOnly = True
        Me.txtShityosonTyukan6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonTyukan6.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonTyukan6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonTyukan6.TabIndex = 470
        Me.txtShityosonTyukan6.TabStop = False
        Me.txtShityosonTyukan6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonTyukan6, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonTyukan4
        '
        Me.txtShityosonTyukan4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonTyukan4.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonTyukan4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonTyukan4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonTyukan4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonTyukan4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonTyukan4.Location = New System.Drawing.Point(491, 630)
        Me.txtShityosonTyukan4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonTyukan4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonTyukan4.Name = "txtShityosonTyukan4"
        Me.txtShityosonTyukan4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonTyukan4.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonTyukan4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonTyukan4.TabIndex = 82
        Me.txtShityosonTyukan4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtShityosonTyukan4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonTyukan4, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonTyukan5
        '
        Me.txtShityosonTyukan5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonTyukan5.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonTyukan5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonTyukan5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonTyukan5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonTyukan5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonTyukan5.Location = New System.Drawing.Point(602, 630)
        Me.txtShityosonTyukan5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonTyukan5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonTyukan5.Name = "txtShityosonTyukan5"
        Me.txtShityosonTyukan5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonTyukan5.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonTyukan5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonTyukan5.TabIndex = 83
        Me.txtShityosonTyukan5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtShityosonTyukan5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonTyukan5, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonTyukan3
        '
        Me.txtShityosonTyukan3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonTyukan3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonTyukan3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonTyukan3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonTyukan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonTyukan3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonTyukan3.Location = New System.Drawing.Point(380, 630)
        Me.txtShityosonTyukan3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonTyukan3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonTyukan3.Name = "txtShityosonTyukan3"
        Me.txtShityosonTyukan3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonTyukan3.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonTyukan3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonTyukan3.TabIndex = 81
        Me.txtShityosonTyukan3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtShityosonTyukan3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonTyukan3, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonNendo2_2Kin6
        '
        Me.txtShityosonNendo2_2Kin6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonNendo2_2Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo2_2Kin6.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonNendo2_2Kin6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonNendo2_2Kin6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonNendo2_2Kin6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonNendo2_2Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_2Kin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_2Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo2_2Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_2Kin6.Location = New System.Drawing.Point(713, 606)
        Me.txtShityosonNendo2_2Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo2_2Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo2_2Kin6.Name = "txtShityosonNendo2_2Kin6"
        Me.txtShityosonNendo2_2Kin6.ReadOnly = True
        Me.txtShityosonNendo2_2Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonNendo2_2Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo2_2Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_2Kin6.TabIndex = 458
        Me.txtShityosonNendo2_2Kin6.TabStop = False
        Me.txtShityosonNendo2_2Kin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonNendo2_2Kin6, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonNendo2_2Kin4
        '
        Me.txtShityosonNendo2_2Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo2_2Kin4.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonNendo2_2Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_2Kin4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_2Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo2_2Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_2Kin4.Location = New System.Drawing.Point(491, 606)
        Me.txtShityosonNendo2_2Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo2_2Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo2_2Kin4.Name = "txtShityosonNendo2_2Kin4"
        Me.txtShityosonNendo2_2Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonNendo2_2Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo2_2Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_2Kin4.TabIndex = 76
        Me.txtShityosonNendo2_2Kin4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtShityosonNendo2_2Kin4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonNendo2_2Kin4, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonNendo2_2Kin5
        '
        Me.txtShityosonNendo2_2Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo2_2Kin5.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonNendo2_2Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_2Kin5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_2Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo2_2Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_2Kin5.Location = New System.Drawing.Point(602, 606)
        Me.txtShityosonNendo2_2Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo2_2Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo2_2Kin5.Name = "txtShityosonNendo2_2Kin5"
        Me.txtShityosonNendo2_2Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonNendo2_2Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo2_2Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_2Kin5.TabIndex = 78
        Me.txtShityosonNendo2_2Kin5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtShityosonNendo2_2Kin5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonNendo2_2Kin5, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonNendo2_2Kin3
        '
        Me.txtShityosonNendo2_2Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo2_2Kin3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonNendo2_2Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_2Kin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_2Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo2_2Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_2Kin3.Location = New System.Drawing.Point(380, 606)
        Me.txtShityosonNendo2_2Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo2_2Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo2_2Kin3.Name = "txtShityosonNendo2_2Kin3"
        Me.txtShityosonNendo2_2Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonNendo2_2Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo2_2Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_2Kin3.TabIndex = 74
        Me.txtShityosonNendo2_2Kin3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtShityosonNendo2_2Kin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonNendo2_2Kin3, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonNendo2_2Kin1
        '
        Me.txtShityosonNendo2_2Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo2_2Kin1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonNendo2_2Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_2Kin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_2Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo2_2Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_2Kin1.Location = New System.Drawing.Point(158, 606)
        Me.txtShityosonNendo2_2Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo2_2Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo2_2Kin1.Name = "txtShityosonNendo2_2Kin1"
        Me.txtShityosonNendo2_2Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonNendo2_2Kin1.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo2_2Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_2Kin1.TabIndex = 72
        Me.txtShityosonNendo2_2Kin1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtShityosonNendo2_2Kin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonNendo2_2Kin1, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonNendo2_1Kin4
        '
        Me.txtShityosonNendo2_1Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo2_1Kin4.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonNendo2_1Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_1Kin4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_1Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo2_1Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShityosonNendo2_1Kin4.Location = New System.Drawing.Point(491, 584)
        Me.txtShityosonNendo2_1Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo2_1Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo2_1Kin4.Name = "txtShityosonNendo2_1Kin4"
        Me.txtShityosonNendo2_1Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonNendo2_1Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo2_1Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_1Kin4.TabIndex = 75
        Me.txtShityosonNendo2_1Kin4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtShityosonNendo2_1Kin4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonNendo2_1Kin4, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonNendo2_1Kin5
        '
        Me.txtShityosonNendo2_1Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo2_1Kin5.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonNendo2_1Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_1Kin5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_1Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo2_1Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShityosonNendo2_1Kin5.Location = New System.Drawing.Point(602, 584)
        Me.txtShityosonNendo2_1Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo2_1Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo2_1Kin5.Name = "txtShityosonNendo2_1Kin5"
        Me.txtShityosonNendo2_1Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonNendo2_1Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo2_1Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_1Kin5.TabIndex = 77
        Me.txtShityosonNendo2_1Kin5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtShityosonNendo2_1Kin5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonNendo2_1Kin5, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonNendo2_1Kin6
        '
        Me.txtShityosonNendo2_1Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo2_1Kin6.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonNendo2_1Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_1Kin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_1Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo2_1Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShityosonNendo2_1Kin6.Location = New System.Drawing.Point(713, 584)
        Me.txtShityosonNendo2_1Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo2_1Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo2_1Kin6.Name = "txtShityosonNendo2_1Kin6"
        Me.txtShityosonNendo2_1Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonNendo2_1Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo2_1Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_1Kin6.TabIndex = 79
        Me.txtShityosonNendo2_1Kin6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtShityosonNendo2_1Kin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonNendo2_1Kin6, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonNendo2_1Kin3
        '
        Me.txtShityosonNendo2_1Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo2_1Kin3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonNendo2_1Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_1Kin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_1Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo2_1Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShityosonNendo2_1Kin3.Location = New System.Drawing.Point(380, 584)
        Me.txtShityosonNendo2_1Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo2_1Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo2_1Kin3.Name = "txtShityosonNendo2_1Kin3"
        Me.txtShityosonNendo2_1Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonNendo2_1Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo2_1Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_1Kin3.TabIndex = 73
        Me.txtShityosonNendo2_1Kin3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtShityosonNendo2_1Kin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonNendo2_1Kin3, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonNendo2_1Kin1
        '
        Me.txtShityosonNendo2_1Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo2_1Kin1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonNendo2_1Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_1Kin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_1Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo2_1Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo2_1Kin1.Location = New System.Drawing.Point(158, 584)
        Me.txtShityosonNendo2_1Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo2_1Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo2_1Kin1.Name = "txtShityosonNendo2_1Kin1"
        Me.txtShityosonNendo2_1Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonNendo2_1Kin1.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo2_1Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo2_1Kin1.TabIndex = 71
        Me.txtShityosonNendo2_1Kin1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtShityosonNendo2_1Kin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShityosonNendo2_1Kin1, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtShityosonNendo1_2Kin6
        '
        Me.txtShityosonNendo1_2Kin6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonNendo1_2Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo1_2Kin6.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtShityosonNendo1_2Kin6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonNendo1_2Kin6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonNendo1_2Kin6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonNendo1_2Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_2Kin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_2Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo1_2Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_2Kin6.Location = New System.Drawing.Point(713, 545)
        Me.txtShityosonNendo1_2Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo1_2Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo1_2Kin6.Name = "txtShityosonNendo1_2Kin6"
        Me.txtShityosonNendo1_2Kin6.ReadOnly = True
        Me.txtShityosonNendo1_2Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    End Sub

End Class
