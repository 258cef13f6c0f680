Partial Class frmHtsB03x01f
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャはデザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtTsumitateShihonkinRate
        '
        Me.txtTsumitateShihonkinRate.Size = New System.Drawing.Size(64, 21)
        Me.txtTsumitateShihonkinRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTsumitateShihonkinRate.TabIndex = 1
        Me.txtTsumitateShihonkinRate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsumitateShihonkinRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsumitateShihonkinRate.Value = Nothing
        '
        'lblTsumitateShihonkinPercentGaku1
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblTsumitateShihonkinPercentGaku1.Appearance = Appearance20
        Me.lblTsumitateShihonkinPercentGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateShihonkinPercentGaku1.JustifyFull = True
        Me.lblTsumitateShihonkinPercentGaku1.JustifyPaddingLeft = 5
        Me.lblTsumitateShihonkinPercentGaku1.JustifyPaddingRight = 5
        Me.lblTsumitateShihonkinPercentGaku1.Location = New System.Drawing.Point(25, 50)
        Me.lblTsumitateShihonkinPercentGaku1.Name = "lblTsumitateShihonkinPercentGaku1"
        Me.lblTsumitateShihonkinPercentGaku1.Size = New System.Drawing.Size(199, 28)
        Me.lblTsumitateShihonkinPercentGaku1.TabIndex = 571
        Me.lblTsumitateShihonkinPercentGaku1.Text = "同上の　　　　　　　　　　　　％相当額"
        '
        'lblTsumitateShihonkin1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTsumitateShihonkin1.Appearance = Appearance6
        Me.lblTsumitateShihonkin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateShihonkin1.JustifyFull = True
        Me.lblTsumitateShihonkin1.JustifyPaddingLeft = 5
        Me.lblTsumitateShihonkin1.JustifyPaddingRight = 5
        Me.lblTsumitateShihonkin1.Location = New System.Drawing.Point(25, 5)
        Me.lblTsumitateShihonkin1.Name = "lblTsumitateShihonkin1"
        Me.lblTsumitateShihonkin1.Size = New System.Drawing.Size(199, 40)
        Me.lblTsumitateShihonkin1.TabIndex = 570
        Me.lblTsumitateShihonkin1.Text = "期末資本金の額又は出資金の額"
        '
        'lblTsumitateKijunGaku1
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblTsumitateKijunGaku1.Appearance = Appearance19
        Me.lblTsumitateKijunGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKijunGaku1.JustifyFull = True
        Me.lblTsumitateKijunGaku1.Location = New System.Drawing.Point(25, 241)
        Me.lblTsumitateKijunGaku1.Name = "lblTsumitateKijunGaku1"
        Me.lblTsumitateKijunGaku1.Size = New System.Drawing.Size(199, 15)
        Me.lblTsumitateKijunGaku1.TabIndex = 564
        Me.lblTsumitateKijunGaku1.Text = "積立金基準額"
        '
        'txtTsumitateKijunGaku
        '
        Me.txtTsumitateKijunGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTsumitateKijunGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsumitateKijunGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTsumitateKijunGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTsumitateKijunGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTsumitateKijunGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTsumitateKijunGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTsumitateKijunGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTsumitateKijunGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsumitateKijunGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTsumitateKijunGaku.Location = New System.Drawing.Point(250, 247)
        Me.txtTsumitateKijunGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTsumitateKijunGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTsumitateKijunGaku.Name = "txtTsumitateKijunGaku"
        Me.txtTsumitateKijunGaku.ReadOnly = True
        Me.txtTsumitateKijunGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTsumitateKijunGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTsumitateKijunGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTsumitateKijunGaku.TabIndex = 7
        Me.txtTsumitateKijunGaku.TabStop = False
        Me.txtTsumitateKijunGaku.Value = Nothing
        '
        'lblTsumitateKijunGaku2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Top"
        Me.lblTsumitateKijunGaku2.Appearance = Appearance4
        Me.lblTsumitateKijunGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKijunGaku2.JustifyFull = True
        Me.lblTsumitateKijunGaku2.JustifyPaddingLeft = 60
        Me.lblTsumitateKijunGaku2.JustifyPaddingRight = 60
        Me.lblTsumitateKijunGaku2.Location = New System.Drawing.Point(25, 259)
        Me.lblTsumitateKijunGaku2.Name = "lblTsumitateKijunGaku2"
        Me.lblTsumitateKijunGaku2.Size = New System.Drawing.Size(199, 15)
        Me.lblTsumitateKijunGaku2.TabIndex = 565
        Me.lblTsumitateKijunGaku2.Text = "(2) - (6)"
        '
        'txtTsumitateKimatsu
        '
        Me.txtTsumitateKimatsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTsumitateKimatsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsumitateKimatsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTsumitateKimatsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTsumitateKimatsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTsumitateKimatsu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTsumitateKimatsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTsumitateKimatsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTsumitateKimatsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsumitateKimatsu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTsumitateKimatsu.Location = New System.Drawing.Point(250, 209)
        Me.txtTsumitateKimatsu.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtTsumitateKimatsu.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtTsumitateKimatsu.Name = "txtTsumitateKimatsu"
        Me.txtTsumitateKimatsu.ReadOnly = True
        Me.txtTsumitateKimatsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTsumitateKimatsu.Size = New System.Drawing.Size(137, 21)
        Me.txtTsumitateKimatsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTsumitateKimatsu.TabIndex = 6
        Me.txtTsumitateKimatsu.TabStop = False
        Me.txtTsumitateKimatsu.Value = Nothing
        '
        'lblTsumitateKimatsu2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Top"
        Me.lblTsumitateKimatsu2.Appearance = Appearance7
        Me.lblTsumitateKimatsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKimatsu2.JustifyFull = True
        Me.lblTsumitateKimatsu2.JustifyPaddingLeft = 40
        Me.lblTsumitateKimatsu2.JustifyPaddingRight = 40
        Me.lblTsumitateKimatsu2.Location = New System.Drawing.Point(25, 221)
        Me.lblTsumitateKimatsu2.Name = "lblTsumitateKimatsu2"
        Me.lblTsumitateKimatsu2.Size = New System.Drawing.Size(199, 15)
        Me.lblTsumitateKimatsu2.TabIndex = 562
        Me.lblTsumitateKimatsu2.Text = "(3) + (4) - (5)"
        '
        'lblTsumitateKimatsu1
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Bottom"
        Me.lblTsumitateKimatsu1.Appearance = Appearance23
        Me.lblTsumitateKimatsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKimatsu1.JustifyFull = True
        Me.lblTsumitateKimatsu1.JustifyPaddingLeft = 5
        Me.lblTsumitateKimatsu1.JustifyPaddingRight = 5
        Me.lblTsumitateKimatsu1.Location = New System.Drawing.Point(25, 202)
        Me.lblTsumitateKimatsu1.Name = "lblTsumitateKimatsu1"
        Me.lblTsumitateKimatsu1.Size = New System.Drawing.Size(199, 16)
        Me.lblTsumitateKimatsu1.TabIndex = 561
        Me.lblTsumitateKimatsu1.Text = "期末利益積立金額"
        '
        'txtTsumitateKichuGensho
        '
        Me.txtTsumitateKichuGensho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsumitateKichuGensho.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTsumitateKichuGensho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTsumitateKichuGensho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTsumitateKichuGensho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsumitateKichuGensho.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTsumitateKichuGensho.Location = New System.Drawing.Point(250, 169)
        Me.txtTsumitateKichuGensho.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTsumitateKichuGensho.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTsumitateKichuGensho.Name = "txtTsumitateKichuGensho"
        Me.txtTsumitateKichuGensho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTsumitateKichuGensho.Size = New System.Drawing.Size(137, 21)
        Me.txtTsumitateKichuGensho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTsumitateKichuGensho.TabIndex = 3
        Me.txtTsumitateKichuGensho.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsumitateKichuGensho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsumitateKichuGensho.Value = Nothing
        '
        'txtTsumitateKichuZoka
        '
        Me.txtTsumitateKichuZoka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsumitateKichuZoka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTsumitateKichuZoka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTsumitateKichuZoka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTsumitateKichuZoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsumitateKichuZoka.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTsumitateKichuZoka.Location = New System.Drawing.Point(250, 131)
        Me.txtTsumitateKichuZoka.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTsumitateKichuZoka.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTsumitateKichuZoka.Name = "txtTsumitateKichuZoka"
        Me.txtTsumitateKichuZoka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTsumitateKichuZoka.Size = New System.Drawing.Size(137, 21)
        Me.txtTsumitateKichuZoka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTsumitateKichuZoka.TabIndex = 2
        Me.txtTsumitateKichuZoka.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsumitateKichuZoka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsumitateKichuZoka.Value = Nothing
        '
        'lblTsumitateKichuGensho2
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Top"
        Me.lblTsumitateKichuGensho2.Appearance = Appearance24
        Me.lblTsumitateKichuGensho2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKichuGensho2.JustifyFull = True
        Me.lblTsumitateKichuGensho2.JustifyPaddingLeft = 5
        Me.lblTsumitateKichuGensho2.JustifyPaddingRight = 5
        Me.lblTsumitateKichuGensho2.Location = New System.Drawing.Point(43, 182)
        Me.lblTsumitateKichuGensho2.Name = "lblTsumitateKichuGensho2"
        Me.lblTsumitateKichuGensho2.Size = New System.Drawing.Size(179, 15)
        Me.lblTsumitateKichuGensho2.TabIndex = 560
        Me.lblTsumitateKichuGensho2.Text = "減少した利益積立金額"
        '
        'lblTsumitateKichuGensho1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblTsumitateKichuGensho1.Appearance = Appearance8
        Me.lblTsumitateKichuGensho1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKichuGensho1.JustifyFull = True
        Me.lblTsumitateKichuGensho1.JustifyPaddingLeft = 5
        Me.lblTsumitateKichuGensho1.JustifyPaddingRight = 5
        Me.lblTsumitateKichuGensho1.Location = New System.Drawing.Point(43, 163)
        Me.lblTsumitateKichuGensho1.Name = "lblTsumitateKichuGensho1"
        Me.lblTsumitateKichuGensho1.Size = New System.Drawing.Size(179, 15)
        Me.lblTsumitateKichuGensho1.TabIndex = 559
        Me.lblTsumitateKichuGensho1.Text = "適格分割型分割等により"
        '
        'lblTsumitateKichuZoka2
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Top"
        Me.lblTsumitateKichuZoka2.Appearance = Appearance25
        Me.lblTsumitateKichuZoka2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKichuZoka2.JustifyFull = True
        Me.lblTsumitateKichuZoka2.JustifyPaddingLeft = 5
        Me.lblTsumitateKichuZoka2.JustifyPaddingRight = 5
        Me.lblTsumitateKichuZoka2.Location = New System.Drawing.Point(43, 143)
        Me.lblTsumitateKichuZoka2.Name = "lblTsumitateKichuZoka2"
        Me.lblTsumitateKichuZoka2.Size = New System.Drawing.Size(180, 15)
        Me.lblTsumitateKichuZoka2.TabIndex = 558
        Me.lblTsumitateKichuZoka2.Text = "増加した利益積立金額"
        '
        'lblTsumitateKichuZoka1
        '
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblTsumitateKichuZoka1.Appearance = Appearance17
        Me.lblTsumitateKichuZoka1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKichuZoka1.JustifyFull = True
        Me.lblTsumitateKichuZoka1.JustifyPaddingLeft = 5
        Me.lblTsumitateKichuZoka1.JustifyPaddingRight = 5
        Me.lblTsumitateKichuZoka1.Location = New System.Drawing.Point(43, 125)
        Me.lblTsumitateKichuZoka1.Name = "lblTsumitateKichuZoka1"
        Me.lblTsumitateKichuZoka1.Size = New System.Drawing.Size(180, 15)
        Me.lblTsumitateKichuZoka1.TabIndex = 557
        Me.lblTsumitateKichuZoka1.Text = "適格合併等により"
        '
        'txtTeigakuKijunGakuTsuki
        '
        Me.txtTeigakuKijunGakuTsuki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTeigakuKijunGakuTsuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeigakuKijunGakuTsuki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTeigakuKijunGakuTsuki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTeigakuKijunGakuTsuki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTeigakuKijunGakuTsuki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTeigakuKijunGakuTsuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeigakuKijunGakuTsuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTeigakuKijunGakuTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeigakuKijunGakuTsuki.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeigakuKijunGakuTsuki.Location = New System.Drawing.Point(133, 296)
        Me.txtTeigakuKijunGakuTsuki.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeigakuKijunGakuTsuki.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeigakuKijunGakuTsuki.Name = "txtTeigakuKijunGakuTsuki"
        Me.txtTeigakuKijunGakuTsuki.ReadOnly = True
        Me.txtTeigakuKijunGakuTsuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeigakuKijunGakuTsuki.Size = New System.Drawing.Size(32, 20)
        Me.txtTeigakuKijunGakuTsuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTeigakuKijunGakuTsuki.TabIndex = 8
        Me.txtTeigakuKijunGakuTsuki.TabStop = False
        Me.txtTeigakuKijunGakuTsuki.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtTeigakuKijunGakuTsuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTeigakuKijunGakuTsuki.Value = Nothing
        '
        'linHaifun2
        '
        Me.linHaifun2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linHaifun2.Location = New System.Drawing.Point(133, 317)
        Me.linHaifun2.Name = "linHaifun2"
        Me.linHaifun2.Size = New System.Drawing.Size(32, 1)
        Me.linHaifun2.TabIndex = 553
        Me.linHaifun2.TabStop = False
        '
        'lblTeigakuKijunGaku2
        '
        Appearance26.TextHAlignAsString = "Left"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblTeigakuKijunGaku2.Appearance = Appearance26
        Me.lblTeigakuKijunGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKijunGaku2.JustifyFull = True
        Me.lblTeigakuKijunGaku2.Location = New System.Drawing.Point(48, 309)
        Me.lblTeigakuKijunGaku2.Name = "lblTeigakuKijunGaku2"
        Me.lblTeigakuKijunGaku2.Size = New System.Drawing.Size(80, 14)
        Me.lblTeigakuKijunGaku2.TabIndex = 551
        Me.lblTeigakuKijunGaku2.Text = "2,000万円×"
        '
        'lblTeigakuKijunGaku
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblTeigakuKijunGaku.Appearance = Appearance21
        Me.lblTeigakuKijunGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeigakuKijunGaku.JustifyFull = True
        Me.lblTeigakuKijunGaku.JustifyPaddingLeft = 5
        Me.lblTeigakuKijunGaku.JustifyPaddingRight = 5
        Me.lblTeigakuKijunGaku.Location = New System.Drawing.Point(5, 279)
        Me.lblTeigakuKijunGaku.Name = "lblTeigakuKijunGaku"
        Me.lblTeigakuKijunGaku.Size = New System.Drawing.Size(216, 15)
        Me.lblTeigakuKijunGaku.TabIndex = 550
        Me.lblTeigakuKijunGaku.Text = "定額基準額"
        '
        'txtShotokuHaitoEkikinFusannyuGaku
        '
        Me.txtShotokuHaitoEkikinFusannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuHaitoEkikinFusannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuHaitoEkikinFusannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuHaitoEkikinFusannyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuHaitoEkikinFusannyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuHaitoEkikinFusannyuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuHaitoEkikinFusannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuHaitoEkikinFusannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuHaitoEkikinFusannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuHaitoEkikinFusannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuHaitoEkikinFusannyuGaku.Location = New System.Drawing.Point(250, 452)
        Me.txtShotokuHaitoEkikinFusannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuHaitoEkikinFusannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuHaitoEkikinFusannyuGaku.Name = "txtShotokuHaitoEkikinFusannyuGaku"
        Me.txtShotokuHaitoEkikinFusannyuGaku.ReadOnly = True
        Me.txtShotokuHaitoEkikinFusannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuHaitoEkikinFusannyuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuHaitoEkikinFusannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuHaitoEkikinFusannyuGaku.TabIndex = 12
        Me.txtShotokuHaitoEkikinFusannyuGaku.TabStop = False
        Me.txtShotokuHaitoEkikinFusannyuGaku.Value = Nothing
        '
        'txtShotokuTotal
        '
        Me.txtShotokuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuTotal.Location = New System.Drawing.Point(250, 346)
        Me.txtShotokuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuTotal.Name = "txtShotokuTotal"
        Me.txtShotokuTotal.ReadOnly = True
        Me.txtShotokuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuTotal.TabIndex = 10
        Me.txtShotokuTotal.TabStop = False
        Me.txtShotokuTotal.Value = Nothing
        '
        'lblShotokuHaitoEkikinFusannyuGaku2
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShotokuHaitoEkikinFusannyuGaku2.Appearance = Appearance10
        Me.lblShotokuHaitoEkikinFusannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuHaitoEkikinFusannyuGaku2.Location = New System.Drawing.Point(25, 458)
        Me.lblShotokuHaitoEkikinFusannyuGaku2.Name = "lblShotokuHaitoEkikinFusannyuGaku2"
        Me.lblShotokuHaitoEkikinFusannyuGaku2.Size = New System.Drawing.Size(200, 13)
        Me.lblShotokuHaitoEkikinFusannyuGaku2.TabIndex = 546
        Me.lblShotokuHaitoEkikinFusannyuGaku2.Text = "(別表八(一)｢5｣から通算法人間配当等"
        '
        'lblShotokuHaitoEkikinFusannyuGaku1
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblShotokuHaitoEkikinFusannyuGaku1.Appearance = Appearance13
        Me.lblShotokuHaitoEkikinFusannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuHaitoEkikinFusannyuGaku1.JustifyFull = True
        Me.lblShotokuHaitoEkikinFusannyuGaku1.Location = New System.Drawing.Point(25, 437)
        Me.lblShotokuHaitoEkikinFusannyuGaku1.Name = "lblShotokuHaitoEkikinFusannyuGaku1"
        Me.lblShotokuHaitoEkikinFusannyuGaku1.Size = New System.Drawing.Size(200, 19)
        Me.lblShotokuHaitoEkikinFusannyuGaku1.TabIndex = 545
        Me.lblShotokuHaitoEkikinFusannyuGaku1.Text = "受取配当等の益金不算入額"
        '
        'lblShotokuTotal2
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblShotokuTotal2.Appearance = Appearance22
        Me.lblShotokuTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal2.Location = New System.Drawing.Point(25, 358)
        Me.lblShotokuTotal2.Name = "lblShotokuTotal2"
        Me.lblShotokuTotal2.Size = New System.Drawing.Size(200, 16)
        Me.lblShotokuTotal2.TabIndex = 544
        Me.lblShotokuTotal2.Text = "(別表四｢52の①｣)"
        '
        'lblShotokuTotal1
        '
        Appearance18.TextVAlignAsString = "Bottom"
        Me.lblShotokuTotal1.Appearance = Appearance18
        Me.lblShotokuTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal1.JustifyFull = True
        Me.lblShotokuTotal1.Location = New System.Drawing.Point(25, 338)
        Me.lblShotokuTotal1.Name = "lblShotokuTotal1"
        Me.lblShotokuTotal1.Size = New System.Drawing.Size(200, 16)
        Me.lblShotokuTotal1.TabIndex = 543
        Me.lblShotokuTotal1.Text = "所得金額"
        '
        'txtShotokuKampuKin
        '
        Me.txtShotokuKampuKin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKampuKin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKampuKin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuKampuKin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKampuKin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKampuKin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuKampuKin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKampuKin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKampuKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKampuKin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKampuKin.Location = New System.Drawing.Point(250, 618)
        Me.txtShotokuKampuKin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKampuKin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKampuKin.Name = "txtShotokuKampuKin"
        Me.txtShotokuKampuKin.ReadOnly = True
        Me.txtShotokuKampuKin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuKampuKin.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuKampuKin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKampuKin.TabIndex = 15
        Me.txtShotokuKampuKin.TabStop = False
        Me.txtShotokuKampuKin.Value = Nothing
        '
        'txtShotokuTankoKojoGaku
        '
        Me.txtShotokuTankoKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuTankoKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
