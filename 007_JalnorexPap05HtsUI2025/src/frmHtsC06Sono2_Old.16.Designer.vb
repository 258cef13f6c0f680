Partial Class frmHtsC06Sono2_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine151
        '
        Me.JalnorexLine151.Location = New System.Drawing.Point(528, 1168)
        Me.JalnorexLine151.Name = "JalnorexLine151"
        Me.JalnorexLine151.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine151.TabIndex = 2060
        Me.JalnorexLine151.TabStop = False
        '
        'lblTokyoSpecialKazeiZei1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTokyoSpecialKazeiZei1.Appearance = Appearance1
        Me.lblTokyoSpecialKazeiZei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokyoSpecialKazeiZei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokyoSpecialKazeiZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoSpecialKazeiZei1.Location = New System.Drawing.Point(530, 1171)
        Me.lblTokyoSpecialKazeiZei1.Name = "lblTokyoSpecialKazeiZei1"
        Me.lblTokyoSpecialKazeiZei1.Size = New System.Drawing.Size(86, 11)
        Me.lblTokyoSpecialKazeiZei1.TabIndex = 2061
        Me.lblTokyoSpecialKazeiZei1.Text = "同上に対する税額"
        '
        'JalnorexLine152
        '
        Me.JalnorexLine152.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine152.Location = New System.Drawing.Point(528, 1201)
        Me.JalnorexLine152.Name = "JalnorexLine152"
        Me.JalnorexLine152.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine152.TabIndex = 2062
        Me.JalnorexLine152.TabStop = False
        '
        'lblTokyoshichosonKazeiGaku
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTokyoshichosonKazeiGaku.Appearance = Appearance2
        Me.lblTokyoshichosonKazeiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokyoshichosonKazeiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokyoshichosonKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoshichosonKazeiGaku.Location = New System.Drawing.Point(530, 1205)
        Me.lblTokyoshichosonKazeiGaku.Name = "lblTokyoshichosonKazeiGaku"
        Me.lblTokyoshichosonKazeiGaku.Size = New System.Drawing.Size(148, 26)
        Me.lblTokyoshichosonKazeiGaku.TabIndex = 2063
        Me.lblTokyoshichosonKazeiGaku.Text = "市町村分の課税標準額"
        '
        'JalnorexLine153
        '
        Me.JalnorexLine153.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine153.Location = New System.Drawing.Point(528, 1234)
        Me.JalnorexLine153.Name = "JalnorexLine153"
        Me.JalnorexLine153.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine153.TabIndex = 2064
        Me.JalnorexLine153.TabStop = False
        '
        'lblTokyoSpecialKazeiZei3
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblTokyoSpecialKazeiZei3.Appearance = Appearance3
        Me.lblTokyoSpecialKazeiZei3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokyoSpecialKazeiZei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokyoSpecialKazeiZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoSpecialKazeiZei3.Location = New System.Drawing.Point(532, 1186)
        Me.lblTokyoSpecialKazeiZei3.Name = "lblTokyoSpecialKazeiZei3"
        Me.lblTokyoSpecialKazeiZei3.Size = New System.Drawing.Size(148, 14)
        Me.lblTokyoSpecialKazeiZei3.TabIndex = 2069
        Me.lblTokyoSpecialKazeiZei3.Text = "×       /100"
        '
        'txtTokyoSpecialKazeiRitsu
        '
        Me.txtTokyoSpecialKazeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokyoSpecialKazeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokyoSpecialKazeiRitsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokyoSpecialKazeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "", "", "", "")
        Me.txtTokyoSpecialKazeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoSpecialKazeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokyoSpecialKazeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "", "", "", "")
        Me.txtTokyoSpecialKazeiRitsu.Location = New System.Drawing.Point(611, 1180)
        Me.txtTokyoSpecialKazeiRitsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtTokyoSpecialKazeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokyoSpecialKazeiRitsu.Name = "txtTokyoSpecialKazeiRitsu"
        Me.txtTokyoSpecialKazeiRitsu.ReadOnly = True
        Me.txtTokyoSpecialKazeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokyoSpecialKazeiRitsu.Size = New System.Drawing.Size(40, 20)
        Me.txtTokyoSpecialKazeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoSpecialKazeiRitsu.TabIndex = 34
        Me.txtTokyoSpecialKazeiRitsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokyoSpecialKazeiRitsu.Value = Nothing
        '
        'lblTokyoSpecialKazeiZei2
        '
        Me.lblTokyoSpecialKazeiZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoSpecialKazeiZei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokyoSpecialKazeiZei2.IsEllipse = True
        Me.lblTokyoSpecialKazeiZei2.Location = New System.Drawing.Point(584, 1185)
        Me.lblTokyoSpecialKazeiZei2.Name = "lblTokyoSpecialKazeiZei2"
        Me.lblTokyoSpecialKazeiZei2.Size = New System.Drawing.Size(12, 12)
        Me.lblTokyoSpecialKazeiZei2.TabIndex = 2071
        Me.lblTokyoSpecialKazeiZei2.TabStop = False
        Me.lblTokyoSpecialKazeiZei2.Text = "24"
        Me.lblTokyoSpecialKazeiZei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTokyoshichosonl1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTokyoshichosonl1.Appearance = Appearance4
        Me.lblTokyoshichosonl1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokyoshichosonl1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokyoshichosonl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoshichosonl1.Location = New System.Drawing.Point(530, 1237)
        Me.lblTokyoshichosonl1.Name = "lblTokyoshichosonl1"
        Me.lblTokyoshichosonl1.Size = New System.Drawing.Size(148, 11)
        Me.lblTokyoshichosonl1.TabIndex = 2072
        Me.lblTokyoshichosonl1.Text = "同上に対する税額"
        '
        'lblTokyoshichosonl3
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblTokyoshichosonl3.Appearance = Appearance5
        Me.lblTokyoshichosonl3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokyoshichosonl3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokyoshichosonl3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoshichosonl3.Location = New System.Drawing.Point(532, 1252)
        Me.lblTokyoshichosonl3.Name = "lblTokyoshichosonl3"
        Me.lblTokyoshichosonl3.Size = New System.Drawing.Size(148, 14)
        Me.lblTokyoshichosonl3.TabIndex = 2074
        Me.lblTokyoshichosonl3.Text = "×       /100"
        '
        'txtTokyoshichosonlKazeiRitsu
        '
        Me.txtTokyoshichosonlKazeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokyoshichosonlKazeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokyoshichosonlKazeiRitsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokyoshichosonlKazeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "", "", "", "")
        Me.txtTokyoshichosonlKazeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoshichosonlKazeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokyoshichosonlKazeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "", "", "", "")
        Me.txtTokyoshichosonlKazeiRitsu.Location = New System.Drawing.Point(611, 1246)
        Me.txtTokyoshichosonlKazeiRitsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtTokyoshichosonlKazeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokyoshichosonlKazeiRitsu.Name = "txtTokyoshichosonlKazeiRitsu"
        Me.txtTokyoshichosonlKazeiRitsu.ReadOnly = True
        Me.txtTokyoshichosonlKazeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokyoshichosonlKazeiRitsu.Size = New System.Drawing.Size(40, 20)
        Me.txtTokyoshichosonlKazeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoshichosonlKazeiRitsu.TabIndex = 35
        Me.txtTokyoshichosonlKazeiRitsu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokyoshichosonlKazeiRitsu.Value = Nothing
        '
        'lblTokyoshichosonl2
        '
        Me.lblTokyoshichosonl2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoshichosonl2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokyoshichosonl2.IsEllipse = True
        Me.lblTokyoshichosonl2.Location = New System.Drawing.Point(584, 1251)
        Me.lblTokyoshichosonl2.Name = "lblTokyoshichosonl2"
        Me.lblTokyoshichosonl2.Size = New System.Drawing.Size(12, 12)
        Me.lblTokyoshichosonl2.TabIndex = 2076
        Me.lblTokyoshichosonl2.TabStop = False
        Me.lblTokyoshichosonl2.Text = "26"
        Me.lblTokyoshichosonl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo24
        '
        Me.lblNo24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo24.IsEllipse = True
        Me.lblNo24.Location = New System.Drawing.Point(684, 1175)
        Me.lblNo24.Name = "lblNo24"
        Me.lblNo24.Size = New System.Drawing.Size(20, 20)
        Me.lblNo24.TabIndex = 2077
        Me.lblNo24.TabStop = False
        Me.lblNo24.Text = "25"
        Me.lblNo24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo25
        '
        Me.lblNo25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo25.IsEllipse = True
        Me.lblNo25.Location = New System.Drawing.Point(684, 1207)
        Me.lblNo25.Name = "lblNo25"
        Me.lblNo25.Size = New System.Drawing.Size(20, 20)
        Me.lblNo25.TabIndex = 2078
        Me.lblNo25.TabStop = False
        Me.lblNo25.Text = "26"
        Me.lblNo25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtD1Shotokuwari800UnderKazeiGaku
        '
        Me.txtD1Shotokuwari800UnderKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800UnderKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800UnderKazeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1Shotokuwari800UnderKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1Shotokuwari800UnderKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800UnderKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1Shotokuwari800UnderKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800UnderKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800UnderKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari800UnderKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800UnderKazeiGaku.Location = New System.Drawing.Point(187, 471)
        Me.txtD1Shotokuwari800UnderKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1Shotokuwari800UnderKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1Shotokuwari800UnderKazeiGaku.Name = "txtD1Shotokuwari800UnderKazeiGaku"
        Me.txtD1Shotokuwari800UnderKazeiGaku.ReadOnly = True
        Me.txtD1Shotokuwari800UnderKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1Shotokuwari800UnderKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1Shotokuwari800UnderKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800UnderKazeiGaku.TabIndex = 65
        Me.txtD1Shotokuwari800UnderKazeiGaku.TabStop = False
        Me.txtD1Shotokuwari800UnderKazeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1Shotokuwari800UnderKazeiGaku.Value = Nothing
        '
        'txtD1Shotokuwari800OverKazeiGaku
        '
        Me.txtD1Shotokuwari800OverKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800OverKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800OverKazeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1Shotokuwari800OverKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1Shotokuwari800OverKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800OverKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1Shotokuwari800OverKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800OverKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800OverKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari800OverKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800OverKazeiGaku.Location = New System.Drawing.Point(187, 503)
        Me.txtD1Shotokuwari800OverKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1Shotokuwari800OverKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1Shotokuwari800OverKazeiGaku.Name = "txtD1Shotokuwari800OverKazeiGaku"
        Me.txtD1Shotokuwari800OverKazeiGaku.ReadOnly = True
        Me.txtD1Shotokuwari800OverKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1Shotokuwari800OverKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1Shotokuwari800OverKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800OverKazeiGaku.TabIndex = 68
        Me.txtD1Shotokuwari800OverKazeiGaku.TabStop = False
        Me.txtD1Shotokuwari800OverKazeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1Shotokuwari800OverKazeiGaku.Value = Nothing
        '
        'txtD1ShotokuwariKazeiTotalGaku
        '
        Me.txtD1ShotokuwariKazeiTotalGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariKazeiTotalGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariKazeiTotalGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1ShotokuwariKazeiTotalGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariKazeiTotalGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariKazeiTotalGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShotokuwariKazeiTotalGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKazeiTotalGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKazeiTotalGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariKazeiTotalGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKazeiTotalGaku.Location = New System.Drawing.Point(187, 535)
        Me.txtD1ShotokuwariKazeiTotalGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuwariKazeiTotalGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuwariKazeiTotalGaku.Name = "txtD1ShotokuwariKazeiTotalGaku"
        Me.txtD1ShotokuwariKazeiTotalGaku.ReadOnly = True
        Me.txtD1ShotokuwariKazeiTotalGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ShotokuwariKazeiTotalGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuwariKazeiTotalGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKazeiTotalGaku.TabIndex = 71
        Me.txtD1ShotokuwariKazeiTotalGaku.TabStop = False
        Me.txtD1ShotokuwariKazeiTotalGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1ShotokuwariKazeiTotalGaku.Value = Nothing
        '
        'txtD1ShotokuwariKeigenKazeiGaku
        '
        Me.txtD1ShotokuwariKeigenKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariKeigenKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariKeigenKazeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1ShotokuwariKeigenKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariKeigenKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariKeigenKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShotokuwariKeigenKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKeigenKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKeigenKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariKeigenKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKeigenKazeiGaku.Location = New System.Drawing.Point(187, 567)
        Me.txtD1ShotokuwariKeigenKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuwariKeigenKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuwariKeigenKazeiGaku.Name = "txtD1ShotokuwariKeigenKazeiGaku"
        Me.txtD1ShotokuwariKeigenKazeiGaku.ReadOnly = True
        Me.txtD1ShotokuwariKeigenKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ShotokuwariKeigenKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuwariKeigenKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKeigenKazeiGaku.TabIndex = 73
        Me.txtD1ShotokuwariKeigenKazeiGaku.TabStop = False
        Me.txtD1ShotokuwariKeigenKazeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1ShotokuwariKeigenKazeiGaku.Value = Nothing
        '
        'txtD1Shotokuwari800UnderZeiGaku
        '
        Me.txtD1Shotokuwari800UnderZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800UnderZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800UnderZeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1Shotokuwari800UnderZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1Shotokuwari800UnderZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800UnderZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1Shotokuwari800UnderZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800UnderZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800UnderZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari800UnderZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800UnderZeiGaku.Location = New System.Drawing.Point(392, 471)
        Me.txtD1Shotokuwari800UnderZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1Shotokuwari800UnderZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1Shotokuwari800UnderZeiGaku.Name = "txtD1Shotokuwari800UnderZeiGaku"
        Me.txtD1Shotokuwari800UnderZeiGaku.ReadOnly = True
        Me.txtD1Shotokuwari800UnderZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1Shotokuwari800UnderZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1Shotokuwari800UnderZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800UnderZeiGaku.TabIndex = 67
        Me.txtD1Shotokuwari800UnderZeiGaku.TabStop = False
        Me.txtD1Shotokuwari800UnderZeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1Shotokuwari800UnderZeiGaku.Value = Nothing
        '
        'txtD1Shotokuwari800OverZeiGaku
        '
        Me.txtD1Shotokuwari800OverZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800OverZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800OverZeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1Shotokuwari800OverZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1Shotokuwari800OverZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800OverZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1Shotokuwari800OverZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800OverZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800OverZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari800OverZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800OverZeiGaku.Location = New System.Drawing.Point(392, 503)
        Me.txtD1Shotokuwari800OverZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1Shotokuwari800OverZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1Shotokuwari800OverZeiGaku.Name = "txtD1Shotokuwari800OverZeiGaku"
        Me.txtD1Shotokuwari800OverZeiGaku.ReadOnly = True
        Me.txtD1Shotokuwari800OverZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1Shotokuwari800OverZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1Shotokuwari800OverZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800OverZeiGaku.TabIndex = 72
        Me.txtD1Shotokuwari800OverZeiGaku.TabStop = False
        Me.txtD1Shotokuwari800OverZeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1Shotokuwari800OverZeiGaku.Value = Nothing
        '
        'txtD1ShotokuwariKeigenZeiGaku
        '
        Me.txtD1ShotokuwariKeigenZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariKeigenZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariKeigenZeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD1ShotokuwariKeigenZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariKeigenZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariKeigenZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShotokuwariKeigenZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKeigenZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKeigenZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariKeigenZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKeigenZeiGaku.Location = New System.Drawing.Point(392, 567)
        Me.txtD1ShotokuwariKeigenZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuwariKeigenZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuwariKeigenZeiGaku.Name = "txtD1ShotokuwariKeigenZeiGaku"
        Me.txtD1ShotokuwariKeigenZeiGaku.ReadOnly = True
        Me.txtD1ShotokuwariKeigenZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ShotokuwariKeigenZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuwariKeigenZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKeigenZeiGaku.TabIndex = 75
        Me.txtD1ShotokuwariKeigenZeiGaku.TabStop = False
        Me.txtD1ShotokuwariKeigenZeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1ShotokuwariKeigenZeiGaku.Value = Nothing
        '
        'txtKazeiStandardSpecialKojoGaku
        '
        Me.txtKazeiStandardSpecialKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardSpecialKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardSpecialKojoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiStandardSpecialKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiStandardSpecialKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardSpecialKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiStandardSpecialKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardSpecialKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardSpecialKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardSpecialKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardSpecialKojoGaku.Location = New System.Drawing.Point(712, 439)
        Me.txtKazeiStandardSpecialKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardSpecialKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardSpecialKojoGaku.Name = "txtKazeiStandardSpecialKojoGaku"
        Me.txtKazeiStandardSpecialKojoGaku.ReadOnly = True
    End Sub
End Class
