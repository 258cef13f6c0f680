Partial Public Class frmHtsB16x10
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtZenkiSonkinSanyuGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiSonkinSanyuGaku1.Location = New System.Drawing.Point(164, 600)
        Me.txtZenkiSonkinSanyuGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiSonkinSanyuGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiSonkinSanyuGaku1.Name = "txtZenkiSonkinSanyuGaku1"
        Me.txtZenkiSonkinSanyuGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenkiSonkinSanyuGaku1.Size = New System.Drawing.Size(104, 21)
        Me.txtZenkiSonkinSanyuGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiSonkinSanyuGaku1.TabIndex = 10
        Me.txtZenkiSonkinSanyuGaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiSonkinSanyuGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenkiSonkinSanyuGaku1.Value = Nothing
        '
        'lblZenkiSonkinSanyuGaku
        '
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblZenkiSonkinSanyuGaku.Appearance = Appearance139
        Me.lblZenkiSonkinSanyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiSonkinSanyuGaku.JustifyFull = True
        Me.lblZenkiSonkinSanyuGaku.Location = New System.Drawing.Point(9, 600)
        Me.lblZenkiSonkinSanyuGaku.Name = "lblZenkiSonkinSanyuGaku"
        Me.lblZenkiSonkinSanyuGaku.Size = New System.Drawing.Size(128, 16)
        Me.lblZenkiSonkinSanyuGaku.TabIndex = 1633
        Me.lblZenkiSonkinSanyuGaku.Text = "前期までに損金算入した額"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 640)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine22.TabIndex = 1632
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine21.Location = New System.Drawing.Point(24, 320)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(802, 1)
        Me.JalnorexLine21.TabIndex = 1631
        Me.JalnorexLine21.TabStop = False
        '
        'lblSashihikiSonkinSanyuFusokugaku2
        '
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblSashihikiSonkinSanyuFusokugaku2.Appearance = Appearance140
        Me.lblSashihikiSonkinSanyuFusokugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiSonkinSanyuFusokugaku2.JustifyFull = True
        Me.lblSashihikiSonkinSanyuFusokugaku2.Location = New System.Drawing.Point(44, 290)
        Me.lblSashihikiSonkinSanyuFusokugaku2.Name = "lblSashihikiSonkinSanyuFusokugaku2"
        Me.lblSashihikiSonkinSanyuFusokugaku2.Size = New System.Drawing.Size(80, 16)
        Me.lblSashihikiSonkinSanyuFusokugaku2.TabIndex = 1630
        Me.lblSashihikiSonkinSanyuFusokugaku2.Text = "(2)-(3)"
        '
        'lblSashihikiSonkinSanyuFusokugaku1
        '
        Appearance141.TextVAlignAsString = "Middle"
        Me.lblSashihikiSonkinSanyuFusokugaku1.Appearance = Appearance141
        Me.lblSashihikiSonkinSanyuFusokugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiSonkinSanyuFusokugaku1.JustifyFull = True
        Me.lblSashihikiSonkinSanyuFusokugaku1.Location = New System.Drawing.Point(25, 275)
        Me.lblSashihikiSonkinSanyuFusokugaku1.Name = "lblSashihikiSonkinSanyuFusokugaku1"
        Me.lblSashihikiSonkinSanyuFusokugaku1.Size = New System.Drawing.Size(120, 16)
        Me.lblSashihikiSonkinSanyuFusokugaku1.TabIndex = 1629
        Me.lblSashihikiSonkinSanyuFusokugaku1.Text = "損金算入不足額"
        '
        'txtSashihikiSonkinSanyuFusokugaku6
        '
        Me.txtSashihikiSonkinSanyuFusokugaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiSonkinSanyuFusokugaku6.CalculateValue = CType(0, Decimal)
        Me.txtSashihikiSonkinSanyuFusokugaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtSashihikiSonkinSanyuFusokugaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuFusokugaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuFusokugaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSonkinSanyuFusokugaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuFusokugaku6.Location = New System.Drawing.Point(719, 280)
        Me.txtSashihikiSonkinSanyuFusokugaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSonkinSanyuFusokugaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSonkinSanyuFusokugaku6.Name = "txtSashihikiSonkinSanyuFusokugaku6"
        Me.txtSashihikiSonkinSanyuFusokugaku6.ReadOnly = True
        Me.txtSashihikiSonkinSanyuFusokugaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiSonkinSanyuFusokugaku6.Size = New System.Drawing.Size(104, 22)
        Me.txtSashihikiSonkinSanyuFusokugaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuFusokugaku6.TabIndex = 57
        Me.txtSashihikiSonkinSanyuFusokugaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSashihikiSonkinSanyuFusokugaku6.Value = Nothing
        '
        'txtSashihikiSonkinSanyuFusokugaku5
        '
        Me.txtSashihikiSonkinSanyuFusokugaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiSonkinSanyuFusokugaku5.CalculateValue = CType(0, Decimal)
        Me.txtSashihikiSonkinSanyuFusokugaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtSashihikiSonkinSanyuFusokugaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuFusokugaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuFusokugaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSonkinSanyuFusokugaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuFusokugaku5.Location = New System.Drawing.Point(608, 280)
        Me.txtSashihikiSonkinSanyuFusokugaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSonkinSanyuFusokugaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSonkinSanyuFusokugaku5.Name = "txtSashihikiSonkinSanyuFusokugaku5"
        Me.txtSashihikiSonkinSanyuFusokugaku5.ReadOnly = True
        Me.txtSashihikiSonkinSanyuFusokugaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiSonkinSanyuFusokugaku5.Size = New System.Drawing.Size(104, 22)
        Me.txtSashihikiSonkinSanyuFusokugaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuFusokugaku5.TabIndex = 49
        Me.txtSashihikiSonkinSanyuFusokugaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSashihikiSonkinSanyuFusokugaku5.Value = Nothing
        '
        'txtSashihikiSonkinSanyuFusokugaku4
        '
        Me.txtSashihikiSonkinSanyuFusokugaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiSonkinSanyuFusokugaku4.CalculateValue = CType(0, Decimal)
        Me.txtSashihikiSonkinSanyuFusokugaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtSashihikiSonkinSanyuFusokugaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuFusokugaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuFusokugaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSonkinSanyuFusokugaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuFusokugaku4.Location = New System.Drawing.Point(497, 280)
        Me.txtSashihikiSonkinSanyuFusokugaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSonkinSanyuFusokugaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSonkinSanyuFusokugaku4.Name = "txtSashihikiSonkinSanyuFusokugaku4"
        Me.txtSashihikiSonkinSanyuFusokugaku4.ReadOnly = True
        Me.txtSashihikiSonkinSanyuFusokugaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiSonkinSanyuFusokugaku4.Size = New System.Drawing.Size(104, 22)
        Me.txtSashihikiSonkinSanyuFusokugaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuFusokugaku4.TabIndex = 38
        Me.txtSashihikiSonkinSanyuFusokugaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSashihikiSonkinSanyuFusokugaku4.Value = Nothing
        '
        'txtSashihikiSonkinSanyuFusokugaku2
        '
        Me.txtSashihikiSonkinSanyuFusokugaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiSonkinSanyuFusokugaku2.CalculateValue = CType(0, Decimal)
        Me.txtSashihikiSonkinSanyuFusokugaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtSashihikiSonkinSanyuFusokugaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuFusokugaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuFusokugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSonkinSanyuFusokugaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuFusokugaku2.Location = New System.Drawing.Point(275, 280)
        Me.txtSashihikiSonkinSanyuFusokugaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSonkinSanyuFusokugaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSonkinSanyuFusokugaku2.Name = "txtSashihikiSonkinSanyuFusokugaku2"
        Me.txtSashihikiSonkinSanyuFusokugaku2.ReadOnly = True
        Me.txtSashihikiSonkinSanyuFusokugaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiSonkinSanyuFusokugaku2.Size = New System.Drawing.Size(104, 22)
        Me.txtSashihikiSonkinSanyuFusokugaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuFusokugaku2.TabIndex = 16
        Me.txtSashihikiSonkinSanyuFusokugaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSashihikiSonkinSanyuFusokugaku2.Value = Nothing
        '
        'txtSashihikiSonkinSanyuFusokugaku3
        '
        Me.txtSashihikiSonkinSanyuFusokugaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiSonkinSanyuFusokugaku3.CalculateValue = CType(0, Decimal)
        Me.txtSashihikiSonkinSanyuFusokugaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtSashihikiSonkinSanyuFusokugaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuFusokugaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuFusokugaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSonkinSanyuFusokugaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuFusokugaku3.Location = New System.Drawing.Point(386, 280)
        Me.txtSashihikiSonkinSanyuFusokugaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSonkinSanyuFusokugaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSonkinSanyuFusokugaku3.Name = "txtSashihikiSonkinSanyuFusokugaku3"
        Me.txtSashihikiSonkinSanyuFusokugaku3.ReadOnly = True
        Me.txtSashihikiSonkinSanyuFusokugaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiSonkinSanyuFusokugaku3.Size = New System.Drawing.Size(104, 22)
        Me.txtSashihikiSonkinSanyuFusokugaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuFusokugaku3.TabIndex = 27
        Me.txtSashihikiSonkinSanyuFusokugaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSashihikiSonkinSanyuFusokugaku3.Value = Nothing
        '
        'txtSashihikiSonkinSanyuFusokugaku1
        '
        Me.txtSashihikiSonkinSanyuFusokugaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSashihikiSonkinSanyuFusokugaku1.CalculateValue = CType(0, Decimal)
        Me.txtSashihikiSonkinSanyuFusokugaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtSashihikiSonkinSanyuFusokugaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuFusokugaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuFusokugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSonkinSanyuFusokugaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSashihikiSonkinSanyuFusokugaku1.Location = New System.Drawing.Point(164, 280)
        Me.txtSashihikiSonkinSanyuFusokugaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSonkinSanyuFusokugaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSonkinSanyuFusokugaku1.Name = "txtSashihikiSonkinSanyuFusokugaku1"
        Me.txtSashihikiSonkinSanyuFusokugaku1.ReadOnly = True
        Me.txtSashihikiSonkinSanyuFusokugaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiSonkinSanyuFusokugaku1.Size = New System.Drawing.Size(104, 22)
        Me.txtSashihikiSonkinSanyuFusokugaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSonkinSanyuFusokugaku1.TabIndex = 5
        Me.txtSashihikiSonkinSanyuFusokugaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSashihikiSonkinSanyuFusokugaku1.Value = Nothing
        '
        'lblTokiSonkinKeirigaku
        '
        Appearance142.TextVAlignAsString = "Middle"
        Me.lblTokiSonkinKeirigaku.Appearance = Appearance142
        Me.lblTokiSonkinKeirigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiSonkinKeirigaku.JustifyFull = True
        Me.lblTokiSonkinKeirigaku.Location = New System.Drawing.Point(9, 216)
        Me.lblTokiSonkinKeirigaku.Name = "lblTokiSonkinKeirigaku"
        Me.lblTokiSonkinKeirigaku.Size = New System.Drawing.Size(128, 16)
        Me.lblTokiSonkinKeirigaku.TabIndex = 1622
        Me.lblTokiSonkinKeirigaku.Text = "当期損金経理額"
        '
        'txtTokiSonkinSanyuGendogaku6
        '
        Me.txtTokiSonkinSanyuGendogaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSonkinSanyuGendogaku6.CalculateValue = CType(0, Decimal)
        Me.txtTokiSonkinSanyuGendogaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtTokiSonkinSanyuGendogaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyuGendogaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyuGendogaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinSanyuGendogaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyuGendogaku6.Location = New System.Drawing.Point(719, 144)
        Me.txtTokiSonkinSanyuGendogaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinSanyuGendogaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinSanyuGendogaku6.Name = "txtTokiSonkinSanyuGendogaku6"
        Me.txtTokiSonkinSanyuGendogaku6.ReadOnly = True
        Me.txtTokiSonkinSanyuGendogaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinSanyuGendogaku6.Size = New System.Drawing.Size(104, 22)
        Me.txtTokiSonkinSanyuGendogaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyuGendogaku6.TabIndex = 55
        Me.txtTokiSonkinSanyuGendogaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiSonkinSanyuGendogaku6.Value = Nothing
        '
        'txtTokiSonkinSanyuGendogaku5
        '
        Me.txtTokiSonkinSanyuGendogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSonkinSanyuGendogaku5.CalculateValue = CType(0, Decimal)
        Me.txtTokiSonkinSanyuGendogaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtTokiSonkinSanyuGendogaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyuGendogaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyuGendogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinSanyuGendogaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyuGendogaku5.Location = New System.Drawing.Point(608, 144)
        Me.txtTokiSonkinSanyuGendogaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinSanyuGendogaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinSanyuGendogaku5.Name = "txtTokiSonkinSanyuGendogaku5"
        Me.txtTokiSonkinSanyuGendogaku5.ReadOnly = True
        Me.txtTokiSonkinSanyuGendogaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinSanyuGendogaku5.Size = New System.Drawing.Size(104, 22)
        Me.txtTokiSonkinSanyuGendogaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyuGendogaku5.TabIndex = 47
        Me.txtTokiSonkinSanyuGendogaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiSonkinSanyuGendogaku5.Value = Nothing
        '
        'txtTokiSonkinSanyuGendogaku4
        '
        Me.txtTokiSonkinSanyuGendogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSonkinSanyuGendogaku4.CalculateValue = CType(0, Decimal)
        Me.txtTokiSonkinSanyuGendogaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtTokiSonkinSanyuGendogaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyuGendogaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyuGendogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinSanyuGendogaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyuGendogaku4.Location = New System.Drawing.Point(497, 144)
        Me.txtTokiSonkinSanyuGendogaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinSanyuGendogaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinSanyuGendogaku4.Name = "txtTokiSonkinSanyuGendogaku4"
        Me.txtTokiSonkinSanyuGendogaku4.ReadOnly = True
        Me.txtTokiSonkinSanyuGendogaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinSanyuGendogaku4.Size = New System.Drawing.Size(104, 22)
        Me.txtTokiSonkinSanyuGendogaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyuGendogaku4.TabIndex = 36
        Me.txtTokiSonkinSanyuGendogaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiSonkinSanyuGendogaku4.Value = Nothing
        '
        'txtTokiSonkinSanyuGendogaku2
        '
        Me.txtTokiSonkinSanyuGendogaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSonkinSanyuGendogaku2.CalculateValue = CType(0, Decimal)
        Me.txtTokiSonkinSanyuGendogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtTokiSonkinSanyuGendogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyuGendogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyuGendogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinSanyuGendogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyuGendogaku2.Location = New System.Drawing.Point(275, 144)
        Me.txtTokiSonkinSanyuGendogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinSanyuGendogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinSanyuGendogaku2.Name = "txtTokiSonkinSanyuGendogaku2"
        Me.txtTokiSonkinSanyuGendogaku2.ReadOnly = True
        Me.txtTokiSonkinSanyuGendogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinSanyuGendogaku2.Size = New System.Drawing.Size(104, 22)
        Me.txtTokiSonkinSanyuGendogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyuGendogaku2.TabIndex = 14
        Me.txtTokiSonkinSanyuGendogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiSonkinSanyuGendogaku2.Value = Nothing
        '
        'txtTokiSonkinSanyuGendogaku3
        '
        Me.txtTokiSonkinSanyuGendogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSonkinSanyuGendogaku3.CalculateValue = CType(0, Decimal)
        Me.txtTokiSonkinSanyuGendogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtTokiSonkinSanyuGendogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyuGendogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyuGendogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinSanyuGendogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyuGendogaku3.Location = New System.Drawing.Point(386, 144)
        Me.txtTokiSonkinSanyuGendogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinSanyuGendogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinSanyuGendogaku3.Name = "txtTokiSonkinSanyuGendogaku3"
        Me.txtTokiSonkinSanyuGendogaku3.ReadOnly = True
        Me.txtTokiSonkinSanyuGendogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinSanyuGendogaku3.Size = New System.Drawing.Size(104, 22)
        Me.txtTokiSonkinSanyuGendogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyuGendogaku3.TabIndex = 25
        Me.txtTokiSonkinSanyuGendogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiSonkinSanyuGendogaku3.Value = Nothing
        '
        'txtTokiSonkinSanyuGendogaku1
        '
        Me.txtTokiSonkinSanyuGendogaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSonkinSanyuGendogaku1.CalculateValue = CType(0, Decimal)
        Me.txtTokiSonkinSanyuGendogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
    End Sub

End Class
