Partial Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows Form デザイナーで必要です。
    'Windows Form デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance242 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance241 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtHojinShinkokuShurui
        '
        Me.txtHojinShinkokuShurui.TabStop = False
        Me.txtHojinShinkokuShurui.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblChukanShinkokuKikan
        '
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblChukanShinkokuKikan.Appearance = Appearance79
        Me.lblChukanShinkokuKikan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChukanShinkokuKikan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChukanShinkokuKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanShinkokuKikan.JustifyFull = True
        Me.lblChukanShinkokuKikan.Location = New System.Drawing.Point(512, 1733)
        Me.lblChukanShinkokuKikan.Name = "lblChukanShinkokuKikan"
        Me.lblChukanShinkokuKikan.Size = New System.Drawing.Size(190, 24)
        Me.lblChukanShinkokuKikan.TabIndex = 2980
        Me.lblChukanShinkokuKikan.Text = "この申告が中間申告の場合の計算期間"
        '
        'txtCalcKikanFr
        '
        Me.txtCalcKikanFr.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCalcKikanFr.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtCalcKikanFr.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtCalcKikanFr.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtCalcKikanFr.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtCalcKikanFr.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtCalcKikanFr.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtCalcKikanFr.DropDownCalendar.UseHeaderFormat = True
        Me.txtCalcKikanFr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCalcKikanFr.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtCalcKikanFr.Location = New System.Drawing.Point(711, 1718)
        Me.txtCalcKikanFr.Name = "txtCalcKikanFr"
        Me.txtCalcKikanFr.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCalcKikanFr.ReadOnly = True
        Me.txtCalcKikanFr.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtCalcKikanFr.Size = New System.Drawing.Size(108, 20)
        Me.txtCalcKikanFr.TabIndex = 2981
        Me.txtCalcKikanFr.TabStop = False
        Me.txtCalcKikanFr.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtCalcKikanFr.Value = Nothing
        '
        'txtCalcKikanTo
        '
        Me.txtCalcKikanTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCalcKikanTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtCalcKikanTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtCalcKikanTo.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtCalcKikanTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtCalcKikanTo.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtCalcKikanTo.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtCalcKikanTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtCalcKikanTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCalcKikanTo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtCalcKikanTo.Location = New System.Drawing.Point(711, 1749)
        Me.txtCalcKikanTo.Name = "txtCalcKikanTo"
        Me.txtCalcKikanTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtCalcKikanTo.ReadOnly = True
        Me.txtCalcKikanTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtCalcKikanTo.Size = New System.Drawing.Size(108, 20)
        Me.txtCalcKikanTo.TabIndex = 2982
        Me.txtCalcKikanTo.TabStop = False
        Me.txtCalcKikanTo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtCalcKikanTo.Value = Nothing
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine116.Location = New System.Drawing.Point(508, 1670)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine116.TabIndex = 2983
        Me.JalnorexLine116.TabStop = False
        '
        'JalnorexLine141
        '
        Me.JalnorexLine141.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine141.Location = New System.Drawing.Point(509, 1707)
        Me.JalnorexLine141.Name = "JalnorexLine141"
        Me.JalnorexLine141.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine141.TabIndex = 2984
        Me.JalnorexLine141.TabStop = False
        '
        'txtKokugaiKanren
        '
        Me.txtKokugaiKanren.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokugaiKanren.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokugaiKanren.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKokugaiKanren.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokugaiKanren.Location = New System.Drawing.Point(803, 1789)
        Me.txtKokugaiKanren.Name = "txtKokugaiKanren"
        Me.txtKokugaiKanren.ReadOnly = True
        Me.txtKokugaiKanren.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKokugaiKanren.Size = New System.Drawing.Size(19, 20)
        Me.txtKokugaiKanren.TabIndex = 2988
        Me.txtKokugaiKanren.TabStop = False
        Me.txtKokugaiKanren.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine167
        '
        Me.JalnorexLine167.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine167.Location = New System.Drawing.Point(684, 1781)
        Me.JalnorexLine167.Name = "JalnorexLine167"
        Me.JalnorexLine167.Size = New System.Drawing.Size(1, 37)
        Me.JalnorexLine167.TabIndex = 2989
        Me.JalnorexLine167.TabStop = False
        '
        'JalnorexLine168
        '
        Me.JalnorexLine168.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine168.Location = New System.Drawing.Point(741, 1634)
        Me.JalnorexLine168.Name = "JalnorexLine168"
        Me.JalnorexLine168.Size = New System.Drawing.Size(1, 37)
        Me.JalnorexLine168.TabIndex = 2990
        Me.JalnorexLine168.TabStop = False
        '
        'JalnorexLine194
        '
        Me.JalnorexLine194.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine194.Location = New System.Drawing.Point(768, 1634)
        Me.JalnorexLine194.Name = "JalnorexLine194"
        Me.JalnorexLine194.Size = New System.Drawing.Size(1, 37)
        Me.JalnorexLine194.TabIndex = 2991
        Me.JalnorexLine194.TabStop = False
        '
        'JalnorexLine203
        '
        Me.JalnorexLine203.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine203.Location = New System.Drawing.Point(799, 1634)
        Me.JalnorexLine203.Name = "JalnorexLine203"
        Me.JalnorexLine203.Size = New System.Drawing.Size(1, 37)
        Me.JalnorexLine203.TabIndex = 2992
        Me.JalnorexLine203.TabStop = False
        '
        'JalnorexLine204
        '
        Me.JalnorexLine204.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine204.LineWidth = 2
        Me.JalnorexLine204.Location = New System.Drawing.Point(400, 1874)
        Me.JalnorexLine204.Name = "JalnorexLine204"
        Me.JalnorexLine204.Size = New System.Drawing.Size(426, 79)
        Me.JalnorexLine204.TabIndex = 2997
        Me.JalnorexLine204.TabStop = False
        '
        'lblZeirishiName1
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Bottom"
        Me.lblZeirishiName1.Appearance = Appearance27
        Me.lblZeirishiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiName1.JustifyFull = True
        Me.lblZeirishiName1.JustifyPaddingLeft = 1
        Me.lblZeirishiName1.JustifyPaddingRight = 1
        Me.lblZeirishiName1.Location = New System.Drawing.Point(406, 1886)
        Me.lblZeirishiName1.Name = "lblZeirishiName1"
        Me.lblZeirishiName1.Size = New System.Drawing.Size(86, 24)
        Me.lblZeirishiName1.TabIndex = 2998
        Me.lblZeirishiName1.Text = "関与税理士"
        '
        'lblZeirishiName2
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Top"
        Me.lblZeirishiName2.Appearance = Appearance54
        Me.lblZeirishiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiName2.JustifyFull = True
        Me.lblZeirishiName2.JustifyPaddingLeft = 1
        Me.lblZeirishiName2.JustifyPaddingRight = 1
        Me.lblZeirishiName2.Location = New System.Drawing.Point(406, 1916)
        Me.lblZeirishiName2.Name = "lblZeirishiName2"
        Me.lblZeirishiName2.Size = New System.Drawing.Size(86, 24)
        Me.lblZeirishiName2.TabIndex = 2999
        Me.lblZeirishiName2.Text = "署名"
        '
        'txtJimushoName
        '
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.HighlightText = True
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(502, 1879)
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoName.Size = New System.Drawing.Size(316, 20)
        Me.txtJimushoName.TabIndex = 81
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeirishiName
        '
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.HighlightText = True
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(502, 1904)
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeirishiName.Size = New System.Drawing.Size(316, 20)
        Me.txtZeirishiName.TabIndex = 82
        Me.txtZeirishiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblZeirishiTel
        '
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblZeirishiTel.Appearance = Appearance102
        Me.lblZeirishiTel.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeirishiTel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeirishiTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel.Location = New System.Drawing.Point(619, 1930)
        Me.lblZeirishiTel.Name = "lblZeirishiTel"
        Me.lblZeirishiTel.Size = New System.Drawing.Size(205, 16)
        Me.lblZeirishiTel.TabIndex = 3002
        Me.lblZeirishiTel.Text = "(電話　　　　　　　       　   )"
        '
        'txtZeirishiTel
        '
        Me.txtZeirishiTel.IsOverWrite = False
        Me.txtZeirishiTel.Location = New System.Drawing.Point(658, 1928)
        Me.txtZeirishiTel.Name = "txtZeirishiTel"
        Me.txtZeirishiTel.Size = New System.Drawing.Size(153, 21)
        Me.txtZeirishiTel.TabIndex = 83
        Me.txtZeirishiTel.Tel = ""
        Me.txtZeirishiTel.Tel1 = ""
        Me.txtZeirishiTel.Tel2 = ""
        Me.txtZeirishiTel.Tel3 = ""
        Me.txtZeirishiTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiTel.Value = ""
        '
        'JalnorexLine240
        '
        Me.JalnorexLine240.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine240.Location = New System.Drawing.Point(495, 1874)
        Me.JalnorexLine240.Name = "JalnorexLine240"
        Me.JalnorexLine240.Size = New System.Drawing.Size(1, 77)
        Me.JalnorexLine240.TabIndex = 3004
        Me.JalnorexLine240.TabStop = False
        '
        'txtKakuteiToukiJigyoZeiChukanGaku
        '
        Me.txtKakuteiToukiJigyoZeiChukanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKakuteiToukiJigyoZeiChukanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiToukiJigyoZeiChukanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKakuteiToukiJigyoZeiChukanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiToukiJigyoZeiChukanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Location = New System.Drawing.Point(392, 1105)
        Me.txtKakuteiToukiJigyoZeiChukanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiToukiJigyoZeiChukanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Name = "txtKakuteiToukiJigyoZeiChukanGaku"
        Me.txtKakuteiToukiJigyoZeiChukanGaku.ReadOnly = True
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Size = New System.Drawing.Size(108, 14)
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiJigyoZeiChukanGaku.TabIndex = 48
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Value = Nothing
        '
        'ProvisionalBusinessTaxDeductionAmountText
        '
        Me.ProvisionalBusinessTaxDeductionAmountText.BackColor = System.Drawing.Color.White
        Me.ProvisionalBusinessTaxDeductionAmountText.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ProvisionalBusinessTaxDeductionAmountText.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.ProvisionalBusinessTaxDeductionAmountText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ProvisionalBusinessTaxDeductionAmountText.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ProvisionalBusinessTaxDeductionAmountText.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.ProvisionalBusinessTaxDeductionAmountText.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.ProvisionalBusinessTaxDeductionAmountText.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ProvisionalBusinessTaxDeductionAmountText.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.ProvisionalBusinessTaxDeductionAmountText.Location = New System.Drawing.Point(392, 1078)
        Me.ProvisionalBusinessTaxDeductionAmountText.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.ProvisionalBusinessTaxDeductionAmountText.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.ProvisionalBusinessTaxDeductionAmountText.Name = "txtKasoKeiriJigyoZeiKojoGaku"
        Me.ProvisionalBusinessTaxDeductionAmountText.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.ProvisionalBusinessTaxDeductionAmountText.Size = New System.Drawing.Size(108, 20)
        Me.ProvisionalBusinessTaxDeductionAmountText.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.ProvisionalBusinessTaxDeductionAmountText.TabIndex = 47
        Me.ProvisionalBusinessTaxDeductionAmountText.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.ProvisionalBusinessTaxDeductionAmountText.Value = Nothing
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine39.Location = New System.Drawing.Point(504, 376)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(5, 1443)
        Me.JalnorexLine39.TabIndex = 1712
        Me.JalnorexLine39.TabStop = False
        '
        'txtD3ChukanShunyuGaku
        '
        Me.txtD3ChukanShunyuGaku.BackColor = System.Drawing.Color.White
        Me.txtD3ChukanShunyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ChukanShunyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtD3ChukanShunyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ChukanShunyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ChukanShunyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ChukanShunyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ChukanShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ChukanShunyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ChukanShunyuGaku.Location = New System.Drawing.Point(392, 1274)
        Me.txtD3ChukanShunyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ChukanShunyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ChukanShunyuGaku.Name = "txtD3ChukanShunyuGaku"
        Me.txtD3ChukanShunyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ChukanShunyuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ChukanShunyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ChukanShunyuGaku.TabIndex = 56
        Me.txtD3ChukanShunyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ChukanShunyuGaku.Value = Nothing
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine125.Location = New System.Drawing.Point(20, 1349)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(485, 1)
        Me.JalnorexLine125.TabIndex = 3049
        Me.JalnorexLine125.TabStop = False
        '
        'lbllaw72_2_1_1a
        '
        Appearance241.TextHAlignAsString = "Center"
        Appearance241.TextVAlignAsString = "Middle"
        Me.lbllaw72_2_1_1a.Appearance = Appearance241
        Me.lbllaw72_2_1_1a.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbllaw72_2_1_1a.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbllaw72_2_1_1a.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lbllaw72_2_1_1a.Location = New System.Drawing.Point(6, 434)
        Me.lbllaw72_2_1_1a.Name = "lbllaw72_2_1_1a"
        Me.lbllaw72_2_1_1a.Size = New System.Drawing.Size(10, 270)
        Me.lbllaw72_2_1_1a.TabIndex = 3050
        Me.lbllaw72_2_1_1a.Text = "法第七十二条の二第一項"
        '
        'lblD1Shotokuwari
        '
        Appearance242.TextHAlignAsString = "Center"
        Appearance242.TextVAlignAsString = "Middle"
        Me.lblD1Shotokuwari.Appearance = Appearance242
        Me.lblD1Shotokuwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1Shotokuwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1Shotokuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1Shotokuwari.Location = New System.Drawing.Point(38, 405)
        Me.lblD1Shotokuwari.Name = "lblD1Shotokuwari"
        Me.lblD1Shotokuwari.Size = New System.Drawing.Size(12, 186)
        Me.lblD1Shotokuwari.TabIndex = 3051
        Me.lblD1Shotokuwari.Text = "所　得　割"
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine81.Location = New System.Drawing.Point(34, 401)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 639)
        Me.JalnorexLine81.TabIndex = 3052
        Me.JalnorexLine81.TabStop = False
        '
        'MainPanel
        '
        Me.MainPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MainPanel.AutoScroll = True
        Me.MainPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.MainPanel.Controls.Add(Me.JalnorexLine181)
        Me.MainPanel.Controls.Add(Me.pnlShihonkin)
        Me.MainPanel.Controls.Add(Me.JalnorexLine16)
        Me.MainPanel.Controls.Add(Me.JalnorexLine8)
        Me.MainPanel.Controls.Add(Me.lblGaikeiKazeiKbn)
        Me.MainPanel.Controls.Add(Me.JalnorexLine37)
        Me.MainPanel.Controls.Add(Me.txtGaikeiKazeiKbn)
        Me.MainPanel.Controls.Add(Me.JalnorexLine34)
        Me.MainPanel.Controls.Add(Me.JalnorexLine28)
        Me.MainPanel.Controls.Add(Me.txtKaisanShihonShihonJoyokinGassanGaku)
        Me.MainPanel.Controls.Add(Me.txtShihonShihonJoyokinGassanGaku)
        Me.MainPanel.Controls.Add(Me.JalnorexLine32)
        Me.MainPanel.Controls.Add(Me.txtHeadKaisanShihonKingaku)
        Me.MainPanel.Controls.Add(Me.lblHeadKaisanShihonKingaku3)
        Me.MainPanel.Controls.Add(Me.JalnorexLine6)
        Me.MainPanel.Controls.Add(Me.txtKimatsuShihonGassan)
        Me.MainPanel.Controls.Add(Me.JalnorexLine26)
        Me.MainPanel.Controls.Add(Me.lblHeadKimatsuShihonKingaku2)
        Me.MainPanel.Controls.Add(Me.lblKimatsuShihonGassan1)
        Me.MainPanel.Controls.Add(Me.lblHeadKimatsuShihonKingaku1)
        Me.MainPanel.Controls.Add(Me.txtHiChushoHojinKbn)
        Me.MainPanel.Controls.Add(Me.lblKimatsuShihonGassan2)
        Me.MainPanel.Controls.Add(Me.JalnorexLine17)
        Me.MainPanel.Controls.Add(Me.txtHeadKimatsuShihonKingaku)
        Me.MainPanel.Controls.Add(Me.lblHiChushoHojinKbn1)
        Me.MainPanel.Controls.Add(Me.lblHiChushoHojinKbn2)
        Me.MainPanel.Controls.Add(Me.txtKimatsuShihonto)
        Me.MainPanel.Controls.Add(Me.lblHeadKeiriKana)
        Me.MainPanel.Controls.Add(Me.JalnorexLine114)
        Me.MainPanel.Controls.Add(Me.lblKimatsuShihonto1)
        Me.MainPanel.Controls.Add(Me.lblHeadKeiriName)
        Me.MainPanel.Controls.Add(Me.txtKeiriSekininshaFurigana)
        Me.MainPanel.Controls.Add(Me.txtHeadKeiriName)
        Me.MainPanel.Controls.Add(Me.JalnorexLine35)
        Me.MainPanel.Controls.Add(Me.txtHeadShumoku)
        Me.MainPanel.Controls.Add(Me.lblHeadShumoku)
        Me.MainPanel.Controls.Add(Me.lblKaisanShihonShihonJoyokinGassanGaku2)
        Me.MainPanel.Controls.Add(Me.lblShihonShihonJoyokinGassanGaku2)
        Me.MainPanel.Controls.Add(Me.lblShihonShihonJoyokinGassanGaku1)
        Me.MainPanel.Controls.Add(Me.txtHeadHojin)
        Me.MainPanel.Controls.Add(Me.txtHeadAddress2)
        Me.MainPanel.Controls.Add(Me.txtHeadAddress1)
        Me.MainPanel.Controls.Add(Me.txtHojinNozeichiAddress1)
        Me.MainPanel.Controls.Add(Me.cboYokuChukan)
        Me.MainPanel.Controls.Add(Me.lblToukiChihohoujin0)
        Me.MainPanel.Controls.Add(Me.lblD3ShotokuwariSogaku1)
        Me.MainPanel.Controls.Add(Me.lblD3ShotokuwariSogaku2)
        Me.MainPanel.Controls.Add(Me.lblD1ShotokuwariSogakuKazeiGaku1)
        Me.MainPanel.Controls.Add(Me.lblD1ShotokuwariSogakuKazeiGaku2)
        Me.MainPanel.Controls.Add(Me.txtD1ChukanShihonGaku)
        Me.MainPanel.Controls.Add(Me.txtChohyoSakuseiKbn)
        Me.MainPanel.Controls.Add(Me.cboChohyoSakuseiAutoHandanKbn)
        Me.MainPanel.Controls.Add(Me.lblChohyoSakuseiAutoHandanKbn)
        Me.MainPanel.Controls.Add(Me.txtD1FukakachiZeiRitsu)
        Me.MainPanel.Controls.Add(Me.txtD1ShihonZeiRitsu)
        Me.MainPanel.Controls.Add(Me.txtD3ShihonZeiRitsu)
        Me.MainPanel.Controls.Add(Me.txtD3FukakachiZeiRitsu)
        Me.MainPanel.Controls.Add(Me.txtD3ShotokuwariZeiRitsu)
        Me.MainPanel.Controls.Add(Me.lblPct35)
        Me.MainPanel.Controls.Add(Me.lblPct37)
        Me.MainPanel.Controls.Add(Me.lblPct43)
        Me.MainPanel.Controls.Add(Me.lblPct45)
        Me.MainPanel.Controls.Add(Me.txtD3NofuJigyoZeiFukakachiGaku)
        Me.MainPanel.Controls.Add(Me.txtD3NofuJigyoZeiShihonGaku)
        Me.MainPanel.Controls.Add(Me.txtD1NofuJigyoZeiShihonGaku)
        Me.MainPanel.Controls.Add(Me.txtD1NofuJigyoZeiFukakachiGaku)
        Me.MainPanel.Controls.Add(Me.txtD3ChukanFukakachiGaku)
        Me.MainPanel.Controls.Add(Me.txtD3ChukanShihonGaku)
        Me.MainPanel.Controls.Add(Me.txtD1ChukanFukakachiGaku)
        Me.MainPanel.Controls.Add(Me.txtD3ShihonZeiGaku)
        Me.MainPanel.Controls.Add(Me.txtD3FukakachiZeiGaku)
        Me.MainPanel.Controls.Add(Me.txtD1ShihonZeiGaku)
        Me.MainPanel.Controls.Add(Me.txtD1FukakachiZeiGaku)
        Me.MainPanel.Controls.Add(Me.txtD3FukakachiSogaku)
        Me.MainPanel.Controls.Add(Me.txtD3FukakachiKazeiGaku)
        Me.MainPanel.Controls.Add(Me.txtD3ShihonSogaku)
        Me.MainPanel.Controls.Add(Me.txtD3ShihonKazeiGaku)
        Me.MainPanel.Controls.Add(Me.txtD1FukakachiSogaku)
        Me.MainPanel.Controls.Add(Me.txtD1FukakachiKazeiGaku)
        Me.MainPanel.Controls.Add(Me.txtD1ShihonSogaku)
        Me.MainPanel.Controls.Add(Me.txtD1ShihonKazeiGaku)
        Me.MainPanel.Controls.Add(Me.txtD3ShunyuZeiRitsu)
        Me.MainPanel.Controls.Add(Me.txtShunyuwariZeiritsu)
        Me.MainPanel.Controls.Add(Me.txtShotokuwariZeiritsu)
        Me.MainPanel.Controls.Add(Me.txtD1Shotokuwari400UnderZeiRitsu)
        Me.MainPanel.Controls.Add(Me.txtD1Shotokuwari800OverZeiRitsu)
        Me.MainPanel.Controls.Add(Me.txtD1Shotokuwari800UnderZeiRitsu)
        Me.MainPanel.Controls.Add(Me.txtD1ShotokuwariKeigenZeiRitsu)
        Me.MainPanel.Controls.Add(Me.JalnorexLine139)
        Me.MainPanel.Controls.Add(Me.lblCaseTokyo3)
        Me.MainPanel.Controls.Add(Me.lblCaseTokyo4)
        Me.MainPanel.Controls.Add(Me.lblNo74)
        Me.MainPanel.Controls.Add(Me.JalnorexLine80)
        Me.MainPanel.Controls.Add(Me.lblKojoChokaKasanGaku)
        Me.MainPanel.Controls.Add(Me.JalnorexLine214)
        Me.MainPanel.Controls.Add(Me.picEtaxMark)
        Me.MainPanel.Controls.Add(Me.txtToukiChihohoujin)
        Me.MainPanel.Controls.Add(Me.NumberLabel26)
        Me.MainPanel.Controls.Add(Me.txtKakuteiToukiHojinZeiwariGaku)
        Me.MainPanel.Controls.Add(Me.txtKintowariKakuteiKintowariGaku)
        Me.MainPanel.Controls.Add(Me.txtKintowariKakuteiKintowariChukanGaku)
        Me.MainPanel.Controls.Add(Me.txtKakuteiToukiHojinZeiwariChukanGaku)
        Me.MainPanel.Controls.Add(Me.txtKakuteiToukiJigyoZeiGaku)
        Me.MainPanel.Controls.Add(Me.lblSashihiki3)
        Me.MainPanel.Controls.Add(Me.lblSashihiki4)
        Me.MainPanel.Controls.Add(Me.lblSashihiki2)
        Me.MainPanel.Controls.Add(Me.txtD1ShotokuwariZeiTotal)
        Me.MainPanel.Controls.Add(Me.lblTotalChihohojin8)
        Me.MainPanel.Controls.Add(Me.lblTotalChihohojin7)
        Me.MainPanel.Controls.Add(Me.JalnorexLine74)
        Me.MainPanel.Controls.Add(Me.lblJigyoZeiTotal7)
        Me.MainPanel.Controls.Add(Me.txtNofuHojinZeiwariGaku)
        Me.MainPanel.Controls.Add(Me.txtKasoKeiriHojinZeiwariKojoGaku)
        Me.MainPanel.Controls.Add(Me.txtForeignHojinKojoGaku)
        Me.MainPanel.Controls.Add(Me.txtSozeiHojinZeiwariKojoGaku)
        Me.MainPanel.Controls.Add(Me.lblD1Shotokuwari2)
        Me.MainPanel.Controls.Add(Me.lblD1Shotokuwari4)
        Me.MainPanel.Controls.Add(Me.lblD1Shotokuwari3)
        Me.MainPanel.Controls.Add(Me.lblD1Shotokuwari800Over1)
        Me.MainPanel.Controls.Add(Me.JalnorexLine39)
        Me.MainPanel.Controls.Add(Me.JalnorexLine33)
        Me.MainPanel.Controls.Add(Me.lblNofuJigyoZeiGaku5)
        Me.MainPanel.Controls.Add(Me.lblNofuJigyoZeiGaku3)
    End Sub

End Class
