Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB10x08
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance345 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance305 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance306 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance303 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance328 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance302 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance329 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance330 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance283 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance324 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblSonkinKeihi2500Gaku2
        '
        Me.lblSonkinKeihi2500Gaku2.TabIndex = 2018
        Me.lblSonkinKeihi2500Gaku2.Text = "72"
        '
        'linSonkinKeihi2500Gaku
        '
        Me.linSonkinKeihi2500Gaku.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.linSonkinKeihi2500Gaku.Location = New System.Drawing.Point(540, 306)
        Me.linSonkinKeihi2500Gaku.Name = "linSonkinKeihi2500Gaku"
        Me.linSonkinKeihi2500Gaku.Size = New System.Drawing.Size(28, 1)
        Me.linSonkinKeihi2500Gaku.TabIndex = 2017
        Me.linSonkinKeihi2500Gaku.TabStop = False
        '
        'lblSonkinKeihi2500Gaku1
        '
        Appearance345.TextHAlignAsString = "Right"
        Appearance345.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihi2500Gaku1.Appearance = Appearance345
        Me.lblSonkinKeihi2500Gaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinKeihi2500Gaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihi2500Gaku1.Location = New System.Drawing.Point(409, 284)
        Me.lblSonkinKeihi2500Gaku1.Name = "lblSonkinKeihi2500Gaku1"
        Me.lblSonkinKeihi2500Gaku1.Size = New System.Drawing.Size(118, 46)
        Me.lblSonkinKeihi2500Gaku1.TabIndex = 1990
        Me.lblSonkinKeihi2500Gaku1.Text = "(7)　×"
        '
        'txtSonkinShunyuTotalGaku
        '
        Me.txtSonkinShunyuTotalGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinShunyuTotalGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinShunyuTotalGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonkinShunyuTotalGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonkinShunyuTotalGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinShunyuTotalGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSonkinShunyuTotalGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinShunyuTotalGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinShunyuTotalGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinShunyuTotalGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinShunyuTotalGaku.Location = New System.Drawing.Point(267, 485)
        Me.txtSonkinShunyuTotalGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinShunyuTotalGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinShunyuTotalGaku.Name = "txtSonkinShunyuTotalGaku"
        Me.txtSonkinShunyuTotalGaku.ReadOnly = True
        Me.txtSonkinShunyuTotalGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonkinShunyuTotalGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSonkinShunyuTotalGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinShunyuTotalGaku.TabIndex = 0
        Me.txtSonkinShunyuTotalGaku.TabStop = False
        Me.txtSonkinShunyuTotalGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonkinShunyuTotalGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonkinShunyuTotalGaku.Value = Nothing
        '
        'lblSonkinShunyuTotalGaku3
        '
        Appearance305.TextHAlignAsString = "Center"
        Appearance305.TextVAlignAsString = "Middle"
        Me.lblSonkinShunyuTotalGaku3.Appearance = Appearance305
        Me.lblSonkinShunyuTotalGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyuTotalGaku3.Location = New System.Drawing.Point(240, 473)
        Me.lblSonkinShunyuTotalGaku3.Name = "lblSonkinShunyuTotalGaku3"
        Me.lblSonkinShunyuTotalGaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblSonkinShunyuTotalGaku3.TabIndex = 1988
        Me.lblSonkinShunyuTotalGaku3.Text = "11"
        '
        'lblSonkinShunyuTotalGaku2
        '
        Appearance306.TextHAlignAsString = "Center"
        Appearance306.TextVAlignAsString = "Top"
        Me.lblSonkinShunyuTotalGaku2.Appearance = Appearance306
        Me.lblSonkinShunyuTotalGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinShunyuTotalGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyuTotalGaku2.JustifyPaddingLeft = 5
        Me.lblSonkinShunyuTotalGaku2.JustifyPaddingRight = 5
        Me.lblSonkinShunyuTotalGaku2.Location = New System.Drawing.Point(1, 496)
        Me.lblSonkinShunyuTotalGaku2.Name = "lblSonkinShunyuTotalGaku2"
        Me.lblSonkinShunyuTotalGaku2.Size = New System.Drawing.Size(238, 23)
        Me.lblSonkinShunyuTotalGaku2.TabIndex = 1987
        Me.lblSonkinShunyuTotalGaku2.Text = "(7)＋(8)＋(9)＋(10)"
        '
        'lblSonkinShunyuTotalGaku1
        '
        Appearance307.TextHAlignAsString = "Center"
        Appearance307.TextVAlignAsString = "Bottom"
        Me.lblSonkinShunyuTotalGaku1.Appearance = Appearance307
        Me.lblSonkinShunyuTotalGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinShunyuTotalGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyuTotalGaku1.Location = New System.Drawing.Point(1, 473)
        Me.lblSonkinShunyuTotalGaku1.Name = "lblSonkinShunyuTotalGaku1"
        Me.lblSonkinShunyuTotalGaku1.Size = New System.Drawing.Size(238, 23)
        Me.lblSonkinShunyuTotalGaku1.TabIndex = 1986
        Me.lblSonkinShunyuTotalGaku1.Text = "計　(2)"
        '
        'txtSonkinShunyu4000OverGaku
        '
        Me.txtSonkinShunyu4000OverGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinShunyu4000OverGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinShunyu4000OverGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonkinShunyu4000OverGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonkinShunyu4000OverGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinShunyu4000OverGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSonkinShunyu4000OverGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinShunyu4000OverGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinShunyu4000OverGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinShunyu4000OverGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinShunyu4000OverGaku.Location = New System.Drawing.Point(267, 438)
        Me.txtSonkinShunyu4000OverGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinShunyu4000OverGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinShunyu4000OverGaku.Name = "txtSonkinShunyu4000OverGaku"
        Me.txtSonkinShunyu4000OverGaku.ReadOnly = True
        Me.txtSonkinShunyu4000OverGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonkinShunyu4000OverGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSonkinShunyu4000OverGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinShunyu4000OverGaku.TabIndex = 0
        Me.txtSonkinShunyu4000OverGaku.TabStop = False
        Me.txtSonkinShunyu4000OverGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonkinShunyu4000OverGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonkinShunyu4000OverGaku.Value = Nothing
        '
        'lblSonkinShunyu4000OverGaku3
        '
        Appearance303.TextHAlignAsString = "Center"
        Appearance303.TextVAlignAsString = "Middle"
        Me.lblSonkinShunyu4000OverGaku3.Appearance = Appearance303
        Me.lblSonkinShunyu4000OverGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyu4000OverGaku3.Location = New System.Drawing.Point(240, 426)
        Me.lblSonkinShunyu4000OverGaku3.Name = "lblSonkinShunyu4000OverGaku3"
        Me.lblSonkinShunyu4000OverGaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblSonkinShunyu4000OverGaku3.TabIndex = 1984
        Me.lblSonkinShunyu4000OverGaku3.Text = "10"
        '
        'lblSonkinShunyu4000OverGaku2
        '
        Appearance304.TextHAlignAsString = "Left"
        Appearance304.TextVAlignAsString = "Top"
        Me.lblSonkinShunyu4000OverGaku2.Appearance = Appearance304
        Me.lblSonkinShunyu4000OverGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinShunyu4000OverGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyu4000OverGaku2.JustifyFull = True
        Me.lblSonkinShunyu4000OverGaku2.JustifyPaddingLeft = 5
        Me.lblSonkinShunyu4000OverGaku2.JustifyPaddingRight = 5
        Me.lblSonkinShunyu4000OverGaku2.Location = New System.Drawing.Point(1, 449)
        Me.lblSonkinShunyu4000OverGaku2.Name = "lblSonkinShunyu4000OverGaku2"
        Me.lblSonkinShunyu4000OverGaku2.Size = New System.Drawing.Size(45, 23)
        Me.lblSonkinShunyu4000OverGaku2.TabIndex = 1983
        Me.lblSonkinShunyu4000OverGaku2.Text = "金額"
        '
        'lblSonkinShunyu4000OverGaku1
        '
        Appearance328.TextHAlignAsString = "Center"
        Appearance328.TextVAlignAsString = "Bottom"
        Me.lblSonkinShunyu4000OverGaku1.Appearance = Appearance328
        Me.lblSonkinShunyu4000OverGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinShunyu4000OverGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyu4000OverGaku1.JustifyFull = True
        Me.lblSonkinShunyu4000OverGaku1.JustifyPaddingLeft = 5
        Me.lblSonkinShunyu4000OverGaku1.JustifyPaddingRight = 5
        Me.lblSonkinShunyu4000OverGaku1.Location = New System.Drawing.Point(1, 426)
        Me.lblSonkinShunyu4000OverGaku1.Name = "lblSonkinShunyu4000OverGaku1"
        Me.lblSonkinShunyu4000OverGaku1.Size = New System.Drawing.Size(238, 23)
        Me.lblSonkinShunyu4000OverGaku1.TabIndex = 1982
        Me.lblSonkinShunyu4000OverGaku1.Text = "4,000万円を超え5,000万円以下の"
        '
        'txtSonkinShunyu3000OverGaku
        '
        Me.txtSonkinShunyu3000OverGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinShunyu3000OverGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinShunyu3000OverGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonkinShunyu3000OverGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonkinShunyu3000OverGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinShunyu3000OverGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSonkinShunyu3000OverGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinShunyu3000OverGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinShunyu3000OverGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinShunyu3000OverGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinShunyu3000OverGaku.Location = New System.Drawing.Point(267, 391)
        Me.txtSonkinShunyu3000OverGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinShunyu3000OverGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinShunyu3000OverGaku.Name = "txtSonkinShunyu3000OverGaku"
        Me.txtSonkinShunyu3000OverGaku.ReadOnly = True
        Me.txtSonkinShunyu3000OverGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonkinShunyu3000OverGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSonkinShunyu3000OverGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinShunyu3000OverGaku.TabIndex = 0
        Me.txtSonkinShunyu3000OverGaku.TabStop = False
        Me.txtSonkinShunyu3000OverGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonkinShunyu3000OverGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonkinShunyu3000OverGaku.Value = Nothing
        '
        'lblSonkinShunyu3000OverGaku3
        '
        Appearance301.TextHAlignAsString = "Center"
        Appearance301.TextVAlignAsString = "Middle"
        Me.lblSonkinShunyu3000OverGaku3.Appearance = Appearance301
        Me.lblSonkinShunyu3000OverGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyu3000OverGaku3.Location = New System.Drawing.Point(240, 379)
        Me.lblSonkinShunyu3000OverGaku3.Name = "lblSonkinShunyu3000OverGaku3"
        Me.lblSonkinShunyu3000OverGaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblSonkinShunyu3000OverGaku3.TabIndex = 1980
        Me.lblSonkinShunyu3000OverGaku3.Text = "9"
        '
        'lblSonkinShunyu3000OverGaku2
        '
        Appearance302.TextHAlignAsString = "Left"
        Appearance302.TextVAlignAsString = "Top"
        Me.lblSonkinShunyu3000OverGaku2.Appearance = Appearance302
        Me.lblSonkinShunyu3000OverGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinShunyu3000OverGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyu3000OverGaku2.JustifyFull = True
        Me.lblSonkinShunyu3000OverGaku2.JustifyPaddingLeft = 5
        Me.lblSonkinShunyu3000OverGaku2.JustifyPaddingRight = 5
        Me.lblSonkinShunyu3000OverGaku2.Location = New System.Drawing.Point(1, 402)
        Me.lblSonkinShunyu3000OverGaku2.Name = "lblSonkinShunyu3000OverGaku2"
        Me.lblSonkinShunyu3000OverGaku2.Size = New System.Drawing.Size(45, 23)
        Me.lblSonkinShunyu3000OverGaku2.TabIndex = 1979
        Me.lblSonkinShunyu3000OverGaku2.Text = "金額"
        '
        'lblSonkinShunyu3000OverGaku1
        '
        Appearance329.TextHAlignAsString = "Center"
        Appearance329.TextVAlignAsString = "Bottom"
        Me.lblSonkinShunyu3000OverGaku1.Appearance = Appearance329
        Me.lblSonkinShunyu3000OverGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinShunyu3000OverGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyu3000OverGaku1.JustifyFull = True
        Me.lblSonkinShunyu3000OverGaku1.JustifyPaddingLeft = 5
        Me.lblSonkinShunyu3000OverGaku1.JustifyPaddingRight = 5
        Me.lblSonkinShunyu3000OverGaku1.Location = New System.Drawing.Point(1, 379)
        Me.lblSonkinShunyu3000OverGaku1.Name = "lblSonkinShunyu3000OverGaku1"
        Me.lblSonkinShunyu3000OverGaku1.Size = New System.Drawing.Size(238, 23)
        Me.lblSonkinShunyu3000OverGaku1.TabIndex = 1978
        Me.lblSonkinShunyu3000OverGaku1.Text = "3,000万円を超え4,000万円以下の"
        '
        'txtSonkinShunyu2500OverGaku
        '
        Me.txtSonkinShunyu2500OverGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinShunyu2500OverGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinShunyu2500OverGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonkinShunyu2500OverGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonkinShunyu2500OverGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinShunyu2500OverGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSonkinShunyu2500OverGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinShunyu2500OverGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinShunyu2500OverGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinShunyu2500OverGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinShunyu2500OverGaku.Location = New System.Drawing.Point(267, 344)
        Me.txtSonkinShunyu2500OverGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinShunyu2500OverGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinShunyu2500OverGaku.Name = "txtSonkinShunyu2500OverGaku"
        Me.txtSonkinShunyu2500OverGaku.ReadOnly = True
        Me.txtSonkinShunyu2500OverGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonkinShunyu2500OverGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSonkinShunyu2500OverGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinShunyu2500OverGaku.TabIndex = 0
        Me.txtSonkinShunyu2500OverGaku.TabStop = False
        Me.txtSonkinShunyu2500OverGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonkinShunyu2500OverGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonkinShunyu2500OverGaku.Value = Nothing
        '
        'lblSonkinShunyu2500OverGaku3
        '
        Appearance299.TextHAlignAsString = "Center"
        Appearance299.TextVAlignAsString = "Middle"
        Me.lblSonkinShunyu2500OverGaku3.Appearance = Appearance299
        Me.lblSonkinShunyu2500OverGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyu2500OverGaku3.Location = New System.Drawing.Point(240, 332)
        Me.lblSonkinShunyu2500OverGaku3.Name = "lblSonkinShunyu2500OverGaku3"
        Me.lblSonkinShunyu2500OverGaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblSonkinShunyu2500OverGaku3.TabIndex = 1976
        Me.lblSonkinShunyu2500OverGaku3.Text = "8"
        '
        'lblSonkinShunyu2500OverGaku2
        '
        Appearance300.TextHAlignAsString = "Left"
        Appearance300.TextVAlignAsString = "Top"
        Me.lblSonkinShunyu2500OverGaku2.Appearance = Appearance300
        Me.lblSonkinShunyu2500OverGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinShunyu2500OverGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyu2500OverGaku2.JustifyFull = True
        Me.lblSonkinShunyu2500OverGaku2.JustifyPaddingLeft = 5
        Me.lblSonkinShunyu2500OverGaku2.JustifyPaddingRight = 5
        Me.lblSonkinShunyu2500OverGaku2.Location = New System.Drawing.Point(1, 355)
        Me.lblSonkinShunyu2500OverGaku2.Name = "lblSonkinShunyu2500OverGaku2"
        Me.lblSonkinShunyu2500OverGaku2.Size = New System.Drawing.Size(45, 23)
        Me.lblSonkinShunyu2500OverGaku2.TabIndex = 1975
        Me.lblSonkinShunyu2500OverGaku2.Text = "金額"
        '
        'lblSonkinShunyu2500OverGaku1
        '
        Appearance330.TextHAlignAsString = "Center"
        Appearance330.TextVAlignAsString = "Bottom"
        Me.lblSonkinShunyu2500OverGaku1.Appearance = Appearance330
        Me.lblSonkinShunyu2500OverGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinShunyu2500OverGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyu2500OverGaku1.JustifyFull = True
        Me.lblSonkinShunyu2500OverGaku1.JustifyPaddingLeft = 5
        Me.lblSonkinShunyu2500OverGaku1.JustifyPaddingRight = 5
        Me.lblSonkinShunyu2500OverGaku1.Location = New System.Drawing.Point(1, 332)
        Me.lblSonkinShunyu2500OverGaku1.Name = "lblSonkinShunyu2500OverGaku1"
        Me.lblSonkinShunyu2500OverGaku1.Size = New System.Drawing.Size(238, 23)
        Me.lblSonkinShunyu2500OverGaku1.TabIndex = 1974
        Me.lblSonkinShunyu2500OverGaku1.Text = "2,500万円を超え3,000万円以下の"
        '
        'lblYen3
        '
        Appearance296.TextHAlignAsString = "Center"
        Appearance296.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance296
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(390, 285)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(18, 15)
        Me.lblYen3.TabIndex = 1973
        Me.lblYen3.Text = "円"
        '
        'txtSonkinShunyu2500Gaku
        '
        Me.txtSonkinShunyu2500Gaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinShunyu2500Gaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinShunyu2500Gaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSonkinShunyu2500Gaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSonkinShunyu2500Gaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonkinShunyu2500Gaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSonkinShunyu2500Gaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinShunyu2500Gaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinShunyu2500Gaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinShunyu2500Gaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSonkinShunyu2500Gaku.Location = New System.Drawing.Point(267, 300)
        Me.txtSonkinShunyu2500Gaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinShunyu2500Gaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinShunyu2500Gaku.Name = "txtSonkinShunyu2500Gaku"
        Me.txtSonkinShunyu2500Gaku.ReadOnly = True
        Me.txtSonkinShunyu2500Gaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonkinShunyu2500Gaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSonkinShunyu2500Gaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinShunyu2500Gaku.TabIndex = 0
        Me.txtSonkinShunyu2500Gaku.TabStop = False
        Me.txtSonkinShunyu2500Gaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSonkinShunyu2500Gaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSonkinShunyu2500Gaku.Value = Nothing
        '
        'lblSonkinShunyu2500Gaku2
        '
        Appearance297.TextHAlignAsString = "Center"
        Appearance297.TextVAlignAsString = "Middle"
        Me.lblSonkinShunyu2500Gaku2.Appearance = Appearance297
        Me.lblSonkinShunyu2500Gaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyu2500Gaku2.Location = New System.Drawing.Point(240, 284)
        Me.lblSonkinShunyu2500Gaku2.Name = "lblSonkinShunyu2500Gaku2"
        Me.lblSonkinShunyu2500Gaku2.Size = New System.Drawing.Size(22, 46)
        Me.lblSonkinShunyu2500Gaku2.TabIndex = 1971
        Me.lblSonkinShunyu2500Gaku2.Text = "7"
        '
        'lblSonkinShunyu2500Gaku1
        '
        Appearance298.TextHAlignAsString = "Center"
        Appearance298.TextVAlignAsString = "Middle"
        Me.lblSonkinShunyu2500Gaku1.Appearance = Appearance298
        Me.lblSonkinShunyu2500Gaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinShunyu2500Gaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyu2500Gaku1.JustifyFull = True
        Me.lblSonkinShunyu2500Gaku1.JustifyPaddingLeft = 5
        Me.lblSonkinShunyu2500Gaku1.JustifyPaddingRight = 5
        Me.lblSonkinShunyu2500Gaku1.Location = New System.Drawing.Point(1, 284)
        Me.lblSonkinShunyu2500Gaku1.Name = "lblSonkinShunyu2500Gaku1"
        Me.lblSonkinShunyu2500Gaku1.Size = New System.Drawing.Size(238, 46)
        Me.lblSonkinShunyu2500Gaku1.TabIndex = 1970
        Me.lblSonkinShunyu2500Gaku1.Text = "2,500万円以下の金額"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 519)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(815, 2)
        Me.JalnorexLine21.TabIndex = 1969
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 472)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine20.TabIndex = 1968
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine19.Location = New System.Drawing.Point(0, 425)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine19.TabIndex = 1967
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 378)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine17.TabIndex = 1966
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 331)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine16.TabIndex = 1965
        Me.JalnorexLine16.TabStop = False
        '
        'lblSonkinKeihiGaku
        '
        Appearance283.TextHAlignAsString = "Center"
        Appearance283.TextVAlignAsString = "Middle"
        Me.lblSonkinKeihiGaku.Appearance = Appearance283
        Me.lblSonkinKeihiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinKeihiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinKeihiGaku.JustifyFull = True
        Me.lblSonkinKeihiGaku.JustifyPaddingLeft = 65
        Me.lblSonkinKeihiGaku.JustifyPaddingRight = 65
        Me.lblSonkinKeihiGaku.Location = New System.Drawing.Point(409, 237)
        Me.lblSonkinKeihiGaku.Name = "lblSonkinKeihiGaku"
        Me.lblSonkinKeihiGaku.Size = New System.Drawing.Size(406, 46)
        Me.lblSonkinKeihiGaku.TabIndex = 1963
        Me.lblSonkinKeihiGaku.Text = "法定経費率による経費の額"
        '
        'lblSonkinShunyuGaku
        '
        Appearance324.TextHAlignAsString = "Center"
        Appearance324.TextVAlignAsString = "Middle"
        Me.lblSonkinShunyuGaku.Appearance = Appearance324
        Me.lblSonkinShunyuGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonkinShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinShunyuGaku.JustifyFull = True
        Me.lblSonkinShunyuGaku.JustifyPaddingLeft = 75
        Me.lblSonkinShunyuGaku.JustifyPaddingRight = 75
        Me.lblSonkinShunyuGaku.Location = New System.Drawing.Point(1, 237)
        Me.lblSonkinShunyuGaku.Name = "lblSonkinShunyuGaku"
        Me.lblSonkinShunyuGaku.Size = New System.Drawing.Size(407, 46)
        Me.lblSonkinShunyuGaku.TabIndex = 1962
        Me.lblSonkinShunyuGaku.Text = "社会保険診療報酬に係る収入金額"
        '
        'txtShahoSonkinGaku
        '
        Me.txtShahoSonkinGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShahoSonkinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShahoSonkinGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShahoSonkinGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShahoSonkinGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShahoSonkinGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShahoSonkinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShahoSonkinGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShahoSonkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShahoSonkinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShahoSonkinGaku.Location = New System.Drawing.Point(674, 155)
        Me.txtShahoSonkinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShahoSonkinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShahoSonkinGaku.Name = "txtShahoSonkinGaku"
        Me.txtShahoSonkinGaku.ReadOnly = True
    End Sub

End Class
End Namespace
