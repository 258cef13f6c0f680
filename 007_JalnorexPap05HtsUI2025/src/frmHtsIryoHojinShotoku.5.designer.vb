Partial Public Class frmHtsIryoHojinShotoku
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtSonotaFuzuiShunyu
        '
        Me.txtSonotaFuzuiShunyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaFuzuiShunyu.Location = New System.Drawing.Point(277, 570)
        Me.txtSonotaFuzuiShunyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaFuzuiShunyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaFuzuiShunyu.Name = "txtSonotaFuzuiShunyu"
        Me.txtSonotaFuzuiShunyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaFuzuiShunyu.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaFuzuiShunyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaFuzuiShunyu.TabIndex = 53
        Me.txtSonotaFuzuiShunyu.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaFuzuiShunyu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaFuzuiShunyu.Value = Nothing
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine67.Location = New System.Drawing.Point(25, 562)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine67.TabIndex = 2530
        Me.JalnorexLine67.TabStop = False
        '
        'txtSonotaKingaku2
        '
        Me.txtSonotaKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaKingaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKingaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKingaku2.Location = New System.Drawing.Point(277, 535)
        Me.txtSonotaKingaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaKingaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaKingaku2.Name = "txtSonotaKingaku2"
        Me.txtSonotaKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaKingaku2.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKingaku2.TabIndex = 52
        Me.txtSonotaKingaku2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaKingaku2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaKingaku2.Value = Nothing
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine68.Location = New System.Drawing.Point(25, 527)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine68.TabIndex = 2527
        Me.JalnorexLine68.TabStop = False
        '
        'txtSonotaKingaku1
        '
        Me.txtSonotaKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaKingaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKingaku1.Location = New System.Drawing.Point(277, 500)
        Me.txtSonotaKingaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaKingaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaKingaku1.Name = "txtSonotaKingaku1"
        Me.txtSonotaKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaKingaku1.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKingaku1.TabIndex = 50
        Me.txtSonotaKingaku1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaKingaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaKingaku1.Value = Nothing
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.Location = New System.Drawing.Point(25, 492)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine69.TabIndex = 2524
        Me.JalnorexLine69.TabStop = False
        '
        'lblSonotaSeisanhinHanbai
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSonotaSeisanhinHanbai.Appearance = Appearance1
        Me.lblSonotaSeisanhinHanbai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaSeisanhinHanbai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaSeisanhinHanbai.JustifyFull = True
        Me.lblSonotaSeisanhinHanbai.Location = New System.Drawing.Point(29, 467)
        Me.lblSonotaSeisanhinHanbai.Name = "lblSonotaSeisanhinHanbai"
        Me.lblSonotaSeisanhinHanbai.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaSeisanhinHanbai.TabIndex = 2523
        Me.lblSonotaSeisanhinHanbai.Text = "生産品等販売・不用品売却収入"
        '
        'txtSonotaSeisanhinHanbai
        '
        Me.txtSonotaSeisanhinHanbai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaSeisanhinHanbai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaSeisanhinHanbai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaSeisanhinHanbai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaSeisanhinHanbai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaSeisanhinHanbai.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaSeisanhinHanbai.Location = New System.Drawing.Point(277, 465)
        Me.txtSonotaSeisanhinHanbai.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaSeisanhinHanbai.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaSeisanhinHanbai.Name = "txtSonotaSeisanhinHanbai"
        Me.txtSonotaSeisanhinHanbai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaSeisanhinHanbai.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaSeisanhinHanbai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaSeisanhinHanbai.TabIndex = 48
        Me.txtSonotaSeisanhinHanbai.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaSeisanhinHanbai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaSeisanhinHanbai.Value = Nothing
        '
        'lblSonotaDenwaShiyoryo1
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSonotaDenwaShiyoryo1.Appearance = Appearance2
        Me.lblSonotaDenwaShiyoryo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaDenwaShiyoryo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaDenwaShiyoryo1.JustifyFull = True
        Me.lblSonotaDenwaShiyoryo1.Location = New System.Drawing.Point(29, 425)
        Me.lblSonotaDenwaShiyoryo1.Name = "lblSonotaDenwaShiyoryo1"
        Me.lblSonotaDenwaShiyoryo1.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaDenwaShiyoryo1.TabIndex = 2519
        Me.lblSonotaDenwaShiyoryo1.Text = "電話、電気、ガス、テレビ、"
        '
        'txtSonotaDenwaShiyoryo
        '
        Me.txtSonotaDenwaShiyoryo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaDenwaShiyoryo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaDenwaShiyoryo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaDenwaShiyoryo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaDenwaShiyoryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaDenwaShiyoryo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaDenwaShiyoryo.Location = New System.Drawing.Point(277, 430)
        Me.txtSonotaDenwaShiyoryo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaDenwaShiyoryo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaDenwaShiyoryo.Name = "txtSonotaDenwaShiyoryo"
        Me.txtSonotaDenwaShiyoryo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaDenwaShiyoryo.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaDenwaShiyoryo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaDenwaShiyoryo.TabIndex = 47
        Me.txtSonotaDenwaShiyoryo.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaDenwaShiyoryo.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaDenwaShiyoryo.Value = Nothing
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine58.Location = New System.Drawing.Point(25, 422)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine58.TabIndex = 2517
        Me.JalnorexLine58.TabStop = False
        '
        'lblSonotaRishi
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSonotaRishi.Appearance = Appearance3
        Me.lblSonotaRishi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaRishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaRishi.JustifyFull = True
        Me.lblSonotaRishi.Location = New System.Drawing.Point(29, 397)
        Me.lblSonotaRishi.Name = "lblSonotaRishi"
        Me.lblSonotaRishi.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaRishi.TabIndex = 2516
        Me.lblSonotaRishi.Text = "利子等及び配当等収入"
        '
        'txtSonotaRishi
        '
        Me.txtSonotaRishi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaRishi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaRishi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaRishi.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaRishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaRishi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaRishi.Location = New System.Drawing.Point(277, 395)
        Me.txtSonotaRishi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaRishi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaRishi.Name = "txtSonotaRishi"
        Me.txtSonotaRishi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaRishi.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaRishi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaRishi.TabIndex = 46
        Me.txtSonotaRishi.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaRishi.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaRishi.Value = Nothing
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(25, 387)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine61.TabIndex = 2514
        Me.JalnorexLine61.TabStop = False
        '
        'lblSonotaShokutaku
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblSonotaShokutaku.Appearance = Appearance4
        Me.lblSonotaShokutaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaShokutaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaShokutaku.JustifyFull = True
        Me.lblSonotaShokutaku.Location = New System.Drawing.Point(29, 362)
        Me.lblSonotaShokutaku.Name = "lblSonotaShokutaku"
        Me.lblSonotaShokutaku.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaShokutaku.TabIndex = 2513
        Me.lblSonotaShokutaku.Text = "嘱託収入"
        '
        'txtSonotaShokutaku
        '
        Me.txtSonotaShokutaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaShokutaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaShokutaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaShokutaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShokutaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaShokutaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaShokutaku.Location = New System.Drawing.Point(277, 360)
        Me.txtSonotaShokutaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaShokutaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaShokutaku.Name = "txtSonotaShokutaku"
        Me.txtSonotaShokutaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaShokutaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaShokutaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShokutaku.TabIndex = 45
        Me.txtSonotaShokutaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaShokutaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaShokutaku.Value = Nothing
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(25, 352)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine64.TabIndex = 2511
        Me.JalnorexLine64.TabStop = False
        '
        'lblSonotaJutakuGiko
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblSonotaJutakuGiko.Appearance = Appearance5
        Me.lblSonotaJutakuGiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaJutakuGiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaJutakuGiko.JustifyFull = True
        Me.lblSonotaJutakuGiko.Location = New System.Drawing.Point(29, 327)
        Me.lblSonotaJutakuGiko.Name = "lblSonotaJutakuGiko"
        Me.lblSonotaJutakuGiko.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaJutakuGiko.TabIndex = 2510
        Me.lblSonotaJutakuGiko.Text = "受託技工、検査料等収入"
        '
        'txtSonotaJutakuGiko
        '
        Me.txtSonotaJutakuGiko.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaJutakuGiko.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaJutakuGiko.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaJutakuGiko.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJutakuGiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaJutakuGiko.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaJutakuGiko.Location = New System.Drawing.Point(277, 325)
        Me.txtSonotaJutakuGiko.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaJutakuGiko.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaJutakuGiko.Name = "txtSonotaJutakuGiko"
        Me.txtSonotaJutakuGiko.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaJutakuGiko.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaJutakuGiko.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJutakuGiko.TabIndex = 44
        Me.txtSonotaJutakuGiko.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaJutakuGiko.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaJutakuGiko.Value = Nothing
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine60.Location = New System.Drawing.Point(25, 317)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine60.TabIndex = 2507
        Me.JalnorexLine60.TabStop = False
        '
        'lblSonotaKenkoShindanShomei
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSonotaKenkoShindanShomei.Appearance = Appearance6
        Me.lblSonotaKenkoShindanShomei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaKenkoShindanShomei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaKenkoShindanShomei.JustifyFull = True
        Me.lblSonotaKenkoShindanShomei.Location = New System.Drawing.Point(29, 292)
        Me.lblSonotaKenkoShindanShomei.Name = "lblSonotaKenkoShindanShomei"
        Me.lblSonotaKenkoShindanShomei.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaKenkoShindanShomei.TabIndex = 2506
        Me.lblSonotaKenkoShindanShomei.Text = "健康診断等証明収入"
        '
        'txtSonotaKenkoShindanShomei
        '
        Me.txtSonotaKenkoShindanShomei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaKenkoShindanShomei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaKenkoShindanShomei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKenkoShindanShomei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKenkoShindanShomei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKenkoShindanShomei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKenkoShindanShomei.Location = New System.Drawing.Point(277, 290)
        Me.txtSonotaKenkoShindanShomei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaKenkoShindanShomei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaKenkoShindanShomei.Name = "txtSonotaKenkoShindanShomei"
        Me.txtSonotaKenkoShindanShomei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaKenkoShindanShomei.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaKenkoShindanShomei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKenkoShindanShomei.TabIndex = 43
        Me.txtSonotaKenkoShindanShomei.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaKenkoShindanShomei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaKenkoShindanShomei.Value = Nothing
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(25, 282)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine62.TabIndex = 2503
        Me.JalnorexLine62.TabStop = False
        '
        'lblSonotaKanjaShokujidai
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSonotaKanjaShokujidai.Appearance = Appearance7
        Me.lblSonotaKanjaShokujidai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaKanjaShokujidai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaKanjaShokujidai.JustifyFull = True
        Me.lblSonotaKanjaShokujidai.Location = New System.Drawing.Point(29, 257)
        Me.lblSonotaKanjaShokujidai.Name = "lblSonotaKanjaShokujidai"
        Me.lblSonotaKanjaShokujidai.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaKanjaShokujidai.TabIndex = 2502
        Me.lblSonotaKanjaShokujidai.Text = "患者、付添人食事代収入"
        '
        'txtSonotaKanjaShokujidai
        '
        Me.txtSonotaKanjaShokujidai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaKanjaShokujidai.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaKanjaShokujidai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKanjaShokujidai.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKanjaShokujidai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKanjaShokujidai.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKanjaShokujidai.Location = New System.Drawing.Point(277, 255)
        Me.txtSonotaKanjaShokujidai.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaKanjaShokujidai.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaKanjaShokujidai.Name = "txtSonotaKanjaShokujidai"
        Me.txtSonotaKanjaShokujidai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaKanjaShokujidai.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaKanjaShokujidai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKanjaShokujidai.TabIndex = 42
        Me.txtSonotaKanjaShokujidai.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaKanjaShokujidai.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaKanjaShokujidai.Value = Nothing
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(25, 247)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine57.TabIndex = 2500
        Me.JalnorexLine57.TabStop = False
        '
        'lblSonotaJimuToriatsukaiTesuryo
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblSonotaJimuToriatsukaiTesuryo.Appearance = Appearance8
        Me.lblSonotaJimuToriatsukaiTesuryo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaJimuToriatsukaiTesuryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaJimuToriatsukaiTesuryo.JustifyFull = True
        Me.lblSonotaJimuToriatsukaiTesuryo.Location = New System.Drawing.Point(29, 222)
        Me.lblSonotaJimuToriatsukaiTesuryo.Name = "lblSonotaJimuToriatsukaiTesuryo"
        Me.lblSonotaJimuToriatsukaiTesuryo.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaJimuToriatsukaiTesuryo.TabIndex = 2499
        Me.lblSonotaJimuToriatsukaiTesuryo.Text = "事務取扱手数料等"
        '
        'txtSonotaJimuToriatsukaiTesuryo
        '
        Me.txtSonotaJimuToriatsukaiTesuryo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaJimuToriatsukaiTesuryo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonotaJimuToriatsukaiTesuryo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaJimuToriatsukaiTesuryo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJimuToriatsukaiTesuryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaJimuToriatsukaiTesuryo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaJimuToriatsukaiTesuryo.Location = New System.Drawing.Point(277, 220)
        Me.txtSonotaJimuToriatsukaiTesuryo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaJimuToriatsukaiTesuryo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaJimuToriatsukaiTesuryo.Name = "txtSonotaJimuToriatsukaiTesuryo"
        Me.txtSonotaJimuToriatsukaiTesuryo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonotaJimuToriatsukaiTesuryo.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaJimuToriatsukaiTesuryo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJimuToriatsukaiTesuryo.TabIndex = 41
        Me.txtSonotaJimuToriatsukaiTesuryo.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonotaJimuToriatsukaiTesuryo.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonotaJimuToriatsukaiTesuryo.Value = Nothing
    End Sub

End Class
