Partial Class frmHtsC06Sono2_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim JalnorexLabel1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblHojinShinkokuShurui
        '
        Me.lblHojinShinkokuShurui.Location = New System.Drawing.Point(512, 1675)
        Me.lblHojinShinkokuShurui.Name = "lblHojinShinkokuShurui"
        Me.lblHojinShinkokuShurui.Size = New System.Drawing.Size(188, 26)
        Me.lblHojinShinkokuShurui.TabIndex = 2978
        Me.lblHojinShinkokuShurui.Text = "法人税の申告書の種類"
        '
        'txtHojinShinkokuShurui
        '
        Me.txtHojinShinkokuShurui.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinShinkokuShurui.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinShinkokuShurui.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinShinkokuShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinShinkokuShurui.Location = New System.Drawing.Point(741, 1679)
        Me.txtHojinShinkokuShurui.Name = "txtHojinShinkokuShurui"
        Me.txtHojinShinkokuShurui.ReadOnly = True
        Me.txtHojinShinkokuShurui.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinShinkokuShurui.Size = New System.Drawing.Size(49, 20)
        Me.txtHojinShinkokuShurui.TabIndex = 2979
        Me.txtHojinShinkokuShurui.TabStop = False
        Me.txtHojinShinkokuShurui.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblChukanShinkokuKikan
        '
        JalnorexLabel1.TextVAlignAsString = "Middle"
        Me.lblChukanShinkokuKikan.Appearance = JalnorexLabel1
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
        Me.txtCalcKikanFr.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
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
        Me.txtCalcKikanTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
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
        Me.JalnorexLine116.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine116.Location = New System.Drawing.Point(508, 1670)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine116.TabIndex = 2983
        Me.JalnorexLine116.TabStop = False
        '
        'JalnorexLine141
        '
        Me.JalnorexLine141.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine141.Location = New System.Drawing.Point(509, 1707)
        Me.JalnorexLine141.Name = "JalnorexLine141"
        Me.JalnorexLine141.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine141.TabIndex = 2984
        Me.JalnorexLine141.TabStop = False
        '
        'txtYokuChukan
        '
        Me.txtYokuChukan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokuChukan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokuChukan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokuChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokuChukan.Location = New System.Drawing.Point(642, 1789)
        Me.txtYokuChukan.Name = "txtYokuChukan"
        Me.txtYokuChukan.ReadOnly = True
        Me.txtYokuChukan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokuChukan.Size = New System.Drawing.Size(19, 20)
        Me.txtYokuChukan.TabIndex = 2986
        Me.txtYokuChukan.TabStop = False
        Me.txtYokuChukan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKokugaiKanren
        '
        Me.txtKokugaiKanren.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokugaiKanren.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokugaiKanren.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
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
        Me.JalnorexLine167.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine167.Location = New System.Drawing.Point(663, 1781)
        Me.JalnorexLine167.Name = "JalnorexLine167"
        Me.JalnorexLine167.Size = New System.Drawing.Size(1, 37)
        Me.JalnorexLine167.TabIndex = 2989
        Me.JalnorexLine167.TabStop = False
        '
        'JalnorexLine168
        '
        Me.JalnorexLine168.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine168.Location = New System.Drawing.Point(741, 1634)
        Me.JalnorexLine168.Name = "JalnorexLine168"
        Me.JalnorexLine168.Size = New System.Drawing.Size(1, 37)
        Me.JalnorexLine168.TabIndex = 2990
        Me.JalnorexLine168.TabStop = False
        '
        'JalnorexLine194
        '
        Me.JalnorexLine194.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine194.Location = New System.Drawing.Point(768, 1634)
        Me.JalnorexLine194.Name = "JalnorexLine194"
        Me.JalnorexLine194.Size = New System.Drawing.Size(1, 37)
        Me.JalnorexLine194.TabIndex = 2991
        Me.JalnorexLine194.TabStop = False
        '
        'JalnorexLine203
        '
        Me.JalnorexLine203.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine203.Location = New System.Drawing.Point(799, 1634)
        Me.JalnorexLine203.Name = "JalnorexLine203"
        Me.JalnorexLine203.Size = New System.Drawing.Size(1, 37)
        Me.JalnorexLine203.TabIndex = 2992
        Me.JalnorexLine203.TabStop = False
        '
        'JalnorexLine204
        '
        Me.JalnorexLine204.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine204.LineWidth = 2
        Me.JalnorexLine204.Location = New System.Drawing.Point(400, 1824)
        Me.JalnorexLine204.Name = "JalnorexLine204"
        Me.JalnorexLine204.Size = New System.Drawing.Size(426, 79)
        Me.JalnorexLine204.TabIndex = 2997
        Me.JalnorexLine204.TabStop = False
        '
        'lblZeirishiName1
        '
        JalnorexLabel2.TextHAlignAsString = "Center"
        JalnorexLabel2.TextVAlignAsString = "Bottom"
        Me.lblZeirishiName1.Appearance = JalnorexLabel2
        Me.lblZeirishiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiName1.JustifyFull = True
        Me.lblZeirishiName1.JustifyPaddingLeft = 1
        Me.lblZeirishiName1.JustifyPaddingRight = 1
        Me.lblZeirishiName1.Location = New System.Drawing.Point(406, 1836)
        Me.lblZeirishiName1.Name = "lblZeirishiName1"
        Me.lblZeirishiName1.Size = New System.Drawing.Size(86, 24)
        Me.lblZeirishiName1.TabIndex = 2998
        Me.lblZeirishiName1.Text = "関与税理士"
        '
        'lblZeirishiName2
        '
        JalnorexLabel3.TextHAlignAsString = "Center"
        JalnorexLabel3.TextVAlignAsString = "Top"
        Me.lblZeirishiName2.Appearance = JalnorexLabel3
        Me.lblZeirishiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiName2.JustifyFull = True
        Me.lblZeirishiName2.JustifyPaddingLeft = 1
        Me.lblZeirishiName2.JustifyPaddingRight = 1
        Me.lblZeirishiName2.Location = New System.Drawing.Point(406, 1866)
        Me.lblZeirishiName2.Name = "lblZeirishiName2"
        Me.lblZeirishiName2.Size = New System.Drawing.Size(86, 24)
        Me.lblZeirishiName2.TabIndex = 2999
        Me.lblZeirishiName2.Text = "署名"
        '
        'txtJimushoName
        '
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.HighlightText = True
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(502, 1829)
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoName.Size = New System.Drawing.Size(316, 20)
        Me.txtJimushoName.TabIndex = 80
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeirishiName
        '
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.HighlightText = True
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(502, 1854)
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeirishiName.Size = New System.Drawing.Size(316, 20)
        Me.txtZeirishiName.TabIndex = 81
        Me.txtZeirishiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblZeirishiTel
        '
        JalnorexLabel4.TextVAlignAsString = "Middle"
        Me.lblZeirishiTel.Appearance = JalnorexLabel4
        Me.lblZeirishiTel.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeirishiTel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeirishiTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel.Location = New System.Drawing.Point(619, 1880)
        Me.lblZeirishiTel.Name = "lblZeirishiTel"
        Me.lblZeirishiTel.Size = New System.Drawing.Size(205, 16)
        Me.lblZeirishiTel.TabIndex = 3002
        Me.lblZeirishiTel.Text = "(電話　　　　　　　       　   )"
        '
        'txtZeirishiTel
        '
        Me.txtZeirishiTel.IsOverWrite = False
        Me.txtZeirishiTel.Location = New System.Drawing.Point(658, 1878)
        Me.txtZeirishiTel.Name = "txtZeirishiTel"
        Me.txtZeirishiTel.Size = New System.Drawing.Size(153, 21)
        Me.txtZeirishiTel.TabIndex = 82
        Me.txtZeirishiTel.Tel = ""
        Me.txtZeirishiTel.Tel1 = ""
        Me.txtZeirishiTel.Tel2 = ""
        Me.txtZeirishiTel.Tel3 = ""
        Me.txtZeirishiTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiTel.Value = ""
        '
        'JalnorexLine240
        '
        Me.JalnorexLine240.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine240.Location = New System.Drawing.Point(495, 1824)
        Me.JalnorexLine240.Name = "JalnorexLine240"
        Me.JalnorexLine240.Size = New System.Drawing.Size(1, 77)
        Me.JalnorexLine240.TabIndex = 3004
        Me.JalnorexLine240.TabStop = False
        '
        'txtKakuteiToukiJigyoZeiChukanGaku
        '
        Me.txtKakuteiToukiJigyoZeiChukanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKakuteiToukiJigyoZeiChukanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiToukiJigyoZeiChukanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtKakuteiToukiJigyoZeiChukanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiToukiJigyoZeiChukanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Location = New System.Drawing.Point(392, 1105)
        Me.txtKakuteiToukiJigyoZeiChukanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiToukiJigyoZeiChukanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Name = "txtKakuteiToukiJigyoZeiChukanGaku"
        Me.txtKakuteiToukiJigyoZeiChukanGaku.ReadOnly = True
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Size = New System.Drawing.Size(108, 14)
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiJigyoZeiChukanGaku.TabIndex = 48
        Me.txtKakuteiToukiJigyoZeiChukanGaku.Value = Nothing
        '
        'txtKasoKeiriJigyoZeiKojoGaku
        '
        Me.txtKasoKeiriJigyoZeiKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtKasoKeiriJigyoZeiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasoKeiriJigyoZeiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtKasoKeiriJigyoZeiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasoKeiriJigyoZeiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKasoKeiriJigyoZeiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriJigyoZeiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriJigyoZeiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasoKeiriJigyoZeiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriJigyoZeiKojoGaku.Location = New System.Drawing.Point(392, 1078)
        Me.txtKasoKeiriJigyoZeiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasoKeiriJigyoZeiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasoKeiriJigyoZeiKojoGaku.Name = "txtKasoKeiriJigyoZeiKojoGaku"
        Me.txtKasoKeiriJigyoZeiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasoKeiriJigyoZeiKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKasoKeiriJigyoZeiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriJigyoZeiKojoGaku.TabIndex = 47
        Me.txtKasoKeiriJigyoZeiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasoKeiriJigyoZeiKojoGaku.Value = Nothing
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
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
        Me.txtD3ChukanShunyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtD3ChukanShunyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ChukanShunyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ChukanShunyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ChukanShunyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ChukanShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ChukanShunyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ChukanShunyuGaku.Location = New System.Drawing.Point(392, 1274)
        Me.txtD3ChukanShunyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ChukanShunyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ChukanShunyuGaku.Name = "txtD3ChukanShunyuGaku"
        Me.txtD3ChukanShunyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ChukanShunyuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ChukanShunyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ChukanShunyuGaku.TabIndex = 56
        Me.txtD3ChukanShunyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ChukanShunyuGaku.Value = Nothing
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine125.Location = New System.Drawing.Point(20, 1349)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(485, 1)
        Me.JalnorexLine125.TabIndex = 3049
        Me.JalnorexLine125.TabStop = False
        '
        'lbllaw72_2_1_1a
        '
        JalnorexLabel5.TextHAlignAsString = "Center"
        JalnorexLabel5.TextVAlignAsString = "Middle"
        Me.lbllaw72_2_1_1a.Appearance = JalnorexLabel5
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
        JalnorexLabel6.TextHAlignAsString = "Center"
        JalnorexLabel6.TextVAlignAsString = "Middle"
        Me.lblD1Shotokuwari.Appearance = JalnorexLabel6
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
        Me.JalnorexLine81.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine81.Location = New System.Drawing.Point(34, 401)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 639)
        Me.JalnorexLine81.TabIndex = 3052
        Me.JalnorexLine81.TabStop = False
        '
        'pnlHtsC06
        '
        Me.pnlHtsC06.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHtsC06.AutoScroll = True
        Me.pnlHtsC06.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsC06.Controls.Add(Me.lblToukiChihohoujin0)
        Me.pnlHtsC06.Controls.Add(Me.lblD3ShotokuwariSogaku1)
        Me.pnlHtsC06.Controls.Add(Me.lblD3ShotokuwariSogaku2)
        Me.pnlHtsC06.Controls.Add(Me.lblD1ShotokuwariSogakuKazeiGaku1)
        Me.pnlHtsC06.Controls.Add(Me.lblD1ShotokuwariSogakuKazeiGaku2)
        Me.pnlHtsC06.Controls.Add(Me.txtD1ChukanShihonGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtChohyoSakuseiKbn)
        Me.pnlHtsC06.Controls.Add(Me.cboChohyoSakuseiAutoHandanKbn)
        Me.pnlHtsC06.Controls.Add(Me.lblChohyoSakuseiAutoHandanKbn)
        Me.pnlHtsC06.Controls.Add(Me.txtD1FukakachiZeiRitsu)
        Me.pnlHtsC06.Controls.Add(Me.txtD1ShihonZeiRitsu)
        Me.pnlHtsC06.Controls.Add(Me.txtD3ShihonZeiRitsu)
        Me.pnlHtsC06.Controls.Add(Me.txtD3FukakachiZeiRitsu)
        Me.pnlHtsC06.Controls.Add(Me.txtD3ShotokuwariZeiRitsu)
        Me.pnlHtsC06.Controls.Add(Me.lblPct35)
        Me.pnlHtsC06.Controls.Add(Me.lblPct37)
        Me.pnlHtsC06.Controls.Add(Me.lblPct43)
        Me.pnlHtsC06.Controls.Add(Me.lblPct45)
        Me.pnlHtsC06.Controls.Add(Me.txtD3NofuJigyoZeiFukakachiGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD3NofuJigyoZeiShihonGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD1NofuJigyoZeiShihonGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD1NofuJigyoZeiFukakachiGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD3ChukanFukakachiGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD3ChukanShihonGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD1ChukanFukakachiGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD3ShihonZeiGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD3FukakachiZeiGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD1ShihonZeiGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD1FukakachiZeiGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD3FukakachiSogaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD3FukakachiKazeiGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD3ShihonSogaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD3ShihonKazeiGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD1FukakachiSogaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD1FukakachiKazeiGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD1ShihonSogaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD1ShihonKazeiGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtD3ShunyuZeiRitsu)
        Me.pnlHtsC06.Controls.Add(Me.txtShunyuwariZeiritsu)
        Me.pnlHtsC06.Controls.Add(Me.txtShotokuwariZeiritsu)
        Me.pnlHtsC06.Controls.Add(Me.txtD1Shotokuwari400UnderZeiRitsu)
        Me.pnlHtsC06.Controls.Add(Me.txtD1Shotokuwari800OverZeiRitsu)
        Me.pnlHtsC06.Controls.Add(Me.txtD1Shotokuwari800UnderZeiRitsu)
        Me.pnlHtsC06.Controls.Add(Me.txtD1ShotokuwariKeigenZeiRitsu)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine139)
        Me.pnlHtsC06.Controls.Add(Me.lblCaseTokyo3)
        Me.pnlHtsC06.Controls.Add(Me.lblCaseTokyo4)
        Me.pnlHtsC06.Controls.Add(Me.ItemNumberLabel74)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine80)
        Me.pnlHtsC06.Controls.Add(Me.lblKojoChokaKasanGaku)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine214)
        Me.pnlHtsC06.Controls.Add(Me.picEtaxMark)
        Me.pnlHtsC06.Controls.Add(Me.txtToukiChihohoujin)
        Me.pnlHtsC06.Controls.Add(Me.ItemNumberLabel26)
        Me.pnlHtsC06.Controls.Add(Me.txtKakuteiToukiHojinZeiwariGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtKintowariKakuteiKintowariGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtKintowariKakuteiKintowariChukanGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtKakuteiToukiHojinZeiwariChukanGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtKakuteiToukiJigyoZeiGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblSashihiki3)
        Me.pnlHtsC06.Controls.Add(Me.lblSashihiki4)
        Me.pnlHtsC06.Controls.Add(Me.lblSashihiki2)
        Me.pnlHtsC06.Controls.Add(Me.txtD1ShotokuwariZeiTotal)
        Me.pnlHtsC06.Controls.Add(Me.lblTotalChihohojin8)
        Me.pnlHtsC06.Controls.Add(Me.lblTotalChihohojin7)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine74)
        Me.pnlHtsC06.Controls.Add(Me.lblJigyoZeiTotal7)
        Me.pnlHtsC06.Controls.Add(Me.txtNofuHojinZeiwariGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtKasoKeiriHojinZeiwariKojoGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtForeignHojinKojoGaku)
        Me.pnlHtsC06.Controls.Add(Me.txtSozeiHojinZeiwariKojoGaku)
        Me.pnlHtsC06.Controls.Add(Me.lblD1Shotokuwari2)
        Me.pnlHtsC06.Controls.Add(Me.lblD1Shotokuwari4)
        Me.pnlHtsC06.Controls.Add(Me.lblD1Shotokuwari3)
        Me.pnlHtsC06.Controls.Add(Me.lblD1Shotokuwari800Over1)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine39)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine33)
        Me.pnlHtsC06.Controls.Add(Me.lblNofuJigyoZeiGaku5)
        Me.pnlHtsC06.Controls.Add(Me.lblNofuJigyoZeiGaku3)
        Me.pnlHtsC06.Controls.Add(Me.lblNofuJigyoZeiGaku6)
        Me.pnlHtsC06.Controls.Add(Me.lblNofuJigyoZeiGaku4)
        Me.pnlHtsC06.Controls.Add(Me.lblNofuJigyoZeiGaku2)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine159)
        Me.pnlHtsC06.Controls.Add(Me.lblNofuJigyoZeiGaku1)
        Me.pnlHtsC06.Controls.Add(Me.lbllaw72_2_1_1b)
        Me.pnlHtsC06.Controls.Add(Me.lbllaw72_2_1_3b)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine126)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine154)
        Me.pnlHtsC06.Controls.Add(Me.JalnorexLine113)
    End Sub


End Class
