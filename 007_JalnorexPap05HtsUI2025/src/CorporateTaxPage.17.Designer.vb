Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyozeiNendo1Kin6
        '
        Me.txtJigyozeiNendo1Kin6.ReadOnly = True
        Me.txtJigyozeiNendo1Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyozeiNendo1Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtJigyozeiNendo1Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo1Kin6.TabIndex = 540
        Me.txtJigyozeiNendo1Kin6.TabStop = False
        Me.txtJigyozeiNendo1Kin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyozeiNendo1Kin6.Value = Nothing
        '
        'txtJigyozeiNendo1Kin4
        '
        Me.txtJigyozeiNendo1Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozeiNendo1Kin4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyozeiNendo1Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyozeiNendo1Kin4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo1Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyozeiNendo1Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyozeiNendo1Kin4.Location = New System.Drawing.Point(491, 766)
        Me.txtJigyozeiNendo1Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiNendo1Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiNendo1Kin4.Name = "txtJigyozeiNendo1Kin4"
        Me.txtJigyozeiNendo1Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyozeiNendo1Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtJigyozeiNendo1Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo1Kin4.TabIndex = 91
        Me.txtJigyozeiNendo1Kin4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyozeiNendo1Kin4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyozeiNendo1Kin4.Value = Nothing
        '
        'txtJigyozeiNendo1Kin5
        '
        Me.txtJigyozeiNendo1Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozeiNendo1Kin5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyozeiNendo1Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyozeiNendo1Kin5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo1Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyozeiNendo1Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyozeiNendo1Kin5.Location = New System.Drawing.Point(602, 766)
        Me.txtJigyozeiNendo1Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiNendo1Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiNendo1Kin5.Name = "txtJigyozeiNendo1Kin5"
        Me.txtJigyozeiNendo1Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyozeiNendo1Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtJigyozeiNendo1Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo1Kin5.TabIndex = 92
        Me.txtJigyozeiNendo1Kin5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyozeiNendo1Kin5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyozeiNendo1Kin5.Value = Nothing
        '
        'txtJigyozeiNendo1Kin3
        '
        Me.txtJigyozeiNendo1Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozeiNendo1Kin3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyozeiNendo1Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyozeiNendo1Kin3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo1Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyozeiNendo1Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyozeiNendo1Kin3.Location = New System.Drawing.Point(380, 766)
        Me.txtJigyozeiNendo1Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiNendo1Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiNendo1Kin3.Name = "txtJigyozeiNendo1Kin3"
        Me.txtJigyozeiNendo1Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyozeiNendo1Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtJigyozeiNendo1Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo1Kin3.TabIndex = 90
        Me.txtJigyozeiNendo1Kin3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyozeiNendo1Kin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyozeiNendo1Kin3.Value = Nothing
        '
        'txtJigyozeiNendo1Kin1
        '
        Me.txtJigyozeiNendo1Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozeiNendo1Kin1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtJigyozeiNendo1Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyozeiNendo1Kin1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo1Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyozeiNendo1Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyozeiNendo1Kin1.Location = New System.Drawing.Point(158, 766)
        Me.txtJigyozeiNendo1Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiNendo1Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiNendo1Kin1.Name = "txtJigyozeiNendo1Kin1"
        Me.txtJigyozeiNendo1Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyozeiNendo1Kin1.Size = New System.Drawing.Size(108, 21)
        Me.txtJigyozeiNendo1Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo1Kin1.TabIndex = 88
        Me.txtJigyozeiNendo1Kin1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyozeiNendo1Kin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyozeiNendo1Kin1.Value = Nothing
        '
        'lblRishizeiNo
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblRishizeiNo.Appearance = appearance10
        Me.lblRishizeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRishizeiNo.Location = New System.Drawing.Point(137, 936)
        Me.lblRishizeiNo.Name = "lblRishizeiNo"
        Me.lblRishizeiNo.Size = New System.Drawing.Size(19, 21)
        Me.lblRishizeiNo.TabIndex = 517
        Me.lblRishizeiNo.Text = "20"
        '
        'lblJigyozeiToukiTyukanNo
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblJigyozeiToukiTyukanNo.Appearance = appearance11
        Me.lblJigyozeiToukiTyukanNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozeiToukiTyukanNo.Location = New System.Drawing.Point(137, 869)
        Me.lblJigyozeiToukiTyukanNo.Name = "lblJigyozeiToukiTyukanNo"
        Me.lblJigyozeiToukiTyukanNo.Size = New System.Drawing.Size(19, 21)
        Me.lblJigyozeiToukiTyukanNo.TabIndex = 506
        Me.lblJigyozeiToukiTyukanNo.Text = "18"
        '
        'lblJigyozeiNendo2No
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblJigyozeiNendo2No.Appearance = appearance12
        Me.lblJigyozeiNendo2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozeiNendo2No.Location = New System.Drawing.Point(137, 806)
        Me.lblJigyozeiNendo2No.Name = "lblJigyozeiNendo2No"
        Me.lblJigyozeiNendo2No.Size = New System.Drawing.Size(19, 58)
        Me.lblJigyozeiNendo2No.TabIndex = 502
        Me.lblJigyozeiNendo2No.Text = "17"
        '
        'txtShityosonKei1
        '
        Me.txtShityosonKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonKei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtShityosonKei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonKei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonKei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKei1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonKei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKei1.Location = New System.Drawing.Point(158, 719)
        Me.txtShityosonKei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonKei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonKei1.Name = "txtShityosonKei1"
        Me.txtShityosonKei1.ReadOnly = True
        Me.txtShityosonKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonKei1.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonKei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKei1.TabIndex = 496
        Me.txtShityosonKei1.TabStop = False
        Me.txtShityosonKei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShityosonKei1.Value = Nothing
        '
        'txtShityosonKei2
        '
        Me.txtShityosonKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonKei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtShityosonKei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonKei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonKei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKei2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonKei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKei2.Location = New System.Drawing.Point(269, 719)
        Me.txtShityosonKei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonKei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonKei2.Name = "txtShityosonKei2"
        Me.txtShityosonKei2.ReadOnly = True
        Me.txtShityosonKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonKei2.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonKei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKei2.TabIndex = 495
        Me.txtShityosonKei2.TabStop = False
        Me.txtShityosonKei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShityosonKei2.Value = Nothing
        '
        'txtShityosonKei3
        '
        Me.txtShityosonKei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonKei3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtShityosonKei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonKei3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKei3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonKei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKei3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonKei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKei3.Location = New System.Drawing.Point(380, 719)
        Me.txtShityosonKei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonKei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonKei3.Name = "txtShityosonKei3"
        Me.txtShityosonKei3.ReadOnly = True
        Me.txtShityosonKei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonKei3.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonKei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKei3.TabIndex = 494
        Me.txtShityosonKei3.TabStop = False
        Me.txtShityosonKei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShityosonKei3.Value = Nothing
        '
        'txtShityosonKei4
        '
        Me.txtShityosonKei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonKei4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtShityosonKei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonKei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonKei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKei4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonKei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKei4.Location = New System.Drawing.Point(491, 719)
        Me.txtShityosonKei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonKei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonKei4.Name = "txtShityosonKei4"
        Me.txtShityosonKei4.ReadOnly = True
        Me.txtShityosonKei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonKei4.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonKei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKei4.TabIndex = 493
        Me.txtShityosonKei4.TabStop = False
        Me.txtShityosonKei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShityosonKei4.Value = Nothing
        '
        'txtShityosonKei5
        '
        Me.txtShityosonKei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonKei5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtShityosonKei5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonKei5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKei5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonKei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKei5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonKei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKei5.Location = New System.Drawing.Point(602, 719)
        Me.txtShityosonKei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonKei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonKei5.Name = "txtShityosonKei5"
        Me.txtShityosonKei5.ReadOnly = True
        Me.txtShityosonKei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonKei5.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonKei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKei5.TabIndex = 492
        Me.txtShityosonKei5.TabStop = False
        Me.txtShityosonKei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShityosonKei5.Value = Nothing
        '
        'txtShityosonKei6
        '
        Me.txtShityosonKei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonKei6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtShityosonKei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonKei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonKei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKei6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonKei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKei6.Location = New System.Drawing.Point(713, 719)
        Me.txtShityosonKei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonKei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonKei6.Name = "txtShityosonKei6"
        Me.txtShityosonKei6.ReadOnly = True
        Me.txtShityosonKei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonKei6.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonKei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKei6.TabIndex = 491
        Me.txtShityosonKei6.TabStop = False
        Me.txtShityosonKei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShityosonKei6.Value = Nothing
        '
        'txtShityosonKakutei2_6
        '
        Me.txtShityosonKakutei2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKakutei2_6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonKakutei2_6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtShityosonKakutei2_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonKakutei2_6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKakutei2_6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonKakutei2_6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKakutei2_6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKakutei2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonKakutei2_6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKakutei2_6.Location = New System.Drawing.Point(713, 679)
        Me.txtShityosonKakutei2_6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonKakutei2_6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonKakutei2_6.Name = "txtShityosonKakutei2_6"
        Me.txtShityosonKakutei2_6.ReadOnly = True
        Me.txtShityosonKakutei2_6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonKakutei2_6.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonKakutei2_6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKakutei2_6.TabIndex = 484
        Me.txtShityosonKakutei2_6.TabStop = False
        Me.txtShityosonKakutei2_6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShityosonKakutei2_6.Value = Nothing
        '
        'txtShityosonKakutei1_6
        '
        Me.txtShityosonKakutei1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKakutei1_6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonKakutei1_6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtShityosonKakutei1_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonKakutei1_6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonKakutei1_6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonKakutei1_6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKakutei1_6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKakutei1_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonKakutei1_6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonKakutei1_6.Location = New System.Drawing.Point(713, 655)
        Me.txtShityosonKakutei1_6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonKakutei1_6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonKakutei1_6.Name = "txtShityosonKakutei1_6"
        Me.txtShityosonKakutei1_6.ReadOnly = True
        Me.txtShityosonKakutei1_6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShityosonKakutei1_6.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonKakutei1_6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonKakutei1_6.TabIndex = 483
        Me.txtShityosonKakutei1_6.TabStop = False
        Me.txtShityosonKakutei1_6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShityosonKakutei1_6.Value = Nothing
        '
        'txtShityosonTyukan6
        '
        Me.txtShityosonTyukan6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonTyukan6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonTyukan6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearZero
        Me.txtShityosonTyukan6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShityosonTyukan6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShityosonTyukan6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShityosonTyukan6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonTyukan6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonTyukan6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonTyukan6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShityosonTyukan6.Location = New System.Drawing.Point(713, 630)
    End Sub

End Class
