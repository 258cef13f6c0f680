Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.Input
Imports Infragistics.Win.Misc

Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtShinkokuKisoDateYear.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateYear.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKisoDateYear.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtShinkokuKisoDateYear.Location = New System.Drawing.Point(471, 100)
        Me.txtShinkokuKisoDateYear.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtShinkokuKisoDateYear.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShinkokuKisoDateYear.Name = "txtShinkokuKisoDateYear"
        Me.txtShinkokuKisoDateYear.ReadOnly = True
        Me.txtShinkokuKisoDateYear.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShinkokuKisoDateYear.Size = New System.Drawing.Size(16, 20)
        Me.txtShinkokuKisoDateYear.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKisoDateYear.TabIndex = 2516
        Me.txtShinkokuKisoDateYear.TabStop = False
        Me.txtShinkokuKisoDateYear.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShinkokuKisoDateYear.Value = Nothing
        '
        'lblShinkokuKisoDateDay
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDateDay.Appearance = Appearance1
        Me.lblShinkokuKisoDateDay.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuKisoDateDay.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuKisoDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDateDay.Location = New System.Drawing.Point(556, 98)
        Me.lblShinkokuKisoDateDay.Name = "lblShinkokuKisoDateDay"
        Me.lblShinkokuKisoDateDay.Size = New System.Drawing.Size(13, 13)
        Me.lblShinkokuKisoDateDay.TabIndex = 2515
        Me.lblShinkokuKisoDateDay.Text = "日"
        '
        'lblShinkokuKisoDateMonth
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDateMonth.Appearance = Appearance2
        Me.lblShinkokuKisoDateMonth.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuKisoDateMonth.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuKisoDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDateMonth.Location = New System.Drawing.Point(520, 98)
        Me.lblShinkokuKisoDateMonth.Name = "lblShinkokuKisoDateMonth"
        Me.lblShinkokuKisoDateMonth.Size = New System.Drawing.Size(15, 12)
        Me.lblShinkokuKisoDateMonth.TabIndex = 2514
        Me.lblShinkokuKisoDateMonth.Text = "月"
        '
        'lblHojinShotokuGaku2
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHojinShotokuGaku2.Appearance = Appearance3
        Me.lblHojinShotokuGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinShotokuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinShotokuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinShotokuGaku2.JustifyFull = True
        Me.lblHojinShotokuGaku2.Location = New System.Drawing.Point(4, 1550)
        Me.lblHojinShotokuGaku2.Name = "lblHojinShotokuGaku2"
        Me.lblHojinShotokuGaku2.Size = New System.Drawing.Size(352, 26)
        Me.lblHojinShotokuGaku2.TabIndex = 2512
        Me.lblHojinShotokuGaku2.Text = "法人税の所得金額(法人税の明細書(別表4)の(52))"
        '
        'lblShotokuGaku2
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShotokuGaku2.Appearance = Appearance4
        Me.lblShotokuGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGaku2.JustifyFull = True
        Me.lblShotokuGaku2.Location = New System.Drawing.Point(24, 1340)
        Me.lblShotokuGaku2.Name = "lblShotokuGaku2"
        Me.lblShotokuGaku2.Size = New System.Drawing.Size(332, 25)
        Me.lblShotokuGaku2.TabIndex = 2511
        Me.lblShotokuGaku2.Text = "所得金額(法人税の明細書(別表4)の(34))"
        '
        'lblKingaku06Calc2
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKingaku06Calc2.Appearance = Appearance5
        Me.lblKingaku06Calc2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku06Calc2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku06Calc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku06Calc2.Location = New System.Drawing.Point(584, 549)
        Me.lblKingaku06Calc2.Name = "lblKingaku06Calc2"
        Me.lblKingaku06Calc2.Size = New System.Drawing.Size(93, 12)
        Me.lblKingaku06Calc2.TabIndex = 2510
        Me.lblKingaku06Calc2.Text = "①＋②－③＋④"
        '
        'txtEltaxTeishutsusakiGuide
        '
        Me.txtEltaxTeishutsusakiGuide.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEltaxTeishutsusakiGuide.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEltaxTeishutsusakiGuide.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEltaxTeishutsusakiGuide.Location = New System.Drawing.Point(86, 100)
        Me.txtEltaxTeishutsusakiGuide.MaxLength = 5
        Me.txtEltaxTeishutsusakiGuide.Name = "txtEltaxTeishutsusakiGuide"
        Me.txtEltaxTeishutsusakiGuide.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtEltaxTeishutsusakiGuide.Size = New System.Drawing.Size(16, 20)
        Me.txtEltaxTeishutsusakiGuide.TabIndex = 4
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
        'txtEltaxTeishutsusaki
        '
        Me.txtEltaxTeishutsusaki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEltaxTeishutsusaki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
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
        'lblZanyoZaisamBumpaiDate1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblZanyoZaisamBumpaiDate1.Appearance = Appearance6
        Me.lblZanyoZaisamBumpaiDate1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZanyoZaisamBumpaiDate1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZanyoZaisamBumpaiDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZanyoZaisamBumpaiDate1.JustifyFull = True
        Me.lblZanyoZaisamBumpaiDate1.Location = New System.Drawing.Point(512, 1407)
        Me.lblZanyoZaisamBumpaiDate1.Name = "lblZanyoZaisamBumpaiDate1"
        Me.lblZanyoZaisamBumpaiDate1.Size = New System.Drawing.Size(190, 28)
        Me.lblZanyoZaisamBumpaiDate1.TabIndex = 2505
        Me.lblZanyoZaisamBumpaiDate1.Text = "残余財産の最後の分配又は引渡しの日"
        '
        'txtZanyoZaisamBumpaiDate
        '
        Me.txtZanyoZaisamBumpaiDate.ButtonWidth = 10
        Me.txtZanyoZaisamBumpaiDate.Day = 0
        Me.txtZanyoZaisamBumpaiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtZanyoZaisamBumpaiDate.Era = "令和"
        Me.txtZanyoZaisamBumpaiDate.EraNumber = 5
        Me.txtZanyoZaisamBumpaiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtZanyoZaisamBumpaiDate.EraSetting = True
        Me.txtZanyoZaisamBumpaiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZanyoZaisamBumpaiDate.Location = New System.Drawing.Point(712, 1408)
        Me.txtZanyoZaisamBumpaiDate.Month = 0
        Me.txtZanyoZaisamBumpaiDate.Name = "txtZanyoZaisamBumpaiDate"
        Me.txtZanyoZaisamBumpaiDate.Size = New System.Drawing.Size(108, 21)
        Me.txtZanyoZaisamBumpaiDate.TabIndex = 68
        Me.txtZanyoZaisamBumpaiDate.Value = New Date(CType(0, Long))
        Me.txtZanyoZaisamBumpaiDate.Year = 0
        '
        'txtKaisaniDate
        '
        Me.txtKaisaniDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaisaniDate.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtKaisaniDate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKaisaniDate.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtKaisaniDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKaisaniDate.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtKaisaniDate.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKaisaniDate.DropDownCalendar.UseHeaderFormat = True
        Me.txtKaisaniDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaisaniDate.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKaisaniDate.Location = New System.Drawing.Point(712, 1375)
        Me.txtKaisaniDate.Name = "txtKaisaniDate"
        Me.txtKaisaniDate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKaisaniDate.ReadOnly = True
        Me.txtKaisaniDate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaisaniDate.Size = New System.Drawing.Size(108, 20)
        Me.txtKaisaniDate.TabIndex = 71
        Me.txtKaisaniDate.TabStop = False
        Me.txtKaisaniDate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaisaniDate.Value = Nothing
        '
        'lbKaisaniDate
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lbKaisaniDate.Appearance = Appearance7
        Me.lbKaisaniDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbKaisaniDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbKaisaniDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbKaisaniDate.JustifyFull = True
        Me.lbKaisaniDate.Location = New System.Drawing.Point(512, 1369)
        Me.lbKaisaniDate.Name = "lbKaisaniDate"
        Me.lbKaisaniDate.Size = New System.Drawing.Size(190, 35)
        Me.lbKaisaniDate.TabIndex = 2502
        Me.lbKaisaniDate.Text = "解散の日"
        '
        'lblZeirishiName1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblZeirishiName1.Appearance = Appearance8
        Me.lblZeirishiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiName1.JustifyFull = True
        Me.lblZeirishiName1.JustifyPaddingLeft = 1
        Me.lblZeirishiName1.JustifyPaddingRight = 1
        Me.lblZeirishiName1.Location = New System.Drawing.Point(407, 1739)
        Me.lblZeirishiName1.Name = "lblZeirishiName1"
        Me.lblZeirishiName1.Size = New System.Drawing.Size(86, 24)
        Me.lblZeirishiName1.TabIndex = 2499
        Me.lblZeirishiName1.Text = "関与税理士"
        '
        'lblZeirishiName2
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Top"
        Me.lblZeirishiName2.Appearance = Appearance9
        Me.lblZeirishiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiName2.JustifyFull = True
        Me.lblZeirishiName2.JustifyPaddingLeft = 1
        Me.lblZeirishiName2.JustifyPaddingRight = 1
        Me.lblZeirishiName2.Location = New System.Drawing.Point(407, 1763)
        Me.lblZeirishiName2.Name = "lblZeirishiName2"
        Me.lblZeirishiName2.Size = New System.Drawing.Size(86, 24)
        Me.lblZeirishiName2.TabIndex = 2500
        Me.lblZeirishiName2.Text = "署名"
        '
        'txtKanpuchukanNofuGaku
        '
        Me.txtKanpuchukanNofuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKanpuchukanNofuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanpuchukanNofuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKanpuchukanNofuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKanpuchukanNofuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanpuchukanNofuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanpuchukanNofuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKanpuchukanNofuGaku.Location = New System.Drawing.Point(392, 1626)
        Me.txtKanpuchukanNofuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKanpuchukanNofuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanpuchukanNofuGaku.Name = "txtKanpuchukanNofuGaku"
        Me.txtKanpuchukanNofuGaku.ReadOnly = True
        Me.txtKanpuchukanNofuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKanpuchukanNofuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKanpuchukanNofuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanpuchukanNofuGaku.TabIndex = 66
        Me.txtKanpuchukanNofuGaku.Value = Nothing
        '
        'txtKingaku21
        '
        Me.txtKingaku21.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku21.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKingaku21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku21.Location = New System.Drawing.Point(712, 1048)
        Me.txtKingaku21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku21.Name = "txtKingaku21"
        Me.txtKingaku21.ReadOnly = True
        Me.txtKingaku21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku21.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku21.TabIndex = 34
        Me.txtKingaku21.Value = Nothing
        '
        'txtZeigaku47a
        '
        Me.txtZeigaku47a.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku47a.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku47a.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtZeigaku47a.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku47a.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku47a.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtZeigaku47a.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku47a.Location = New System.Drawing.Point(392, 867)
        Me.txtZeigaku47a.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku47a.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku47a.Name = "txtZeigaku47a"
        Me.txtZeigaku47a.ReadOnly = True
        Me.txtZeigaku47a.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku47a.Size = New System.Drawing.Size(108, 15)
        Me.txtZeigaku47a.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku47a.TabIndex = 48
        Me.txtZeigaku47a.Value = Nothing
        '
        'txtZeigaku47b
        '
        Me.txtZeigaku47b.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZeigaku47b.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigaku47b.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtZeigaku47b.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku47b.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku47b.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtZeigaku47b.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeigaku47b.Location = New System.Drawing.Point(392, 851)
        Me.txtZeigaku47b.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeigaku47b.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeigaku47b.Name = "txtZeigaku47b"
        Me.txtZeigaku47b.ReadOnly = True
        Me.txtZeigaku47b.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeigaku47b.Size = New System.Drawing.Size(108, 15)
        Me.txtZeigaku47b.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigaku47b.TabIndex = 47
        Me.txtZeigaku47b.Value = Nothing
        '
        'TaxAmountInput54
        '
        Me.TaxAmountInput54.BackColor = System.Drawing.Color.White
        Me.TaxAmountInput54.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TaxAmountInput54.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.TaxAmountInput54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TaxAmountInput54.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TaxAmountInput54.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.TaxAmountInput54.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmountInput54.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TaxAmountInput54.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.TaxAmountInput54.Location = New System.Drawing.Point(140, 1048)
        Me.TaxAmountInput54.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.TaxAmountInput54.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.TaxAmountInput54.Name = "txtZeigaku54"
        Me.TaxAmountInput54.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.TaxAmountInput54.Size = New System.Drawing.Size(108, 20)
        Me.TaxAmountInput54.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmountInput54.TabIndex = 58
        Me.TaxAmountInput54.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.TaxAmountInput54.Value = Nothing
        '
        'txtTokiChihohojinUp
        '
        Me.txtTokiChihohojinUp.BackColor = System.Drawing.Color.White
        Me.txtTokiChihohojinUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiChihohojinUp.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtTokiChihohojinUp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiChihohojinUp.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokiChihohojinUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiChihohojinUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiChihohojinUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiChihohojinUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiChihohojinUp.Location = New System.Drawing.Point(140, 1238)
        Me.txtTokiChihohojinUp.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiChihohojinUp.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiChihohojinUp.Name = "txtTokiChihohojinUp"
        Me.txtTokiChihohojinUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiChihohojinUp.Size = New System.Drawing.Size(108, 15)
        Me.txtTokiChihohojinUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiChihohojinUp.TabIndex = 62
        Me.txtTokiChihohojinUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokiChihohojinUp.Value = Nothing
        '
        'txtToukiChihohoujin
        '
        Me.txtToukiChihohoujin.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtToukiChihohoujin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiChihohoujin.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtToukiChihohoujin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToukiChihohoujin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiChihohoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToukiChihohoujin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToukiChihohoujin.Location = New System.Drawing.Point(140, 1254)
        Me.txtToukiChihohoujin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiChihohoujin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiChihohoujin.Name = "txtToukiChihohoujin"
        Me.txtToukiChihohoujin.ReadOnly = True
        Me.txtToukiChihohoujin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToukiChihohoujin.Size = New System.Drawing.Size(108, 15)
        Me.txtToukiChihohoujin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiChihohoujin.TabIndex = 63
        Me.txtToukiChihohoujin.Value = Nothing
        '
        'txtKingaku19b
        '
        Me.txtKingaku19b.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku19b.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku19b.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKingaku19b.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku19b.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku19b.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku19b.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku19b.Location = New System.Drawing.Point(712, 993)
        Me.txtKingaku19b.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku19b.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku19b.Name = "txtKingaku19b"
        Me.txtKingaku19b.ReadOnly = True
        Me.txtKingaku19b.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku19b.Size = New System.Drawing.Size(108, 15)
        Me.txtKingaku19b.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku19b.TabIndex = 33
        Me.txtKingaku19b.Value = Nothing
        '
        'txtKingaku19a
        '
        Me.txtKingaku19a.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku19a.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku19a.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKingaku19a.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku19a.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku19a.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku19a.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku19a.Location = New System.Drawing.Point(712, 977)

    End Sub

End Class
