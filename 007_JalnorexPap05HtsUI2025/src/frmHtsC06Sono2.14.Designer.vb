Partial Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''InitializeComponent処理(Part9)
    '''</summary>
    ''' <remarks>Visual Studio で変更しないでください</remarks>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtTokyoshichosonKazeiGaku
        '
        Me.txtTokyoshichosonKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokyoshichosonKazeiGaku.Name = "txtTokyoshichosonKazeiGaku"
        Me.txtTokyoshichosonKazeiGaku.ReadOnly = True
        Me.txtTokyoshichosonKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokyoshichosonKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtTokyoshichosonKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoshichosonKazeiGaku.TabIndex = 53
        Me.txtTokyoshichosonKazeiGaku.TabStop = False
        Me.txtTokyoshichosonKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokyoshichosonKazeiGaku.Value = Nothing
        '
        'txtTokyoshichosonlKazeiZei
        '
        Me.txtTokyoshichosonlKazeiZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokyoshichosonlKazeiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokyoshichosonlKazeiZei.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtTokyoshichosonlKazeiZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokyoshichosonlKazeiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokyoshichosonlKazeiZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoshichosonlKazeiZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokyoshichosonlKazeiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokyoshichosonlKazeiZei.Location = New System.Drawing.Point(711, 1241)
        Me.txtTokyoshichosonlKazeiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokyoshichosonlKazeiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokyoshichosonlKazeiZei.Name = "txtTokyoshichosonlKazeiZei"
        Me.txtTokyoshichosonlKazeiZei.ReadOnly = True
        Me.txtTokyoshichosonlKazeiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokyoshichosonlKazeiZei.Size = New System.Drawing.Size(108, 20)
        Me.txtTokyoshichosonlKazeiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoshichosonlKazeiZei.TabIndex = 55
        Me.txtTokyoshichosonlKazeiZei.TabStop = False
        Me.txtTokyoshichosonlKazeiZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokyoshichosonlKazeiZei.Value = Nothing
        '
        'txtMikomiNofuZei
        '
        Me.txtMikomiNofuZei.BackColor = System.Drawing.Color.White
        Me.txtMikomiNofuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMikomiNofuZei.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtMikomiNofuZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMikomiNofuZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMikomiNofuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMikomiNofuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtMikomiNofuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMikomiNofuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMikomiNofuZei.Location = New System.Drawing.Point(711, 1078)
        Me.txtMikomiNofuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMikomiNofuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMikomiNofuZei.Name = "txtMikomiNofuZei"
        Me.txtMikomiNofuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMikomiNofuZei.Size = New System.Drawing.Size(108, 20)
        Me.txtMikomiNofuZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtMikomiNofuZei.TabIndex = 33
        Me.txtMikomiNofuZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtMikomiNofuZei.Value = Nothing
        '
        'txtKintowariNenKintowariGaku
        '
        Me.txtKintowariNenKintowariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKintowariNenKintowariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintowariNenKintowariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKintowariNenKintowariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKintowariNenKintowariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariNenKintowariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKintowariNenKintowariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKintowariNenKintowariGaku.Location = New System.Drawing.Point(711, 949)
        Me.txtKintowariNenKintowariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintowariNenKintowariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintowariNenKintowariGaku.Name = "txtKintowariNenKintowariGaku"
        Me.txtKintowariNenKintowariGaku.ReadOnly = True
        Me.txtKintowariNenKintowariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKintowariNenKintowariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKintowariNenKintowariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariNenKintowariGaku.TabIndex = 29
        Me.txtKintowariNenKintowariGaku.Value = Nothing
        '
        'lblNo01
        '
        Me.lblNo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo01.IsEllipse = True
        Me.lblNo01.Location = New System.Drawing.Point(684, 397)
        Me.lblNo01.Name = "lblNo01"
        Me.lblNo01.Size = New System.Drawing.Size(20, 20)
        Me.lblNo01.TabIndex = 1754
        Me.lblNo01.TabStop = False
        Me.lblNo01.Text = "1"
        Me.lblNo01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine173
        '
        Me.JalnorexLine173.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LowerTriangle
        Me.JalnorexLine173.Location = New System.Drawing.Point(648, 46)
        Me.JalnorexLine173.Name = "JalnorexLine173"
        Me.JalnorexLine173.Size = New System.Drawing.Size(32, 28)
        Me.JalnorexLine173.TabIndex = 2137
        Me.JalnorexLine173.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(648, 28)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 46)
        Me.JalnorexLine9.TabIndex = 1634
        Me.JalnorexLine9.TabStop = False
        '
        'lblHeadHojinNumber
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHeadHojinNumber.Appearance = Appearance1
        Me.lblHeadHojinNumber.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadHojinNumber.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadHojinNumber.Location = New System.Drawing.Point(684, 32)
        Me.lblHeadHojinNumber.Name = "lblHeadHojinNumber"
        Me.lblHeadHojinNumber.Size = New System.Drawing.Size(72, 12)
        Me.lblHeadHojinNumber.TabIndex = 1628
        Me.lblHeadHojinNumber.Text = "管理番号"
        '
        'txtHeadHojinNumber
        '
        Me.txtHeadHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadHojinNumber.Format = "H"
        Me.txtHeadHojinNumber.HighlightText = True
        Me.txtHeadHojinNumber.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadHojinNumber.Location = New System.Drawing.Point(682, 50)
        Me.txtHeadHojinNumber.MaxLength = 11
        Me.txtHeadHojinNumber.Name = "txtHeadHojinNumber"
        Me.txtHeadHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadHojinNumber.Size = New System.Drawing.Size(76, 20)
        Me.txtHeadHojinNumber.TabIndex = 6
        Me.txtHeadHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(500, 94)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine24.TabIndex = 1656
        Me.JalnorexLine24.TabStop = False
        '
        'pnlKoban2New
        '
        Me.pnlKoban2New.Controls.Add(Me.lblKazeiStandardSpecialKojoGaku)
        Me.pnlKoban2New.Location = New System.Drawing.Point(512, 435)
        Me.pnlKoban2New.Name = "pnlKoban2New"
        Me.pnlKoban2New.Size = New System.Drawing.Size(164, 30)
        Me.pnlKoban2New.TabIndex = 1798
        '
        'lblKazeiStandardSpecialKojoGaku
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKazeiStandardSpecialKojoGaku.Appearance = Appearance2
        Me.lblKazeiStandardSpecialKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiStandardSpecialKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiStandardSpecialKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKazeiStandardSpecialKojoGaku.Location = New System.Drawing.Point(0, 0)
        Me.lblKazeiStandardSpecialKojoGaku.Name = "lblKazeiStandardSpecialKojoGaku"
        Me.lblKazeiStandardSpecialKojoGaku.Size = New System.Drawing.Size(164, 30)
        Me.lblKazeiStandardSpecialKojoGaku.TabIndex = 1797
        Me.lblKazeiStandardSpecialKojoGaku.Text = "試験研究費の額等に係る法人税額の特別控除額"
        '
        'JalnorexLine146
        '
        Me.JalnorexLine146.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine146.Location = New System.Drawing.Point(528, 1363)
        Me.JalnorexLine146.Name = "JalnorexLine146"
        Me.JalnorexLine146.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine146.TabIndex = 2047
        Me.JalnorexLine146.TabStop = False
        '
        'txtHeadZeiJimusho
        '
        Me.txtHeadZeiJimusho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZeiJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZeiJimusho.HighlightText = True
        Me.txtHeadZeiJimusho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadZeiJimusho.Location = New System.Drawing.Point(8, 78)
        Me.txtHeadZeiJimusho.MaxLength = 30
        Me.txtHeadZeiJimusho.Name = "txtHeadZeiJimusho"
        Me.txtHeadZeiJimusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadZeiJimusho.Size = New System.Drawing.Size(200, 20)
        Me.txtHeadZeiJimusho.TabIndex = 2
        Me.txtHeadZeiJimusho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine83.Location = New System.Drawing.Point(106, 1072)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine83.TabIndex = 2432
        Me.JalnorexLine83.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine91.Location = New System.Drawing.Point(2, 1039)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(503, 1)
        Me.JalnorexLine91.TabIndex = 2465
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine93.Location = New System.Drawing.Point(507, 1071)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine93.TabIndex = 2466
        Me.JalnorexLine93.TabStop = False
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine94.Location = New System.Drawing.Point(509, 1103)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine94.TabIndex = 2467
        Me.JalnorexLine94.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine101.Location = New System.Drawing.Point(0, 784)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine101.TabIndex = 2483
        Me.JalnorexLine101.TabStop = False
        '
        'lblCaseTokyo4
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblCaseTokyo4.Appearance = Appearance3
        Me.lblCaseTokyo4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblCaseTokyo4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblCaseTokyo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaseTokyo4.Location = New System.Drawing.Point(519, 1195)
        Me.lblCaseTokyo4.Name = "lblCaseTokyo4"
        Me.lblCaseTokyo4.Size = New System.Drawing.Size(9, 12)
        Me.lblCaseTokyo4.TabIndex = 2491
        Me.lblCaseTokyo4.Text = "⑦"
        '
        'lblCaseTokyo2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblCaseTokyo2.Appearance = Appearance4
        Me.lblCaseTokyo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblCaseTokyo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblCaseTokyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaseTokyo2.Location = New System.Drawing.Point(518, 1161)
        Me.lblCaseTokyo2.Name = "lblCaseTokyo2"
        Me.lblCaseTokyo2.Size = New System.Drawing.Size(10, 25)
        Me.lblCaseTokyo2.TabIndex = 2492
        Me.lblCaseTokyo2.Text = vbCrLf & "場合　"
        '
        'lblCaseTokyo3
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblCaseTokyo3.Appearance = Appearance5
        Me.lblCaseTokyo3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblCaseTokyo3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblCaseTokyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaseTokyo3.Location = New System.Drawing.Point(518, 1204)
        Me.lblCaseTokyo3.Name = "lblCaseTokyo3"
        Me.lblCaseTokyo3.Size = New System.Drawing.Size(9, 9)
        Me.lblCaseTokyo3.TabIndex = 2493
        Me.lblCaseTokyo3.Text = "の"
        '
        'lblCaseTokyo6
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblCaseTokyo6.Appearance = Appearance6
        Me.lblCaseTokyo6.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblCaseTokyo6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblCaseTokyo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaseTokyo6.Location = New System.Drawing.Point(519, 1213)
        Me.lblCaseTokyo6.Name = "lblCaseTokyo6"
        Me.lblCaseTokyo6.Size = New System.Drawing.Size(9, 20)
        Me.lblCaseTokyo6.TabIndex = 2494
        Me.lblCaseTokyo6.Text = "計算"
        '
        'lblCaseTokyo5
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblCaseTokyo5.Appearance = Appearance7
        Me.lblCaseTokyo5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblCaseTokyo5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblCaseTokyo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaseTokyo5.Location = New System.Drawing.Point(518, 1186)
        Me.lblCaseTokyo5.Name = "lblCaseTokyo5"
        Me.lblCaseTokyo5.Size = New System.Drawing.Size(9, 9)
        Me.lblCaseTokyo5.TabIndex = 2495
        Me.lblCaseTokyo5.Text = "の"
        '
        'txtNofuDofukenminZei
        '
        Me.txtNofuDofukenminZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNofuDofukenminZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuDofukenminZei.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtNofuDofukenminZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuDofukenminZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuDofukenminZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuDofukenminZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuDofukenminZei.Location = New System.Drawing.Point(711, 1046)
        Me.txtNofuDofukenminZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuDofukenminZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuDofukenminZei.Name = "txtNofuDofukenminZei"
        Me.txtNofuDofukenminZei.ReadOnly = True
        Me.txtNofuDofukenminZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNofuDofukenminZei.Size = New System.Drawing.Size(108, 20)
        Me.txtNofuDofukenminZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuDofukenminZei.TabIndex = 32
        Me.txtNofuDofukenminZei.Value = Nothing
        '
        'txtEltaxTeishutsusaki
        '
        Me.txtEltaxTeishutsusaki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEltaxTeishutsusaki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtEltaxTeishutsusaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEltaxTeishutsusaki.Location = New System.Drawing.Point(101, 100)
        Me.txtEltaxTeishutsusaki.MaxLength = 30
        Me.txtEltaxTeishutsusaki.Name = "txtEltaxTeishutsusaki"
        Me.txtEltaxTeishutsusaki.ReadOnly = True
        Me.txtEltaxTeishutsusaki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtEltaxTeishutsusaki.Size = New System.Drawing.Size(192, 20)
        Me.txtEltaxTeishutsusaki.TabIndex = 2507
        Me.txtEltaxTeishutsusaki.TabStop = False
        Me.txtEltaxTeishutsusaki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 122)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine13.TabIndex = 1592
        Me.JalnorexLine13.TabStop = False
        '
        'txtEltaxTeishutsusakiGuide
        '
        Me.txtEltaxTeishutsusakiGuide.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEltaxTeishutsusakiGuide.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtEltaxTeishutsusakiGuide.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEltaxTeishutsusakiGuide.Location = New System.Drawing.Point(86, 100)
        Me.txtEltaxTeishutsusakiGuide.MaxLength = 5
        Me.txtEltaxTeishutsusakiGuide.Name = "txtEltaxTeishutsusakiGuide"
        Me.txtEltaxTeishutsusakiGuide.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtEltaxTeishutsusakiGuide.Size = New System.Drawing.Size(16, 20)
        Me.txtEltaxTeishutsusakiGuide.TabIndex = 3
        '
        'lblKazeiHojinZeiCalc2
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKazeiHojinZeiCalc2.Appearance = Appearance8
        Me.lblKazeiHojinZeiCalc2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiHojinZeiCalc2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHojinZeiCalc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHojinZeiCalc2.Location = New System.Drawing.Point(584, 549)
        Me.lblKazeiHojinZeiCalc2.Name = "lblKazeiHojinZeiCalc2"
        Me.lblKazeiHojinZeiCalc2.Size = New System.Drawing.Size(93, 12)
        Me.lblKazeiHojinZeiCalc2.TabIndex = 2510
        Me.lblKazeiHojinZeiCalc2.Text = "①＋②－③＋④"
        '
        'lblShinkokuKisoDateMonth
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDateMonth.Appearance = Appearance9
        Me.lblShinkokuKisoDateMonth.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuKisoDateMonth.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuKisoDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDateMonth.Location = New System.Drawing.Point(520, 98)
        Me.lblShinkokuKisoDateMonth.Name = "lblShinkokuKisoDateMonth"
        Me.lblShinkokuKisoDateMonth.Size = New System.Drawing.Size(15, 12)
        Me.lblShinkokuKisoDateMonth.TabIndex = 2514
        Me.lblShinkokuKisoDateMonth.Text = "月"
        '
        'lblShinkokuKisoDateDay
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDateDay.Appearance = Appearance10
        Me.lblShinkokuKisoDateDay.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuKisoDateDay.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuKisoDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDateDay.Location = New System.Drawing.Point(556, 98)
        Me.lblShinkokuKisoDateDay.Name = "lblShinkokuKisoDateDay"
        Me.lblShinkokuKisoDateDay.Size = New System.Drawing.Size(13, 13)
        Me.lblShinkokuKisoDateDay.TabIndex = 2515
        Me.lblShinkokuKisoDateDay.Text = "日"
        '
        'txtShinkokuKisoDateYear
        '
        Me.txtShinkokuKisoDateYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateYear.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateYear.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtShinkokuKisoDateYear.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateYear.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateYear.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoDateYear.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateYear.Location = New System.Drawing.Point(471, 100)
        Me.txtShinkokuKisoDateYear.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtShinkokuKisoDateYear.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateYear.Name = "txtShinkokuKisoDateYear"
        Me.txtShinkokuKisoDateYear.ReadOnly = True
        Me.txtShinkokuKisoDateYear.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShinkokuKisoDateYear.Size = New System.Drawing.Size(16, 20)
        Me.txtShinkokuKisoDateYear.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateYear.TabIndex = 2516
        Me.txtShinkokuKisoDateYear.TabStop = False
        Me.txtShinkokuKisoDateYear.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShinkokuKisoDateYear.Value = Nothing
        '
        'txtShinkokuKisoDateMonth
        '
        Me.txtShinkokuKisoDateMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateMonth.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtShinkokuKisoDateMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoDateMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateMonth.Location = New System.Drawing.Point(505, 100)
        Me.txtShinkokuKisoDateMonth.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtShinkokuKisoDateMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateMonth.Name = "txtShinkokuKisoDateMonth"
        Me.txtShinkokuKisoDateMonth.ReadOnly = True
        Me.txtShinkokuKisoDateMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShinkokuKisoDateMonth.Size = New System.Drawing.Size(16, 20)
        Me.txtShinkokuKisoDateMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateMonth.TabIndex = 2517
        Me.txtShinkokuKisoDateMonth.TabStop = False
        Me.txtShinkokuKisoDateMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShinkokuKisoDateMonth.Value = Nothing
        '
        'txtShinkokuKisoDateDay
        '
        Me.txtShinkokuKisoDateDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
