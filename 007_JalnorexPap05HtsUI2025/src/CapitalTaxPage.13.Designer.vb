Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

#Region "Windows 用フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC06))
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        'appearance1
        appearance1.TextVAlignAsString = "Top"
        Me.lblJigyoTokuteiKifuKojoGaku.Appearance = appearance1
        Me.lblJigyoTokuteiKifuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(3, 823)
        Me.lblJigyoTokuteiKifuKojoGaku.Name = "lblJigyoTokuteiKifuKojoGaku"
        Me.lblJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(103, 22)
        Me.lblJigyoTokuteiKifuKojoGaku.TabIndex = 2554
        Me.lblJigyoTokuteiKifuKojoGaku.Text = "事業税の特定寄附金税額控除額"
        'txtJimushoName
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.HighlightText = True
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(504, 1726)
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoName.Size = New System.Drawing.Size(316, 20)
        Me.txtJimushoName.TabIndex = 74
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        'appearance2
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblHojinNumber.Appearance = appearance2
        Me.lblHojinNumber.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinNumber.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinNumber.Enabled = False
        Me.lblHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNumber.Location = New System.Drawing.Point(301, 80)
        Me.lblHojinNumber.Name = "lblHojinNumber"
        Me.lblHojinNumber.Size = New System.Drawing.Size(112, 12)
        Me.lblHojinNumber.TabIndex = 2550
        Me.lblHojinNumber.Text = "法人番号"
        'txtHojinNumber
        Me.txtHojinNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNumber.EqualizeLength = 8
        Me.txtHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNumber.Location = New System.Drawing.Point(301, 100)
        Me.txtHojinNumber.MaxLength = 13
        Me.txtHojinNumber.Name = "txtHojinNumber"
        Me.txtHojinNumber.ReadOnly = True
        Me.txtHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNumber.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinNumber.TabIndex = 2549
        Me.txtHojinNumber.TabStop = False
        Me.txtHojinNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        'txtKimatsuShihonto
        Me.txtKimatsuShihonto.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKimatsuShihonto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShihonto.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKimatsuShihonto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuShihonto.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuShihonto.Location = New System.Drawing.Point(709, 300)
        Me.txtKimatsuShihonto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuShihonto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuShihonto.Name = "txtKimatsuShihonto"
        Me.txtKimatsuShihonto.ReadOnly = True
        Me.txtKimatsuShihonto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuShihonto.Size = New System.Drawing.Size(112, 20)
        Me.txtKimatsuShihonto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonto.TabIndex = 20
        Me.txtKimatsuShihonto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKimatsuShihonto.Value = Nothing
        'appearance3
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblHeadKeiriKana.Appearance = appearance3
        Me.lblHeadKeiriKana.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKeiriKana.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKeiriKana.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKeiriKana.Location = New System.Drawing.Point(545, 124)
        Me.lblHeadKeiriKana.Name = "lblHeadKeiriKana"
        Me.lblHeadKeiriKana.Size = New System.Drawing.Size(44, 15)
        Me.lblHeadKeiriKana.TabIndex = 2546
        Me.lblHeadKeiriKana.Text = "(ﾌﾘｶﾞﾅ)"
        'JalnorexLine3
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(448, 46)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(376, 1)
        Me.JalnorexLine3.TabIndex = 1623
        Me.JalnorexLine3.TabStop = False
        'txtHeadSeiri
        Me.txtHeadSeiri.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadSeiri.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadSeiri.Format = "H"
        Me.txtHeadSeiri.HighlightText = True
        Me.txtHeadSeiri.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadSeiri.Location = New System.Drawing.Point(529, 50)
        Me.txtHeadSeiri.MaxLength = 11
        Me.txtHeadSeiri.Name = "txtHeadSeiri"
        Me.txtHeadSeiri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadSeiri.Size = New System.Drawing.Size(76, 20)
        Me.txtHeadSeiri.TabIndex = 5
        Me.txtHeadSeiri.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        'appearance4
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblHeadSeiri.Appearance = appearance4
        Me.lblHeadSeiri.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadSeiri.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadSeiri.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadSeiri.Location = New System.Drawing.Point(532, 32)
        Me.lblHeadSeiri.Name = "lblHeadSeiri"
        Me.lblHeadSeiri.Size = New System.Drawing.Size(70, 12)
        Me.lblHeadSeiri.TabIndex = 1625
        Me.lblHeadSeiri.Text = "整理番号"
        'JalnorexLine14
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine14.Location = New System.Drawing.Point(527, 27)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(80, 48)
        Me.JalnorexLine14.TabIndex = 2545
        Me.JalnorexLine14.TabStop = False
        'JalnorexLine126
        Me.JalnorexLine126.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine126.Location = New System.Drawing.Point(508, 1303)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine126.TabIndex = 2543
        Me.JalnorexLine126.TabStop = False
        'lblKingaku49Calc49
        Me.lblKingaku49Calc49.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblKingaku49Calc49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku49Calc49.IsEllipse = True
        Me.lblKingaku49Calc49.Location = New System.Drawing.Point(325, 964)
        Me.lblKingaku49Calc49.Name = "lblKingaku49Calc49"
        Me.lblKingaku49Calc49.Size = New System.Drawing.Size(12, 12)
        Me.lblKingaku49Calc49.TabIndex = 2542
        Me.lblKingaku49Calc49.TabStop = False
        Me.lblKingaku49Calc49.Text = "44"
        Me.lblKingaku49Calc49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'appearance5
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKingaku49CalcSig04.Appearance = appearance5
        Me.lblKingaku49CalcSig04.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku49CalcSig04.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku49CalcSig04.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblKingaku49CalcSig04.JustifyFull = True
        Me.lblKingaku49CalcSig04.Location = New System.Drawing.Point(318, 964)
        Me.lblKingaku49CalcSig04.Name = "lblKingaku49CalcSig04"
        Me.lblKingaku49CalcSig04.Size = New System.Drawing.Size(5, 12)
        Me.lblKingaku49CalcSig04.TabIndex = 2541
        Me.lblKingaku49CalcSig04.Text = "－"
        'lblNo46
        Me.lblNo46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo46.IsEllipse = True
        Me.lblNo46.Location = New System.Drawing.Point(364, 823)
        Me.lblNo46.Name = "lblNo46"
        Me.lblNo46.Size = New System.Drawing.Size(20, 20)
        Me.lblNo46.TabIndex = 2540
        Me.lblNo46.TabStop = False
        Me.lblNo46.Text = "42"
        Me.lblNo46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtHeadKimatsuKobetsuShihonKingaku
        Me.txtHeadKimatsuKobetsuShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuKobetsuShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadKimatsuKobetsuShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtHeadKimatsuKobetsuShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadKimatsuKobetsuShihonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuKobetsuShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadKimatsuKobetsuShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuKobetsuShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuKobetsuShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHeadKimatsuKobetsuShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuKobetsuShihonKingaku.Location = New System.Drawing.Point(712, 1278)
        Me.txtHeadKimatsuKobetsuShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKimatsuKobetsuShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKimatsuKobetsuShihonKingaku.Name = "txtHeadKimatsuKobetsuShihonKingaku"
        Me.txtHeadKimatsuKobetsuShihonKingaku.ReadOnly = True
        Me.txtHeadKimatsuKobetsuShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadKimatsuKobetsuShihonKingaku.Size = New System.Drawing.Size(108, 20)
        Me.txtHeadKimatsuKobetsuShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuKobetsuShihonKingaku.TabIndex = 17
        Me.txtHeadKimatsuKobetsuShihonKingaku.TabStop = False
        Me.txtHeadKimatsuKobetsuShihonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHeadKimatsuKobetsuShihonKingaku.Value = Nothing
        'JalnorexLine114
        Me.JalnorexLine114.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine114.Location = New System.Drawing.Point(704, 260)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(1, 65)
        Me.JalnorexLine114.TabIndex = 2536
        Me.JalnorexLine114.TabStop = False
        'appearance6
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonto1.Appearance = appearance6
        Me.lblKimatsuShihonto1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuShihonto1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuShihonto1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonto1.JustifyFull = True
        Me.lblKimatsuShihonto1.Location = New System.Drawing.Point(544, 296)
        Me.lblKimatsuShihonto1.Name = "lblKimatsuShihonto1"
        Me.lblKimatsuShihonto1.Size = New System.Drawing.Size(152, 15)
        Me.lblKimatsuShihonto1.TabIndex = 2534
        Me.lblKimatsuShihonto1.Text = "期末現在の"
        'appearance7
        appearance7.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonto2.Appearance = appearance7
        Me.lblKimatsuShihonto2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuShihonto2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuShihonto2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonto2.JustifyFull = True
        Me.lblKimatsuShihonto2.Location = New System.Drawing.Point(544, 311)
        Me.lblKimatsuShihonto2.Name = "lblKimatsuShihonto2"
        Me.lblKimatsuShihonto2.Size = New System.Drawing.Size(152, 15)
        Me.lblKimatsuShihonto2.TabIndex = 2535
        Me.lblKimatsuShihonto2.Text = "資本金等の額"
        'appearance8
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblHeadKeiriName.Appearance = appearance8
        Me.lblHeadKeiriName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKeiriName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKeiriName.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKeiriName.Location = New System.Drawing.Point(538, 142)
        Me.lblHeadKeiriName.Name = "lblHeadKeiriName"
        Me.lblHeadKeiriName.Size = New System.Drawing.Size(60, 22)
        Me.lblHeadKeiriName.TabIndex = 1695
        Me.lblHeadKeiriName.Text = "経理責任者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "氏　　　名"
        'txtKeiriSekininshaFurigana
        Me.txtKeiriSekininshaFurigana.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeiriSekininshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiriSekininshaFurigana.Format = "H"
        Me.txtKeiriSekininshaFurigana.HighlightText = True
        Me.txtKeiriSekininshaFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKeiriSekininshaFurigana.Location = New System.Drawing.Point(604, 124)
        Me.txtKeiriSekininshaFurigana.MaxLength = 30
        Me.txtKeiriSekininshaFurigana.Name = "txtKeiriSekininshaFurigana"
        Me.txtKeiriSekininshaFurigana.ReadOnly = True
        Me.txtKeiriSekininshaFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeiriSekininshaFurigana.Size = New System.Drawing.Size(217, 20)
        Me.txtKeiriSekininshaFurigana.TabIndex = 17
        Me.txtKeiriSekininshaFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        'JalnorexLine40
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(502, 47)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine40.TabIndex = 2532
        Me.JalnorexLine40.TabStop = False
        'appearance9
        appearance9.TextVAlignAsString = "Middle"
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Appearance = appearance9
        Me.lblHeadKimatsuKobetsuShihonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKimatsuKobetsuShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKimatsuKobetsuShihonKingaku1.JustifyFull = True
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Location = New System.Drawing.Point(512, 1281)
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Name = "lblHeadKimatsuKobetsuShihonKingaku1"
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Size = New System.Drawing.Size(190, 14)
        Me.lblHeadKimatsuKobetsuShihonKingaku1.TabIndex = 1675
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Text = "法人税の期末現在の資本金等の額"
        'appearance10
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblHeadSendDate.Appearance = appearance10
        Me.lblHeadSendDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadSendDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadSendDate.Enabled = False
        Me.lblHeadSendDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadSendDate.Location = New System.Drawing.Point(450, 32)
        Me.lblHeadSendDate.Name = "lblHeadSendDate"
        Me.lblHeadSendDate.Size = New System.Drawing.Size(76, 12)
        Me.lblHeadSendDate.TabIndex = 1661
        Me.lblHeadSendDate.Text = "発信年月日"
        'JalnorexLine38
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine38.Location = New System.Drawing.Point(448, 27)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(80, 48)
        Me.JalnorexLine38.TabIndex = 2531
        Me.JalnorexLine38.TabStop = False
        'txtZeirishiTel
        Me.txtZeirishiTel.IsOverWrite = False
        Me.txtZeirishiTel.Location = New System.Drawing.Point(654, 1772)
        Me.txtZeirishiTel.Name = "txtZeirishiTel"
        Me.txtZeirishiTel.Size = New System.Drawing.Size(153, 21)
        Me.txtZeirishiTel.TabIndex = 76
        Me.txtZeirishiTel.Tel = ""
        Me.txtZeirishiTel.Tel1 = ""
        Me.txtZeirishiTel.Tel2 = ""
        Me.txtZeirishiTel.Tel3 = ""
        Me.txtZeirishiTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiTel.Value = ""
        'picEtaxMark
        Me.picEtaxMark.BorderShadowColor = System.Drawing.Color.Empty
        Me.picEtaxMark.Image = resources.GetObject("picEtaxMark.Image")
        Me.picEtaxMark.Location = New System.Drawing.Point(3, 101)
        Me.picEtaxMark.Name = "picEtaxMark"
        Me.picEtaxMark.Size = New System.Drawing.Size(16, 16)
        Me.picEtaxMark.TabIndex = 2528
        'txtShinkokuKisoKbn
        Me.txtShinkokuKisoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoKbn.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoKbn.EqualizeLength = 8
        Me.txtShinkokuKisoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoKbn.Location = New System.Drawing.Point(591, 99)
        Me.txtShinkokuKisoKbn.Name = "txtShinkokuKisoKbn"
        Me.txtShinkokuKisoKbn.ReadOnly = True
        Me.txtShinkokuKisoKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShinkokuKisoKbn.Size = New System.Drawing.Size(80, 20)
        Me.txtShinkokuKisoKbn.TabIndex = 2527
        Me.txtShinkokuKisoKbn.TabStop = False
        Me.txtShinkokuKisoKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtShinkokuKisoKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        'appearance11
        appearance11.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoKbn.Appearance = appearance11
        Me.lblShinkokuKisoKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuKisoKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuKisoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoKbn.Location = New System.Drawing.Point(673, 100)
        Me.lblShinkokuKisoKbn.Name = "lblShinkokuKisoKbn"
        Me.lblShinkokuKisoKbn.Size = New System.Drawing.Size(43, 19)
        Me.lblShinkokuKisoKbn.TabIndex = 2526
        Me.lblShinkokuKisoKbn.Text = "による"
        'appearance12
        appearance12.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDate.Appearance = appearance12
        Me.lblShinkokuKisoDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuKisoDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuKisoDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDate.Location = New System.Drawing.Point(573, 98)
        Me.lblShinkokuKisoDate.Name = "lblShinkokuKisoDate"
        Me.lblShinkokuKisoDate.Size = New System.Drawing.Size(16, 22)
        Me.lblShinkokuKisoDate.TabIndex = 2525
        Me.lblShinkokuKisoDate.Text = "の"
        'appearance13
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblShinkokuDateDay.Appearance = appearance13
        Me.lblShinkokuDateDay.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuDateDay.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuDateDay.Enabled = False
        Me.lblShinkokuDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDateDay.Location = New System.Drawing.Point(808, 96)
        Me.lblShinkokuDateDay.Name = "lblShinkokuDateDay"
        Me.lblShinkokuDateDay.Size = New System.Drawing.Size(15, 12)
        Me.lblShinkokuDateDay.TabIndex = 2521
        Me.lblShinkokuDateDay.Text = "日"
        'appearance14
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblShinkokuDateMonth.Appearance = appearance14
        Me.lblShinkokuDateMonth.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuDateMonth.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuDateMonth.Enabled = False
        Me.lblShinkokuDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDateMonth.Location = New System.Drawing.Point(771, 96)
        Me.lblShinkokuDateMonth.Name = "lblShinkokuDateMonth"
        Me.lblShinkokuDateMonth.Size = New System.Drawing.Size(15, 12)
        Me.lblShinkokuDateMonth.TabIndex = 2520
        Me.lblShinkokuDateMonth.Text = "月"
        'appearance15
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblShinkokuDateYear.Appearance = appearance15
        Me.lblShinkokuDateYear.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuDateYear.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuDateYear.Enabled = False
        Me.lblShinkokuDateYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuDateYear.Location = New System.Drawing.Point(736, 96)
        Me.lblShinkokuDateYear.Name = "lblShinkokuDateYear"
        Me.lblShinkokuDateYear.Size = New System.Drawing.Size(15, 12)
        Me.lblShinkokuDateYear.TabIndex = 2519
        Me.lblShinkokuDateYear.Text = "年"
        'txtShinkokuKisoDateDay
        Me.txtShinkokuKisoDateDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateDay.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShinkokuKisoDateDay.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateDay.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoDateDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateDay.Location = New System.Drawing.Point(540, 100)
        Me.txtShinkokuKisoDateDay.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtShinkokuKisoDateDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateDay.Name = "txtShinkokuKisoDateDay"
        Me.txtShinkokuKisoDateDay.ReadOnly = True
        Me.txtShinkokuKisoDateDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShinkokuKisoDateDay.Size = New System.Drawing.Size(16, 20)
        Me.txtShinkokuKisoDateDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateDay.TabIndex = 2518
        Me.txtShinkokuKisoDateDay.TabStop = False
        Me.txtShinkokuKisoDateDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShinkokuKisoDateDay.Value = Nothing
        'txtShinkokuKisoDateMonth
        Me.txtShinkokuKisoDateMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateMonth.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShinkokuKisoDateMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateMonth.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoDateMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateMonth.Location = New System.Drawing.Point(505, 100)
        Me.txtShinkokuKisoDateMonth.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtShinkokuKisoDateMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateMonth.Name = "txtShinkokuKisoDateMonth"
        Me.txtShinkokuKisoDateMonth.ReadOnly = True
        Me.txtShinkokuKisoDateMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShinkokuKisoDateMonth.Size = New System.Drawing.Size(16, 20)
        Me.txtShinkokuKisoDateMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateMonth.TabIndex = 2517
        Me.txtShinkokuKisoDateMonth.TabStop = False
        Me.txtShinkokuKisoDateMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShinkokuKisoDateMonth.Value = Nothing
        'txtShinkokuKisoDateYear
        Me.txtShinkokuKisoDateYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokuKisoDateYear.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateYear.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShinkokuKisoDateYear.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

#End Region

End Class
