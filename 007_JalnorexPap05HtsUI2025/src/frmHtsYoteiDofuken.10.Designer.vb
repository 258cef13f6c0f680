Imports Jalnorex.Pap05.Framework.UI
Imports Infragistics.Win
Imports Infragistics.Win.Misc

Partial Class frmHtsYoteiDofuken
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance924 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance914 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance925 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance926 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance927 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsYoteiDofuken))
        '
        'lblZennenMeisaiTodofukenKifuKojoGaku
        '
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.Name = "lblZennenMeisaiTodofukenKifuKojoGaku"
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.Size = New System.Drawing.Size(166, 24)
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.TabIndex = 2609
        Me.lblZennenMeisaiTodofukenKifuKojoGaku.Text = "道府県民税の特定寄附金税額控除額"
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeF
        Me.JalnorexLine94.Location = New System.Drawing.Point(508, 884)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine94.TabIndex = 2608
        Me.JalnorexLine94.TabStop = False
        '
        'txtZennenJigyoTokuteiKifuKojoGaku
        '
        Me.txtZennenJigyoTokuteiKifuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtZennenJigyoTokuteiKifuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenJigyoTokuteiKifuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenJigyoTokuteiKifuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenJigyoTokuteiKifuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenJigyoTokuteiKifuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(392, 951)
        Me.txtZennenJigyoTokuteiKifuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenJigyoTokuteiKifuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Name = "txtZennenJigyoTokuteiKifuKojoGaku"
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenJigyoTokuteiKifuKojoGaku.TabIndex = 54
        Me.txtZennenJigyoTokuteiKifuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZennenJigyoTokuteiKifuKojoGaku.Value = Nothing
        '
        'lblNoZennenJigyoTokuteiKifuKojoGaku
        '
        Me.lblNoZennenJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoZennenJigyoTokuteiKifuKojoGaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNoZennenJigyoTokuteiKifuKojoGaku.IsEllipse = True
        Me.lblNoZennenJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(364, 950)
        Me.lblNoZennenJigyoTokuteiKifuKojoGaku.Name = "lblNoZennenJigyoTokuteiKifuKojoGaku"
        Me.lblNoZennenJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(20, 20)
        Me.lblNoZennenJigyoTokuteiKifuKojoGaku.TabIndex = 2606
        Me.lblNoZennenJigyoTokuteiKifuKojoGaku.TabStop = False
        Me.lblNoZennenJigyoTokuteiKifuKojoGaku.Text = "38"
        Me.lblNoZennenJigyoTokuteiKifuKojoGaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenJigyoTokuteiKifuKojoGaku
        '
        Appearance924.TextVAlignAsString = "Middle"
        Me.lblZennenJigyoTokuteiKifuKojoGaku.Appearance = Appearance924
        Me.lblZennenJigyoTokuteiKifuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenJigyoTokuteiKifuKojoGaku.JustifyFull = True
        Me.lblZennenJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(8, 949)
        Me.lblZennenJigyoTokuteiKifuKojoGaku.Name = "lblZennenJigyoTokuteiKifuKojoGaku"
        Me.lblZennenJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(348, 23)
        Me.lblZennenJigyoTokuteiKifuKojoGaku.TabIndex = 2605
        Me.lblZennenJigyoTokuteiKifuKojoGaku.Text = "事業税の特定寄附金税額控除額"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeF
        Me.JalnorexLine53.Location = New System.Drawing.Point(1, 975)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine53.TabIndex = 2604
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeF
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 1276)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine28.TabIndex = 2603
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(824, 329)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(2, 1055)
        Me.JalnorexLine38.TabIndex = 1710
        Me.JalnorexLine38.TabStop = False
        '
        'txtJimushoName
        '
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.HighlightText = True
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(576, 1311)
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtJimushoName.Size = New System.Drawing.Size(246, 20)
        Me.txtJimushoName.TabIndex = 98
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblHojinNumber
        '
        Appearance914.TextHAlignAsString = "Center"
        Appearance914.TextVAlignAsString = "Middle"
        Me.lblHojinNumber.Appearance = Appearance914
        Me.lblHojinNumber.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinNumber.Enabled = False
        Me.lblHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNumber.Location = New System.Drawing.Point(591, 48)
        Me.lblHojinNumber.Name = "lblHojinNumber"
        Me.lblHojinNumber.Size = New System.Drawing.Size(141, 21)
        Me.lblHojinNumber.TabIndex = 2602
        Me.lblHojinNumber.Text = "法人番号"
        '
        'txtHojinNumber
        '
        Me.txtHojinNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNumber.EqualizeLength = 8
        Me.txtHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNumber.Location = New System.Drawing.Point(604, 74)
        Me.txtHojinNumber.MaxLength = 13
        Me.txtHojinNumber.Name = "txtHojinNumber"
        Me.txtHojinNumber.ReadOnly = True
        Me.txtHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtHojinNumber.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinNumber.TabIndex = 2601
        Me.txtHojinNumber.TabStop = False
        Me.txtHojinNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblKeiriSekininshaFurigana
        '
        Appearance925.TextHAlignAsString = "Center"
        Appearance925.TextVAlignAsString = "Middle"
        Me.lblKeiriSekininshaFurigana.Appearance = Appearance925
        Me.lblKeiriSekininshaFurigana.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKeiriSekininshaFurigana.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKeiriSekininshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriSekininshaFurigana.Location = New System.Drawing.Point(247, 234)
        Me.lblKeiriSekininshaFurigana.Name = "lblKeiriSekininshaFurigana"
        Me.lblKeiriSekininshaFurigana.Size = New System.Drawing.Size(59, 14)
        Me.lblKeiriSekininshaFurigana.TabIndex = 2599
        Me.lblKeiriSekininshaFurigana.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'txtKeiriSekininshaFurigana
        '
        Me.txtKeiriSekininshaFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKeiriSekininshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiriSekininshaFurigana.Format = "H"
        Me.txtKeiriSekininshaFurigana.HighlightText = True
        Me.txtKeiriSekininshaFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKeiriSekininshaFurigana.Location = New System.Drawing.Point(310, 234)
        Me.txtKeiriSekininshaFurigana.MaxLength = 30
        Me.txtKeiriSekininshaFurigana.Name = "txtKeiriSekininshaFurigana"
        Me.txtKeiriSekininshaFurigana.ReadOnly = True
        Me.txtKeiriSekininshaFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKeiriSekininshaFurigana.Size = New System.Drawing.Size(187, 20)
        Me.txtKeiriSekininshaFurigana.TabIndex = 15
        Me.txtKeiriSekininshaFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeF
        Me.JalnorexLine78.Location = New System.Drawing.Point(20, 1087)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(485, 1)
        Me.JalnorexLine78.TabIndex = 2596
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine132.Location = New System.Drawing.Point(680, 228)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine132.TabIndex = 2589
        Me.JalnorexLine132.TabStop = False
        '
        'lblHeadZenkiShisanTotal2
        '
        Appearance926.TextVAlignAsString = "Middle"
        Me.lblHeadZenkiShisanTotal2.Appearance = Appearance926
        Me.lblHeadZenkiShisanTotal2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadZenkiShisanTotal2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadZenkiShisanTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenkiShisanTotal2.JustifyFull = True
        Me.lblHeadZenkiShisanTotal2.Location = New System.Drawing.Point(516, 261)
        Me.lblHeadZenkiShisanTotal2.Name = "lblHeadZenkiShisanTotal2"
        Me.lblHeadZenkiShisanTotal2.Size = New System.Drawing.Size(152, 16)
        Me.lblHeadZenkiShisanTotal2.TabIndex = 2588
        Me.lblHeadZenkiShisanTotal2.Text = "資本金等の額"
        '
        'lblHeadZenkiShisanTotal1
        '
        Appearance927.TextVAlignAsString = "Middle"
        Me.lblHeadZenkiShisanTotal1.Appearance = Appearance927
        Me.lblHeadZenkiShisanTotal1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadZenkiShisanTotal1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadZenkiShisanTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenkiShisanTotal1.JustifyFull = True
        Me.lblHeadZenkiShisanTotal1.Location = New System.Drawing.Point(516, 243)
        Me.lblHeadZenkiShisanTotal1.Name = "lblHeadZenkiShisanTotal1"
        Me.lblHeadZenkiShisanTotal1.Size = New System.Drawing.Size(152, 16)
        Me.lblHeadZenkiShisanTotal1.TabIndex = 2587
        Me.lblHeadZenkiShisanTotal1.Text = "前期末現在の"
        '
        'txtHeadZenkiShisanTotal
        '
        Me.txtHeadZenkiShisanTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadZenkiShisanTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtHeadZenkiShisanTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadZenkiShisanTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadZenkiShisanTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadZenkiShisanTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenkiShisanTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenkiShisanTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZenkiShisanTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenkiShisanTotal.Location = New System.Drawing.Point(684, 249)
        Me.txtHeadZenkiShisanTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadZenkiShisanTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadZenkiShisanTotal.Name = "txtHeadZenkiShisanTotal"
        Me.txtHeadZenkiShisanTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtHeadZenkiShisanTotal.Size = New System.Drawing.Size(132, 20)
        Me.txtHeadZenkiShisanTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenkiShisanTotal.TabIndex = 21
        Me.txtHeadZenkiShisanTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHeadZenkiShisanTotal.Value = Nothing
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine95.Location = New System.Drawing.Point(306, 231)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(1, 49)
        Me.JalnorexLine95.TabIndex = 2585
        Me.JalnorexLine95.TabStop = False
        '
        'txtKanyoZeirishiTel
        '
        Me.txtKanyoZeirishiTel.IsOverWrite = False
        Me.txtKanyoZeirishiTel.Location = New System.Drawing.Point(658, 1357)
        Me.txtKanyoZeirishiTel.Name = "txtKanyoZeirishiTel"
        Me.txtKanyoZeirishiTel.Size = New System.Drawing.Size(145, 20)
        Me.txtKanyoZeirishiTel.TabIndex = 100
        Me.txtKanyoZeirishiTel.Tel = ""
        Me.txtKanyoZeirishiTel.Tel1 = ""
        Me.txtKanyoZeirishiTel.Tel2 = ""
        Me.txtKanyoZeirishiTel.Tel3 = ""
        Me.txtKanyoZeirishiTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanyoZeirishiTel.Value = ""
        '
        'txtHeadTel
        '
        Me.txtHeadTel.IsOverWrite = False
        Me.txtHeadTel.Location = New System.Drawing.Point(337, 151)
        Me.txtHeadTel.Name = "txtHeadTel"
        Me.txtHeadTel.Size = New System.Drawing.Size(147, 20)
        Me.txtHeadTel.TabIndex = 10
        Me.txtHeadTel.Tel = ""
        Me.txtHeadTel.Tel1 = ""
        Me.txtHeadTel.Tel2 = ""
        Me.txtHeadTel.Tel3 = ""
        Me.txtHeadTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadTel.Value = ""
        '
        'txtKingaku02
        '
        Me.txtKingaku02.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku02.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku02.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtKingaku02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku02.Location = New System.Drawing.Point(712, 430)
        Me.txtKingaku02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku02.Name = "txtKingaku02"
        Me.txtKingaku02.ReadOnly = True
        Me.txtKingaku02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKingaku02.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku02.TabIndex = 74
        Me.txtKingaku02.Value = Nothing
        '
        'txtEltaxTeishutsusakiGuide
        '
        Me.txtEltaxTeishutsusakiGuide.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEltaxTeishutsusakiGuide.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtEltaxTeishutsusakiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEltaxTeishutsusakiGuide.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEltaxTeishutsusakiGuide.Location = New System.Drawing.Point(172, 74)
        Me.txtEltaxTeishutsusakiGuide.MaxLength = 5
        Me.txtEltaxTeishutsusakiGuide.Name = "txtEltaxTeishutsusakiGuide"
        Me.txtEltaxTeishutsusakiGuide.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtEltaxTeishutsusakiGuide.Size = New System.Drawing.Size(16, 20)
        Me.txtEltaxTeishutsusakiGuide.TabIndex = 2
        '
        'picEtaxMark
        '
        Me.picEtaxMark.BorderShadowColor = System.Drawing.Color.Empty
        Me.picEtaxMark.Image = CType(resources.GetObject("picEtaxMark.Image"), Object)
        Me.picEtaxMark.Location = New System.Drawing.Point(7, 76)
        Me.picEtaxMark.Name = "picEtaxMark"
        Me.picEtaxMark.Size = New System.Drawing.Size(16, 16)
        Me.picEtaxMark.TabIndex = 2584
        '
        'txtChihoHouzinTokubetsu
        '
        Me.txtChihoHouzinTokubetsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoHouzinTokubetsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHouzinTokubetsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChihoHouzinTokubetsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChihoHouzinTokubetsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHouzinTokubetsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHouzinTokubetsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoHouzinTokubetsu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHouzinTokubetsu.Location = New System.Drawing.Point(388, 529)
        Me.txtChihoHouzinTokubetsu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHouzinTokubetsu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHouzinTokubetsu.Name = "txtChihoHouzinTokubetsu"
        Me.txtChihoHouzinTokubetsu.ReadOnly = True
        Me.txtChihoHouzinTokubetsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtChihoHouzinTokubetsu.Size = New System.Drawing.Size(108, 20)
        Me.txtChihoHouzinTokubetsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHouzinTokubetsu.TabIndex = 34
        Me.txtChihoHouzinTokubetsu.Value = Nothing
        '
        'txtKingaku21
        '
        Me.txtKingaku21.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku21.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku21.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku21.Location = New System.Drawing.Point(388, 472)
        Me.txtKingaku21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku21.Name = "txtKingaku21"
        Me.txtKingaku21.ReadOnly = True
        Me.txtKingaku21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKingaku21.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku21.TabIndex = 31
        Me.txtKingaku21.Value = Nothing
        '
        'txtKingaku20
        '
        Me.txtKingaku20.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku20.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku20.Location = New System.Drawing.Point(388, 444)
        Me.txtKingaku20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku20.Name = "txtKingaku20"
        Me.txtKingaku20.ReadOnly = True
        Me.txtKingaku20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKingaku20.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku20.TabIndex = 29
        Me.txtKingaku20.Value = Nothing
        '
        'txtKingaku19
        '
        Me.txtKingaku19.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku19.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku19.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku19.Location = New System.Drawing.Point(388, 416)
        Me.txtKingaku19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku19.Name = "txtKingaku19"
        Me.txtKingaku19.ReadOnly = True
        Me.txtKingaku19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKingaku19.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku19.TabIndex = 27
        Me.txtKingaku19.Value = Nothing
        '
        'txtKingaku18
        '
        Me.txtKingaku18.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKingaku18.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku18.Location = New System.Drawing.Point(388, 388)
        Me.txtKingaku18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku18.Name = "txtKingaku18"
        Me.txtKingaku18.ReadOnly = True
        Me.txtKingaku18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKingaku18.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku18.TabIndex = 25
        Me.txtKingaku18.Value = Nothing
        '
        'JalnorexLine180
        '
        Me.JalnorexLine180.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine180.Location = New System.Drawing.Point(680, 778)
        Me.JalnorexLine180.Name = "JalnorexLine180"
        Me.JalnorexLine180.Size = New System.Drawing.Size(1, 369)
        Me.JalnorexLine180.TabIndex = 2321
        Me.JalnorexLine180.TabStop = False
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine133.Location = New System.Drawing.Point(680, 1251)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine133.TabIndex = 2583
        Me.JalnorexLine133.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
    End Sub

End Class
