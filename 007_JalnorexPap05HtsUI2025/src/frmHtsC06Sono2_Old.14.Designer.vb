Partial Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'lblKazeiStandard
        '
        Me.lblKazeiStandard.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiStandard.Location = New System.Drawing.Point(512, 379)
        Me.lblKazeiStandard.Name = "lblKazeiStandard"
        Me.lblKazeiStandard.Size = New System.Drawing.Size(168, 52)
        Me.lblKazeiStandard.TabIndex = 1728
        Me.lblKazeiStandard.Text = "(使途秘匿金税額等)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "法人税法の規定によって" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算した法人税額"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(52, 432)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(774, 1)
        Me.JalnorexLine41.TabIndex = 1729
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(299, 375)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 665)
        Me.JalnorexLine43.TabIndex = 1731
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(181, 376)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 664)
        Me.JalnorexLine44.TabIndex = 1732
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine45.Location = New System.Drawing.Point(157, 400)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 640)
        Me.JalnorexLine45.TabIndex = 1733
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.Location = New System.Drawing.Point(52, 400)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 640)
        Me.JalnorexLine46.TabIndex = 1734
        Me.JalnorexLine46.TabStop = False
        '
        'txtD1ShotokuwariSogakuKazeiGaku
        '
        Me.txtD1ShotokuwariSogakuKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariSogakuKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariSogakuKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtD1ShotokuwariSogakuKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariSogakuKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariSogakuKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShotokuwariSogakuKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariSogakuKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariSogakuKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariSogakuKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariSogakuKazeiGaku.Location = New System.Drawing.Point(187, 406)
        Me.txtD1ShotokuwariSogakuKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuwariSogakuKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuwariSogakuKazeiGaku.Name = "txtD1ShotokuwariSogakuKazeiGaku"
        Me.txtD1ShotokuwariSogakuKazeiGaku.ReadOnly = True
        Me.txtD1ShotokuwariSogakuKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ShotokuwariSogakuKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuwariSogakuKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariSogakuKazeiGaku.TabIndex = 61
        Me.txtD1ShotokuwariSogakuKazeiGaku.TabStop = False
        Me.txtD1ShotokuwariSogakuKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ShotokuwariSogakuKazeiGaku.Value = Nothing
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(1, 400)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine47.TabIndex = 1736
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(708, 376)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 988)
        Me.JalnorexLine49.TabIndex = 1738
        Me.JalnorexLine49.TabStop = False
        '
        'txtKazeiStandardShitohitokuZeigaku
        '
        Me.txtKazeiStandardShitohitokuZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardShitohitokuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardShitohitokuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKazeiStandardShitohitokuZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiStandardShitohitokuZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardShitohitokuZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiStandardShitohitokuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardShitohitokuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardShitohitokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardShitohitokuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardShitohitokuZeigaku.Location = New System.Drawing.Point(712, 382)
        Me.txtKazeiStandardShitohitokuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardShitohitokuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardShitohitokuZeigaku.Name = "txtKazeiStandardShitohitokuZeigaku"
        Me.txtKazeiStandardShitohitokuZeigaku.ReadOnly = True
        Me.txtKazeiStandardShitohitokuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiStandardShitohitokuZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiStandardShitohitokuZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardShitohitokuZeigaku.TabIndex = 22
        Me.txtKazeiStandardShitohitokuZeigaku.TabStop = False
        Me.txtKazeiStandardShitohitokuZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiStandardShitohitokuZeigaku.Value = Nothing
        '
        'txtKazeiStandardZeigaku
        '
        Me.txtKazeiStandardZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtKazeiStandardZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiStandardZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiStandardZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardZeigaku.Location = New System.Drawing.Point(712, 407)
        Me.txtKazeiStandardZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardZeigaku.Name = "txtKazeiStandardZeigaku"
        Me.txtKazeiStandardZeigaku.ReadOnly = True
        Me.txtKazeiStandardZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiStandardZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiStandardZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardZeigaku.TabIndex = 23
        Me.txtKazeiStandardZeigaku.TabStop = False
        Me.txtKazeiStandardZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiStandardZeigaku.Value = Nothing
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.Location = New System.Drawing.Point(52, 464)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(772, 1)
        Me.JalnorexLine51.TabIndex = 1745
        Me.JalnorexLine51.TabStop = False
        '
        'lblKingaku37
        '
        Appearance143.TextVAlignAsString = "Middle"
        Me.lblKingaku37.Appearance = Appearance143
        Me.lblKingaku37.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku37.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku37.JustifyFull = True
        Me.lblKingaku37.Location = New System.Drawing.Point(55, 723)
        Me.lblKingaku37.Name = "lblKingaku37"
        Me.lblKingaku37.Size = New System.Drawing.Size(101, 26)
        Me.lblKingaku37.TabIndex = 1759
        Me.lblKingaku37.Text = "収入金額総額"
        '
        'lblKingaku38
        '
        Appearance146.TextVAlignAsString = "Middle"
        Me.lblKingaku38.Appearance = Appearance146
        Me.lblKingaku38.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku38.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku38.JustifyFull = True
        Me.lblKingaku38.Location = New System.Drawing.Point(55, 756)
        Me.lblKingaku38.Name = "lblKingaku38"
        Me.lblKingaku38.Size = New System.Drawing.Size(101, 26)
        Me.lblKingaku38.TabIndex = 1760
        Me.lblKingaku38.Text = "収入金額"
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine59.Location = New System.Drawing.Point(52, 752)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(772, 1)
        Me.JalnorexLine59.TabIndex = 1764
        Me.JalnorexLine59.TabStop = False
        '
        'lblD2Shunyuwari
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblD2Shunyuwari.Appearance = Appearance22
        Me.lblD2Shunyuwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD2Shunyuwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD2Shunyuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD2Shunyuwari.Location = New System.Drawing.Point(38, 725)
        Me.lblD2Shunyuwari.Name = "lblD2Shunyuwari"
        Me.lblD2Shunyuwari.Size = New System.Drawing.Size(12, 58)
        Me.lblD2Shunyuwari.TabIndex = 1769
        Me.lblD2Shunyuwari.Text = "収入割"
        '
        'lblNo36
        '
        Me.lblNo36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo36.IsEllipse = True
        Me.lblNo36.Location = New System.Drawing.Point(159, 695)
        Me.lblNo36.Name = "lblNo36"
        Me.lblNo36.Size = New System.Drawing.Size(20, 20)
        Me.lblNo36.TabIndex = 1778
        Me.lblNo36.TabStop = False
        Me.lblNo36.Text = "37"
        Me.lblNo36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo37
        '
        Me.lblNo37.Enabled = False
        Me.lblNo37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo37.IsEllipse = True
        Me.lblNo37.Location = New System.Drawing.Point(159, 726)
        Me.lblNo37.Name = "lblNo37"
        Me.lblNo37.Size = New System.Drawing.Size(20, 20)
        Me.lblNo37.TabIndex = 1779
        Me.lblNo37.TabStop = False
        Me.lblNo37.Text = "38"
        Me.lblNo37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PercentLabel29
        '
        Appearance150.TextHAlignAsString = "Center"
        Appearance150.TextVAlignAsString = "Middle"
        Me.PercentLabel29.Appearance = Appearance150
        Me.PercentLabel29.BackColorInternal = System.Drawing.Color.Transparent
        Me.PercentLabel29.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.PercentLabel29.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PercentLabel29.Location = New System.Drawing.Point(359, 472)
        Me.PercentLabel29.Name = "lblPct29"
        Me.PercentLabel29.Size = New System.Drawing.Size(28, 18)
        Me.PercentLabel29.TabIndex = 1780
        Me.PercentLabel29.Text = "/100"
        '
        'PercentLabel30
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.PercentLabel30.Appearance = Appearance25
        Me.PercentLabel30.BackColorInternal = System.Drawing.Color.Transparent
        Me.PercentLabel30.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.PercentLabel30.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PercentLabel30.Location = New System.Drawing.Point(359, 504)
        Me.PercentLabel30.Name = "lblPct30"
        Me.PercentLabel30.Size = New System.Drawing.Size(28, 18)
        Me.PercentLabel30.TabIndex = 1781
        Me.PercentLabel30.Text = "/100"
        '
        'PercentLabel32
        '
        Appearance148.TextHAlignAsString = "Center"
        Appearance148.TextVAlignAsString = "Middle"
        Me.PercentLabel32.Appearance = Appearance148
        Me.PercentLabel32.BackColorInternal = System.Drawing.Color.Transparent
        Me.PercentLabel32.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.PercentLabel32.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PercentLabel32.Location = New System.Drawing.Point(359, 568)
        Me.PercentLabel32.Name = "lblPct32"
        Me.PercentLabel32.Size = New System.Drawing.Size(28, 18)
        Me.PercentLabel32.TabIndex = 1782
        Me.PercentLabel32.Text = "/100"
        '
        'lblKazeiStandardKampuKojoGaku
        '
        Appearance157.TextVAlignAsString = "Middle"
        Me.lblKazeiStandardKampuKojoGaku.Appearance = Appearance157
        Me.lblKazeiStandardKampuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiStandardKampuKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiStandardKampuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiStandardKampuKojoGaku.Location = New System.Drawing.Point(512, 469)
        Me.lblKazeiStandardKampuKojoGaku.Name = "lblKazeiStandardKampuKojoGaku"
        Me.lblKazeiStandardKampuKojoGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblKazeiStandardKampuKojoGaku.TabIndex = 1799
        Me.lblKazeiStandardKampuKojoGaku.Text = "還付法人税額等の控除額"
        '
        'lblKingaku04
        '
        Appearance151.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance151.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Appearance151.TextVAlignAsString = "Middle"
        Me.lblKingaku04.Appearance = Appearance151
        Me.lblKingaku04.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku04.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku04.Location = New System.Drawing.Point(512, 501)
        Me.lblKingaku04.Name = "lblKingaku04"
        Me.lblKingaku04.Size = New System.Drawing.Size(164, 26)
        Me.lblKingaku04.TabIndex = 1800
        Me.lblKingaku04.Text = "退職年金等積立金に係る法人税額"
        '
        'lblKazeiHojinZei
        '
        Appearance149.TextVAlignAsString = "Middle"
        Me.lblKazeiHojinZei.Appearance = Appearance149
        Me.lblKazeiHojinZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiHojinZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKazeiHojinZei.Location = New System.Drawing.Point(512, 531)
        Me.lblKazeiHojinZei.Name = "lblKazeiHojinZei"
        Me.lblKazeiHojinZei.Size = New System.Drawing.Size(164, 18)
        Me.lblKazeiHojinZei.TabIndex = 1801
        Me.lblKazeiHojinZei.Text = "課税標準となる法人税額"
        '
        'lblBunkatsuKazeiGaku
        '
        Appearance152.TextVAlignAsString = "Middle"
        Me.lblBunkatsuKazeiGaku.Appearance = Appearance152
        Me.lblBunkatsuKazeiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBunkatsuKazeiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBunkatsuKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBunkatsuKazeiGaku.Location = New System.Drawing.Point(512, 563)
        Me.lblBunkatsuKazeiGaku.Name = "lblBunkatsuKazeiGaku"
        Me.lblBunkatsuKazeiGaku.Size = New System.Drawing.Size(164, 30)
        Me.lblBunkatsuKazeiGaku.TabIndex = 1802
        Me.lblBunkatsuKazeiGaku.Text = "2以上の道府県に事務所又は事業所を有する法人における課税標準となる法人税額"
        '
        'lblHojinZeiwari
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblHojinZeiwari.Appearance = Appearance18
        Me.lblHojinZeiwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZeiwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiwari.Location = New System.Drawing.Point(512, 596)
        Me.lblHojinZeiwari.Name = "lblHojinZeiwari"
        Me.lblHojinZeiwari.Size = New System.Drawing.Size(56, 10)
        Me.lblHojinZeiwari.TabIndex = 1803
        Me.lblHojinZeiwari.Text = "法人税割額"
        '
        'lblForeignHojinKojoGaku
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblForeignHojinKojoGaku.Appearance = Appearance15
        Me.lblForeignHojinKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblForeignHojinKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblForeignHojinKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignHojinKojoGaku.Location = New System.Drawing.Point(512, 724)
        Me.lblForeignHojinKojoGaku.Name = "lblForeignHojinKojoGaku"
        Me.lblForeignHojinKojoGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblForeignHojinKojoGaku.TabIndex = 1804
        Me.lblForeignHojinKojoGaku.Text = "外国の法人税等の額の控除額"
        '
        'lblKasoKeiriHojinZeiwariKojoGaku
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKasoKeiriHojinZeiwariKojoGaku.Appearance = Appearance19
        Me.lblKasoKeiriHojinZeiwariKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasoKeiriHojinZeiwariKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasoKeiriHojinZeiwariKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasoKeiriHojinZeiwariKojoGaku.Location = New System.Drawing.Point(512, 756)
        Me.lblKasoKeiriHojinZeiwariKojoGaku.Name = "lblKasoKeiriHojinZeiwariKojoGaku"
        Me.lblKasoKeiriHojinZeiwariKojoGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblKasoKeiriHojinZeiwariKojoGaku.TabIndex = 1805
        Me.lblKasoKeiriHojinZeiwariKojoGaku.Text = "仮装経理に基づく法人税割額の控除額"
        '
        'lblSashihikiHojinZeiwariGaku
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSashihikiHojinZeiwariGaku.Appearance = Appearance6
        Me.lblSashihikiHojinZeiwariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiHojinZeiwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiHojinZeiwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiHojinZeiwariGaku.Location = New System.Drawing.Point(512, 788)
        Me.lblSashihikiHojinZeiwariGaku.Name = "lblSashihikiHojinZeiwariGaku"
        Me.lblSashihikiHojinZeiwariGaku.Size = New System.Drawing.Size(168, 26)
        Me.lblSashihikiHojinZeiwariGaku.TabIndex = 1807
        Me.lblSashihikiHojinZeiwariGaku.Text = "差引法人税割額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　⑦－⑧＋⑨－⑩－⑪－⑫"
        '
        'lblHojinZeiwariCalc
        '
        Appearance147.TextVAlignAsString = "Middle"
        Me.lblHojinZeiwariCalc.Appearance = Appearance147
        Me.lblHojinZeiwariCalc.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZeiwariCalc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiwariCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiwariCalc.Location = New System.Drawing.Point(512, 606)
        Me.lblHojinZeiwariCalc.Name = "lblHojinZeiwariCalc"
        Me.lblHojinZeiwariCalc.Size = New System.Drawing.Size(164, 18)
        Me.lblHojinZeiwariCalc.TabIndex = 1808
        Me.lblHojinZeiwariCalc.Text = "(⑤又は⑥×　　　 　/100)"
        '
        'txtHojinZeiwariRitsu
        '
        Me.txtHojinZeiwariRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHojinZeiwariRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeiwariRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueAndText
        Me.txtHojinZeiwariRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "", "", "", "")
        Me.txtHojinZeiwariRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiwariRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeiwariRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "", "", "", "")
        Me.txtHojinZeiwariRitsu.Location = New System.Drawing.Point(580, 604)
        Me.txtHojinZeiwariRitsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtHojinZeiwariRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeiwariRitsu.Name = "txtHojinZeiwariRitsu"
        Me.txtHojinZeiwariRitsu.ReadOnly = True
        Me.txtHojinZeiwariRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinZeiwariRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtHojinZeiwariRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiwariRitsu.TabIndex = 19
        Me.txtHojinZeiwariRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZeiwariRitsu.Value = Nothing
        '
        'ItemNumberLabel02
        '
        Me.ItemNumberLabel02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel02.IsEllipse = True
        Me.ItemNumberLabel02.Location = New System.Drawing.Point(684, 439)
        Me.ItemNumberLabel02.Name = "lblNo02"
        Me.ItemNumberLabel02.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel02.TabIndex = 1811
        Me.ItemNumberLabel02.TabStop = False
        Me.ItemNumberLabel02.Text = "2"
        Me.ItemNumberLabel02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel03
        '
        Me.ItemNumberLabel03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel03.IsEllipse = True
        Me.ItemNumberLabel03.Location = New System.Drawing.Point(684, 471)
        Me.ItemNumberLabel03.Name = "lblNo03"
        Me.ItemNumberLabel03.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel03.TabIndex = 1812
        Me.ItemNumberLabel03.TabStop = False
        Me.ItemNumberLabel03.Text = "3"
        Me.ItemNumberLabel03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel04
        '
        Me.ItemNumberLabel04.BackColor = System.Drawing.SystemColors.GrayText
        Me.ItemNumberLabel04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel04.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ItemNumberLabel04.IsEllipse = True
        Me.ItemNumberLabel04.Location = New System.Drawing.Point(684, 503)
        Me.ItemNumberLabel04.Name = "lblNo04"
        Me.ItemNumberLabel04.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel04.TabIndex = 1813
        Me.ItemNumberLabel04.TabStop = False
        Me.ItemNumberLabel04.Text = "4"
        Me.ItemNumberLabel04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel05
        '
        Me.ItemNumberLabel05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel05.IsEllipse = True
        Me.ItemNumberLabel05.Location = New System.Drawing.Point(684, 535)
        Me.ItemNumberLabel05.Name = "lblNo05"
        Me.ItemNumberLabel05.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel05.TabIndex = 1814
        Me.ItemNumberLabel05.TabStop = False
        Me.ItemNumberLabel05.Text = "5"
        Me.ItemNumberLabel05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel06
        '
        Me.ItemNumberLabel06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel06.IsEllipse = True
        Me.ItemNumberLabel06.Location = New System.Drawing.Point(684, 568)
        Me.ItemNumberLabel06.Name = "lblNo06"
        Me.ItemNumberLabel06.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel06.TabIndex = 1815
        Me.ItemNumberLabel06.TabStop = False
        Me.ItemNumberLabel06.Text = "6"
        Me.ItemNumberLabel06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel07
        '
        Me.ItemNumberLabel07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel07.IsEllipse = True
        Me.ItemNumberLabel07.Location = New System.Drawing.Point(684, 600)
        Me.ItemNumberLabel07.Name = "lblNo07"
        Me.ItemNumberLabel07.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel07.TabIndex = 1816
        Me.ItemNumberLabel07.TabStop = False
        Me.ItemNumberLabel07.Text = "7"
        Me.ItemNumberLabel07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel08
        '
        Me.ItemNumberLabel08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel08.IsEllipse = True
        Me.ItemNumberLabel08.Location = New System.Drawing.Point(684, 632)
        Me.ItemNumberLabel08.Name = "lblNo08"
        Me.ItemNumberLabel08.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel08.TabIndex = 1817
        Me.ItemNumberLabel08.TabStop = False
        Me.ItemNumberLabel08.Text = "8"
        Me.ItemNumberLabel08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel9
        '
        Me.ItemNumberLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel9.IsEllipse = True
        Me.ItemNumberLabel9.Location = New System.Drawing.Point(684, 695)
        Me.ItemNumberLabel9.Name = "lblNo9"
        Me.ItemNumberLabel9.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel9.TabIndex = 1818
        Me.ItemNumberLabel9.TabStop = False
        Me.ItemNumberLabel9.Text = "10"
        Me.ItemNumberLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel10
        '
        Me.ItemNumberLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel10.IsEllipse = True
        Me.ItemNumberLabel10.Location = New System.Drawing.Point(684, 726)
        Me.ItemNumberLabel10.Name = "lblNo10"
        Me.ItemNumberLabel10.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel10.TabIndex = 1819
        Me.ItemNumberLabel10.TabStop = False
        Me.ItemNumberLabel10.Text = "11"
        Me.ItemNumberLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel11
        '
        Me.ItemNumberLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
