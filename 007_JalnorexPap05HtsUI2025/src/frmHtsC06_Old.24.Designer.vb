Partial Class frmHtsC06_Old
    Inherits Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKingaku01a
        '
        Me.txtKingaku01a.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku01a.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku01a.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku01a.Location = New System.Drawing.Point(712, 383)
        Me.txtKingaku01a.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku01a.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku01a.Name = "txtKingaku01a"
        Me.txtKingaku01a.ReadOnly = True
        Me.txtKingaku01a.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku01a.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku01a.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku01a.TabIndex = 22
        Me.txtKingaku01a.TabStop = False
        Me.txtKingaku01a.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKingaku01a.Value = Nothing
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDot
        Me.JalnorexLine50.Location = New System.Drawing.Point(680, 376)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 896)
        Me.JalnorexLine50.TabIndex = 1739
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDot
        Me.JalnorexLine49.Location = New System.Drawing.Point(708, 376)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 1193)
        Me.JalnorexLine49.TabIndex = 1738
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine47.Location = New System.Drawing.Point(20, 433)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(805, 1)
        Me.JalnorexLine47.TabIndex = 1736
        Me.JalnorexLine47.TabStop = False
        '
        'txtKazeiKin33
        '
        Me.txtKazeiKin33.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin33.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiKin33.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiKin33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin33.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin33.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin33.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin33.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin33.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin33.Location = New System.Drawing.Point(188, 407)
        Me.txtKazeiKin33.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiKin33.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin33.Name = "txtKazeiKin33"
        Me.txtKazeiKin33.ReadOnly = True
        Me.txtKazeiKin33.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiKin33.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin33.TabIndex = 61
        Me.txtKazeiKin33.TabStop = False
        Me.txtKazeiKin33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiKin33.Value = Nothing
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDot
        Me.JalnorexLine46.Location = New System.Drawing.Point(20, 401)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 384)
        Me.JalnorexLine46.TabIndex = 1734
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDot
        Me.JalnorexLine45.Location = New System.Drawing.Point(156, 401)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 384)
        Me.JalnorexLine45.TabIndex = 1733
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDot
        Me.JalnorexLine44.Location = New System.Drawing.Point(184, 375)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 410)
        Me.JalnorexLine44.TabIndex = 1732
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDot
        Me.JalnorexLine43.Location = New System.Drawing.Point(300, 375)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 410)
        Me.JalnorexLine43.TabIndex = 1731
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDot
        Me.JalnorexLine42.Location = New System.Drawing.Point(388, 375)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 1291)
        Me.JalnorexLine42.TabIndex = 1730
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.HorizontalLine
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, 401)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine41.TabIndex = 1729
        Me.JalnorexLine41.TabStop = False
        '
        'lblKingaku01
        '
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblKingaku01.Appearance = Appearance84
        Me.lblKingaku01.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku01.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku01.Location = New System.Drawing.Point(512, 381)
        Me.lblKingaku01.Name = "lblKingaku01"
        Me.lblKingaku01.Size = New System.Drawing.Size(168, 50)
        Me.lblKingaku01.TabIndex = 1728
        Me.lblKingaku01.Text = "(使途秘匿金税額等)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "法人税法の規定によって" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算した法人税額"
        '
        'lblShotokuZei
        '
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblShotokuZei.Appearance = Appearance85
        Me.lblShotokuZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZei.Location = New System.Drawing.Point(3, 405)
        Me.lblShotokuZei.Name = "lblShotokuZei"
        Me.lblShotokuZei.Size = New System.Drawing.Size(16, 186)
        Me.lblShotokuZei.TabIndex = 1724
        Me.lblShotokuZei.Text = "所得割"
        '
        'lblKingaku33
        '
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblKingaku33.Appearance = Appearance86
        Me.lblKingaku33.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku33.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku33.JustifyFull = True
        Me.lblKingaku33.Location = New System.Drawing.Point(24, 405)
        Me.lblKingaku33.Name = "lblKingaku33"
        Me.lblKingaku33.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku33.TabIndex = 1723
        Me.lblKingaku33.Text = "所得金額総額"
        '
        'lblPct34
        '
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblPct34.Appearance = Appearance87
        Me.lblPct34.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct34.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct34.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct34.Location = New System.Drawing.Point(360, 441)
        Me.lblPct34.Name = "lblPct34"
        Me.lblPct34.Size = New System.Drawing.Size(28, 18)
        Me.lblPct34.TabIndex = 1722
        Me.lblPct34.Text = "/100"
        '
        'lblZeigaku
        '
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblZeigaku.Appearance = Appearance88
        Me.lblZeigaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeigaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigaku.JustifyFull = True
        Me.lblZeigaku.Location = New System.Drawing.Point(388, 381)
        Me.lblZeigaku.Name = "lblZeigaku"
        Me.lblZeigaku.Size = New System.Drawing.Size(116, 20)
        Me.lblZeigaku.TabIndex = 1720
        Me.lblZeigaku.Text = "　税額　"
        '
        'lblZeiritsu
        '
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblZeiritsu.Appearance = Appearance89
        Me.lblZeiritsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsu.Location = New System.Drawing.Point(304, 381)
        Me.lblZeiritsu.Name = "lblZeiritsu"
        Me.lblZeiritsu.Size = New System.Drawing.Size(84, 20)
        Me.lblZeiritsu.TabIndex = 1719
        Me.lblZeiritsu.Text = "税率( /100)"
        '
        'lblKazeiHyojun
        '
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojun.Appearance = Appearance90
        Me.lblKazeiHyojun.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiHyojun.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojun.JustifyFull = True
        Me.lblKazeiHyojun.Location = New System.Drawing.Point(184, 381)
        Me.lblKazeiHyojun.Name = "lblKazeiHyojun"
        Me.lblKazeiHyojun.Size = New System.Drawing.Size(116, 20)
        Me.lblKazeiHyojun.TabIndex = 1718
        Me.lblKazeiHyojun.Text = "　課税標準　"
        '
        'lblTekiyo
        '
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = Appearance91
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTekiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.JustifyFull = True
        Me.lblTekiyo.Location = New System.Drawing.Point(4, 381)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(176, 20)
        Me.lblTekiyo.TabIndex = 1717
        Me.lblTekiyo.Text = "　　摘要　　"
        '
        'txtZeigaku34
        '
        Me.txtZeigaku34.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku34.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku34.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeigaku34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigaku34.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigaku34.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigaku34.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku34.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigaku34.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZeigaku34.Location = New System.Drawing.Point(392, 439)
        Me.txtZeigaku34.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku34.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku34.Name = "txtZeigaku34"
        Me.txtZeigaku34.ReadOnly = True
        Me.txtZeigaku34.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku34.Size = New System.Drawing.Size(108, 20)
        Me.txtZeigaku34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku34.TabIndex = 64
        Me.txtZeigaku34.TabStop = False
        Me.txtZeigaku34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZeigaku34.Value = Nothing
        '
        'txtKazeiKin34
        '
        Me.txtKazeiKin34.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin34.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiKin34.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiKin34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin34.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin34.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin34.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin34.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin34.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin34.Location = New System.Drawing.Point(188, 439)
        Me.txtKazeiKin34.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiKin34.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin34.Name = "txtKazeiKin34"
        Me.txtKazeiKin34.ReadOnly = True
        Me.txtKazeiKin34.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiKin34.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin34.TabIndex = 62
        Me.txtKazeiKin34.TabStop = False
        Me.txtKazeiKin34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiKin34.Value = Nothing
        '
        'txtZeiritsu34
        '
        Me.txtZeiritsu34.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeiritsu34.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu34.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeiritsu34.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu34.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu34.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu34.Location = New System.Drawing.Point(304, 439)
        Me.txtZeiritsu34.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtZeiritsu34.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu34.Name = "txtZeiritsu34"
        Me.txtZeiritsu34.ReadOnly = True
        Me.txtZeiritsu34.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeiritsu34.Size = New System.Drawing.Size(56, 20)
        Me.txtZeiritsu34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu34.TabIndex = 37
        Me.txtZeiritsu34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZeiritsu34.Value = Nothing
        '
        'lblFrom
        '
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblFrom.Appearance = Appearance92
        Me.lblFrom.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblFrom.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrom.Location = New System.Drawing.Point(192, 337)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(32, 26)
        Me.lblFrom.TabIndex = 1709
        Me.lblFrom.Text = "から"
        '
        'lblTo
        '
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblTo.Appearance = Appearance93
        Me.lblTo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblTo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTo.Location = New System.Drawing.Point(344, 337)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(44, 26)
        Me.lblTo.TabIndex = 1708
        Me.lblTo.Text = "までの"
        '
        'lblConj1
        '
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblConj1.Appearance = Appearance94
        Me.lblConj1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblConj1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblConj1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConj1.Location = New System.Drawing.Point(468, 337)
        Me.lblConj1.Name = "lblConj1"
        Me.lblConj1.Size = New System.Drawing.Size(12, 26)
        Me.lblConj1.TabIndex = 1707
        Me.lblConj1.Text = "の"
        '
        'lblConj2
        '
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblConj2.Appearance = Appearance95
        Me.lblConj2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblConj2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblConj2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConj2.Location = New System.Drawing.Point(566, 337)
        Me.lblConj2.Name = "lblConj2"
        Me.lblConj2.Size = New System.Drawing.Size(12, 26)
        Me.lblConj2.TabIndex = 1706
        Me.lblConj2.Text = "の"
        '
        'lblJigyoNendo
        '
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo.Appearance = Appearance96
        Me.lblJigyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoNendo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblJigyoNendo.JustifyFull = True
        Me.lblJigyoNendo.Location = New System.Drawing.Point(387, 337)
        Me.lblJigyoNendo.Name = "lblJigyoNendo"
        Me.lblJigyoNendo.Size = New System.Drawing.Size(80, 26)
        Me.lblJigyoNendo.TabIndex = 1705
        Me.lblJigyoNendo.Text = "事業年度分"
        '
        'lblJigyoZei
        '
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblJigyoZei.Appearance = Appearance97
        Me.lblJigyoZei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZei.Location = New System.Drawing.Point(482, 329)
        Me.lblJigyoZei.Name = "lblJigyoZei"
        Me.lblJigyoZei.Size = New System.Drawing.Size(82, 45)
        Me.lblJigyoZei.TabIndex = 1704
        Me.lblJigyoZei.Text = "道 府 県 民 税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事  　業　  税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "特別法人事業税"
        '
        'txtShinkoku
        '
        Me.txtShinkoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkoku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkoku.Location = New System.Drawing.Point(594, 337)
        Me.txtShinkoku.MaxLength = 8
        Me.txtShinkoku.Name = "txtShinkoku"
        Me.txtShinkoku.ReadOnly = True
        Me.txtShinkoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShinkoku.Size = New System.Drawing.Size(64, 20)
        Me.txtShinkoku.TabIndex = 21
        Me.txtShinkoku.TabStop = False
        Me.txtShinkoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblShinkoku
        '
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblShinkoku.Appearance = Appearance98
        Me.lblShinkoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblShinkoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkoku.Location = New System.Drawing.Point(650, 337)
        Me.lblShinkoku.Name = "lblShinkoku"
        Me.lblShinkoku.Size = New System.Drawing.Size(56, 24)
        Me.lblShinkoku.TabIndex = 1701
        Me.lblShinkoku.Text = "申告書"
        '
        'txtJigyoNendoTo
        '
        Me.txtJigyoNendoTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtJigyoNendoTo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTo.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtJigyoNendoTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtJigyoNendoTo.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtJigyoNendoTo.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtJigyoNendoTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(224, 339)
        Me.txtJigyoNendoTo.Name = "txtJigyoNendoTo"
        Me.txtJigyoNendoTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtJigyoNendoTo.ReadOnly = True
        Me.txtJigyoNendoTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoNendoTo.Size = New System.Drawing.Size(120, 20)
        Me.txtJigyoNendoTo.TabIndex = 20
        Me.txtJigyoNendoTo.TabStop = False
        Me.txtJigyoNendoTo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoNendoTo.Value = Nothing
        '
        'txtJigyoNendoFr
        '
        Me.txtJigyoNendoFr.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoFr.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtJigyoNendoFr.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoFr.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtJigyoNendoFr.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtJigyoNendoFr.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtJigyoNendoFr.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtJigyoNendoFr.DropDownCalendar.UseHeaderFormat = True
        Me.txtJigyoNendoFr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFr.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtJigyoNendoFr.Location = New System.Drawing.Point(72, 339)
        Me.txtJigyoNendoFr.Name = "txtJigyoNendoFr"
        Me.txtJigyoNendoFr.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtJigyoNendoFr.ReadOnly = True
        Me.txtJigyoNendoFr.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoNendoFr.Size = New System.Drawing.Size(120, 20)
        Me.txtJigyoNendoFr.TabIndex = 19
        Me.txtJigyoNendoFr.TabStop = False
        Me.txtJigyoNendoFr.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoNendoFr.Value = Nothing
        '
        'txtHeadKeiriName
        '
        Me.txtHeadKeiriName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKeiriName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKeiriName.HighlightText = True
        Me.txtHeadKeiriName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadKeiriName.Location = New System.Drawing.Point(311, 300)
        Me.txtHeadKeiriName.MaxLength = 30
        Me.txtHeadKeiriName.Name = "txtHeadKeiriName"
        Me.txtHeadKeiriName.ReadOnly = True
        Me.txtHeadKeiriName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadKeiriName.Size = New System.Drawing.Size(186, 20)
        Me.txtHeadKeiriName.TabIndex = 17
        Me.txtHeadKeiriName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Relationship
        Me.JalnorexLine6.Location = New System.Drawing.Point(242, 271)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(66, 55)
        Me.JalnorexLine6.TabIndex = 1696
        Me.JalnorexLine6.TabStop = False
        '
        'txtHeadDaiName
        '
        Me.txtHeadDaiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadDaiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadDaiName.HighlightText = True
    End Sub

End Class
