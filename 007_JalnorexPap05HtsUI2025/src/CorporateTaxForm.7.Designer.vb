Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance308 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance309 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance310 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance311 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance312 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance313 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance314 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance315 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance316 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShichosonTokuteiKifuKojoGaku
        '
        Me.txtShichosonTokuteiKifuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonTokuteiKifuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonTokuteiKifuKojoGaku.Location = New System.Drawing.Point(682, 264)
        Me.txtShichosonTokuteiKifuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonTokuteiKifuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonTokuteiKifuKojoGaku.Name = "txtShichosonTokuteiKifuKojoGaku"
        Me.txtShichosonTokuteiKifuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShichosonTokuteiKifuKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShichosonTokuteiKifuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTokuteiKifuKojoGaku.TabIndex = 21
        Me.txtShichosonTokuteiKifuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShichosonTokuteiKifuKojoGaku.Value = Nothing
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine34.Location = New System.Drawing.Point(461, 261)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(149, 27)
        Me.JalnorexLine34.TabIndex = 2041
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine35.Location = New System.Drawing.Point(609, 261)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(70, 27)
        Me.JalnorexLine35.TabIndex = 2040
        Me.JalnorexLine35.TabStop = False
        '
        'lblShichosonTokuteiKifuKojoGaku
        '
        Appearance308.TextHAlignAsString = "Center"
        Appearance308.TextVAlignAsString = "Middle"
        Me.lblShichosonTokuteiKifuKojoGaku.Appearance = Appearance308
        Me.lblShichosonTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichosonTokuteiKifuKojoGaku.JustifyFull = True
        Me.lblShichosonTokuteiKifuKojoGaku.JustifyPaddingLeft = 10
        Me.lblShichosonTokuteiKifuKojoGaku.JustifyPaddingRight = 180
        Me.lblShichosonTokuteiKifuKojoGaku.Location = New System.Drawing.Point(3, 261)
        Me.lblShichosonTokuteiKifuKojoGaku.Name = "lblShichosonTokuteiKifuKojoGaku"
        Me.lblShichosonTokuteiKifuKojoGaku.Size = New System.Drawing.Size(442, 27)
        Me.lblShichosonTokuteiKifuKojoGaku.TabIndex = 2039
        Me.lblShichosonTokuteiKifuKojoGaku.Text = "市町村民税の特定寄附金税額控除額"
        '
        'JalnorexLine160
        '
        Me.JalnorexLine160.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalStraightBypass
        Me.JalnorexLine160.Location = New System.Drawing.Point(478, 1038)
        Me.JalnorexLine160.Name = "JalnorexLine160"
        Me.JalnorexLine160.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine160.TabIndex = 2038
        Me.JalnorexLine160.TabStop = False
        '
        'txtHeadKimatsuKobetsuShihonKingaku
        '
        Me.txtHeadKimatsuKobetsuShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuKobetsuShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadKimatsuKobetsuShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.All
        Me.txtHeadKimatsuKobetsuShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadKimatsuKobetsuShihonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuKobetsuShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadKimatsuKobetsuShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuKobetsuShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuKobetsuShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKimatsuKobetsuShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuKobetsuShihonKingaku.Location = New System.Drawing.Point(521, 966)
        Me.txtHeadKimatsuKobetsuShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKimatsuKobetsuShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKimatsuKobetsuShihonKingaku.Name = "txtHeadKimatsuKobetsuShihonKingaku"
        Me.txtHeadKimatsuKobetsuShihonKingaku.ReadOnly = True
        Me.txtHeadKimatsuKobetsuShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadKimatsuKobetsuShihonKingaku.Size = New System.Drawing.Size(137, 21)
        Me.txtHeadKimatsuKobetsuShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuKobetsuShihonKingaku.TabIndex = 95
        Me.txtHeadKimatsuKobetsuShihonKingaku.TabStop = False
        Me.txtHeadKimatsuKobetsuShihonKingaku.Value = Nothing
        '
        'JalnorexLine159
        '
        Me.JalnorexLine159.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine159.Location = New System.Drawing.Point(378, 990)
        Me.JalnorexLine159.Name = "JalnorexLine159"
        Me.JalnorexLine159.Size = New System.Drawing.Size(288, 1)
        Me.JalnorexLine159.TabIndex = 2034
        Me.JalnorexLine159.TabStop = False
        '
        'lblHeadKimatsuKobetsuShihonKingaku1
        '
        Appearance309.TextHAlignAsString = "Center"
        Appearance309.TextVAlignAsString = "Middle"
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Appearance = Appearance309
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKimatsuKobetsuShihonKingaku1.JustifyFull = True
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Location = New System.Drawing.Point(379, 966)
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Name = "lblHeadKimatsuKobetsuShihonKingaku1"
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Size = New System.Drawing.Size(133, 21)
        Me.lblHeadKimatsuKobetsuShihonKingaku1.TabIndex = 2035
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Text = "法人税の期末現在の資本金等の額"
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine99.Location = New System.Drawing.Point(378, 962)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(288, 1)
        Me.JalnorexLine99.TabIndex = 1915
        Me.JalnorexLine99.TabStop = False
        '
        'JalnorexLine158
        '
        Me.JalnorexLine158.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine158.Location = New System.Drawing.Point(666, 984)
        Me.JalnorexLine158.Name = "JalnorexLine158"
        Me.JalnorexLine158.Size = New System.Drawing.Size(156, 1)
        Me.JalnorexLine158.TabIndex = 2033
        Me.JalnorexLine158.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalStraightBypass
        Me.JalnorexLine25.Location = New System.Drawing.Point(445, 37)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 524)
        Me.JalnorexLine25.TabIndex = 1653
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(2, 260)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine46.TabIndex = 1697
        Me.JalnorexLine46.TabStop = False
        '
        'lblKazeiHyojunHojinzeigaku1_1
        '
        Appearance310.TextHAlignAsString = "Right"
        Appearance310.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojunHojinzeigaku1_1.Appearance = Appearance310
        Me.lblKazeiHyojunHojinzeigaku1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiHyojunHojinzeigaku1_1.JustifyFull = True
        Me.lblKazeiHyojunHojinzeigaku1_1.JustifyPaddingLeft = 10
        Me.lblKazeiHyojunHojinzeigaku1_1.JustifyPaddingRight = 30
        Me.lblKazeiHyojunHojinzeigaku1_1.Location = New System.Drawing.Point(3, 191)
        Me.lblKazeiHyojunHojinzeigaku1_1.Name = "lblKazeiHyojunHojinzeigaku1_1"
        Me.lblKazeiHyojunHojinzeigaku1_1.Size = New System.Drawing.Size(445, 36)
        Me.lblKazeiHyojunHojinzeigaku1_1.TabIndex = 2032
        Me.lblKazeiHyojunHojinzeigaku1_1.Text = "課税標準となる法人税額及びその法人税割額  ①+②-③+④"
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
        Me.txtZanyoZaisamBumpaiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZanyoZaisamBumpaiDate.Location = New System.Drawing.Point(521, 937)
        Me.txtZanyoZaisamBumpaiDate.Month = 0
        Me.txtZanyoZaisamBumpaiDate.Name = "txtZanyoZaisamBumpaiDate"
        Me.txtZanyoZaisamBumpaiDate.Size = New System.Drawing.Size(144, 23)
        Me.txtZanyoZaisamBumpaiDate.TabIndex = 94
        Me.txtZanyoZaisamBumpaiDate.Value = New Date(CType(0, Long))
        Me.txtZanyoZaisamBumpaiDate.Year = 0
        '
        'lblZanyoZaisamBumpaiDate2
        '
        Appearance311.TextHAlignAsString = "Center"
        Appearance311.TextVAlignAsString = "Middle"
        Me.lblZanyoZaisamBumpaiDate2.Appearance = Appearance311
        Me.lblZanyoZaisamBumpaiDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZanyoZaisamBumpaiDate2.JustifyFull = True
        Me.lblZanyoZaisamBumpaiDate2.JustifyPaddingLeft = 1
        Me.lblZanyoZaisamBumpaiDate2.JustifyPaddingRight = 1
        Me.lblZanyoZaisamBumpaiDate2.Location = New System.Drawing.Point(379, 949)
        Me.lblZanyoZaisamBumpaiDate2.Name = "lblZanyoZaisamBumpaiDate2"
        Me.lblZanyoZaisamBumpaiDate2.Size = New System.Drawing.Size(133, 14)
        Me.lblZanyoZaisamBumpaiDate2.TabIndex = 2029
        Me.lblZanyoZaisamBumpaiDate2.Text = "配又は引渡しの日"
        '
        'lblZanyoZaisamBumpaiDate1
        '
        Appearance312.TextHAlignAsString = "Center"
        Appearance312.TextVAlignAsString = "Middle"
        Me.lblZanyoZaisamBumpaiDate1.Appearance = Appearance312
        Me.lblZanyoZaisamBumpaiDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZanyoZaisamBumpaiDate1.JustifyFull = True
        Me.lblZanyoZaisamBumpaiDate1.JustifyPaddingLeft = 1
        Me.lblZanyoZaisamBumpaiDate1.JustifyPaddingRight = 1
        Me.lblZanyoZaisamBumpaiDate1.Location = New System.Drawing.Point(379, 937)
        Me.lblZanyoZaisamBumpaiDate1.Name = "lblZanyoZaisamBumpaiDate1"
        Me.lblZanyoZaisamBumpaiDate1.Size = New System.Drawing.Size(133, 14)
        Me.lblZanyoZaisamBumpaiDate1.TabIndex = 2028
        Me.lblZanyoZaisamBumpaiDate1.Text = "残余財産の最後の分"
        '
        'txtKaisaniDate
        '
        Me.txtKaisaniDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaisaniDate.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtKaisaniDate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaisaniDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKaisaniDate.DropDownCalendar.Size = New System.Drawing.Size(186, 189)
        Me.txtKaisaniDate.DropDownCalendar.UseHeaderFormat = True
        Me.txtKaisaniDate.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKaisaniDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKaisaniDate.Location = New System.Drawing.Point(521, 910)
        Me.txtKaisaniDate.Name = "txtKaisaniDate"
        Me.txtKaisaniDate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKaisaniDate.ReadOnly = True
        Me.txtKaisaniDate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaisaniDate.Size = New System.Drawing.Size(144, 20)
        Me.txtKaisaniDate.TabIndex = 92
        Me.txtKaisaniDate.TabStop = False
        Me.txtKaisaniDate.Value = Nothing
        '
        'lbKaisaniDate
        '
        Appearance313.TextHAlignAsString = "Center"
        Appearance313.TextVAlignAsString = "Middle"
        Me.lbKaisaniDate.Appearance = Appearance313
        Me.lbKaisaniDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbKaisaniDate.JustifyFull = True
        Me.lbKaisaniDate.JustifyPaddingLeft = 8
        Me.lbKaisaniDate.JustifyPaddingRight = 8
        Me.lbKaisaniDate.Location = New System.Drawing.Point(379, 910)
        Me.lbKaisaniDate.Name = "lbKaisaniDate"
        Me.lbKaisaniDate.Size = New System.Drawing.Size(133, 21)
        Me.lbKaisaniDate.TabIndex = 2026
        Me.lbKaisaniDate.Text = "解散の日"
        '
        'JalnorexLine156
        '
        Me.JalnorexLine156.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine156.Location = New System.Drawing.Point(378, 934)
        Me.JalnorexLine156.Name = "JalnorexLine156"
        Me.JalnorexLine156.Size = New System.Drawing.Size(288, 1)
        Me.JalnorexLine156.TabIndex = 2025
        Me.JalnorexLine156.TabStop = False
        '
        'JalnorexLine151
        '
        Me.JalnorexLine151.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine151.Location = New System.Drawing.Point(666, 931)
        Me.JalnorexLine151.Name = "JalnorexLine151"
        Me.JalnorexLine151.Size = New System.Drawing.Size(156, 1)
        Me.JalnorexLine151.TabIndex = 2024
        Me.JalnorexLine151.TabStop = False
        '
        'lblNo8
        '
        Appearance314.TextHAlignAsString = "Center"
        Appearance314.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = Appearance314
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(446, 346)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(18, 26)
        Me.lblNo8.TabIndex = 1761
        Me.lblNo8.Text = "⑩"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalStraightBypass
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(2, 1157)
        Me.JalnorexLine21.TabIndex = 6
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalStraightBypass
        Me.JalnorexLine92.Location = New System.Drawing.Point(268, 878)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(1, 280)
        Me.JalnorexLine92.TabIndex = 1903
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine113
        '
        Me.JalnorexLine113.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine113.Location = New System.Drawing.Point(269, 879)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(20, 276)
        Me.JalnorexLine113.TabIndex = 2005
        Me.JalnorexLine113.TabStop = False
        '
        'txtKanpuSeikyuZeigaku
        '
        Me.txtKanpuSeikyuZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKanpuSeikyuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanpuSeikyuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.All
        Me.txtKanpuSeikyuZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKanpuSeikyuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKanpuSeikyuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKanpuSeikyuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKanpuSeikyuZeigaku.Location = New System.Drawing.Point(679, 1105)
        Me.txtKanpuSeikyuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKanpuSeikyuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanpuSeikyuZeigaku.Name = "txtKanpuSeikyuZeigaku"
        Me.txtKanpuSeikyuZeigaku.ReadOnly = True
        Me.txtKanpuSeikyuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKanpuSeikyuZeigaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKanpuSeikyuZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKanpuSeikyuZeigaku.TabIndex = 104
        Me.txtKanpuSeikyuZeigaku.Value = Nothing
        '
        'txtNofuShityosonminzei
        '
        Me.txtNofuShityosonminzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNofuShityosonminzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuShityosonminzei.ClearAction = GrapeCity.Win.Input.ClearAction.All
        Me.txtNofuShityosonminzei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtNofuShityosonminzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuShityosonminzei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNofuShityosonminzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuShityosonminzei.Location = New System.Drawing.Point(682, 638)
        Me.txtNofuShityosonminzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuShityosonminzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuShityosonminzei.Name = "txtNofuShityosonminzei"
        Me.txtNofuShityosonminzei.ReadOnly = True
        Me.txtNofuShityosonminzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNofuShityosonminzei.Size = New System.Drawing.Size(137, 21)
        Me.txtNofuShityosonminzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNofuShityosonminzei.TabIndex = 36
        Me.txtNofuShityosonminzei.Value = Nothing
        '
        'txtKessanKakuteiDate
        '
        Me.txtKessanKakuteiDate.ButtonWidth = 10
        Me.txtKessanKakuteiDate.Day = 0
        Me.txtKessanKakuteiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtKessanKakuteiDate.Era = "令和"
        Me.txtKessanKakuteiDate.EraNumber = 5
        Me.txtKessanKakuteiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtKessanKakuteiDate.EraSetting = True
        Me.txtKessanKakuteiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessanKakuteiDate.Location = New System.Drawing.Point(521, 881)
        Me.txtKessanKakuteiDate.Month = 0
        Me.txtKessanKakuteiDate.Name = "txtKessanKakuteiDate"
        Me.txtKessanKakuteiDate.Size = New System.Drawing.Size(144, 23)
        Me.txtKessanKakuteiDate.TabIndex = 91
        Me.txtKessanKakuteiDate.Value = New Date(CType(0, Long))
        Me.txtKessanKakuteiDate.Year = 0
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine78.Location = New System.Drawing.Point(2, 771)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine78.TabIndex = 1851
        Me.JalnorexLine78.TabStop = False
        '
        'lblNo23
        '
        Me.lblNo23.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo23.IsEllipse = True
        Me.lblNo23.Location = New System.Drawing.Point(713, 840)
        Me.lblNo23.Name = "lblNo23"
        Me.lblNo23.Size = New System.Drawing.Size(15, 15)
        Me.lblNo23.TabIndex = 2023
        Me.lblNo23.TabStop = False
        Me.lblNo23.Text = "25"
        Me.lblNo23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo22
        '
        Me.lblNo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo22.IsEllipse = True
        Me.lblNo22.Location = New System.Drawing.Point(603, 840)
        Me.lblNo22.Name = "lblNo22"
        Me.lblNo22.Size = New System.Drawing.Size(15, 15)
        Me.lblNo22.TabIndex = 2022
        Me.lblNo22.TabStop = False
        Me.lblNo22.Text = "24"
        Me.lblNo22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo21
        '
        Me.lblNo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo21.IsEllipse = True
        Me.lblNo21.Location = New System.Drawing.Point(491, 840)
        Me.lblNo21.Name = "lblNo21"
        Me.lblNo21.Size = New System.Drawing.Size(15, 15)
        Me.lblNo21.TabIndex = 2021
        Me.lblNo21.TabStop = False
        Me.lblNo21.Text = "23"
        Me.lblNo21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlKoban2New
        '
        Me.pnlKoban2New.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKoban2New.Controls.Add(Me.lblHojinzeigakuTokubetsuKojoNew)
        Me.pnlKoban2New.Location = New System.Drawing.Point(3, 98)
        Me.pnlKoban2New.Name = "pnlKoban2New"
        Me.pnlKoban2New.Size = New System.Drawing.Size(442, 30)
        Me.pnlKoban2New.TabIndex = 2020
        '
        'lblHojinzeigakuTokubetsuKojoNew
        '
        Appearance315.TextHAlignAsString = "Center"
        Appearance315.TextVAlignAsString = "Middle"
        Me.lblHojinzeigakuTokubetsuKojoNew.Appearance = Appearance315
        Me.lblHojinzeigakuTokubetsuKojoNew.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeigakuTokubetsuKojoNew.JustifyFull = True
        Me.lblHojinzeigakuTokubetsuKojoNew.JustifyPaddingLeft = 10
        Me.lblHojinzeigakuTokubetsuKojoNew.JustifyPaddingRight = 10
        Me.lblHojinzeigakuTokubetsuKojoNew.Location = New System.Drawing.Point(0, 0)
        Me.lblHojinzeigakuTokubetsuKojoNew.Name = "lblHojinzeigakuTokubetsuKojoNew"
        Me.lblHojinzeigakuTokubetsuKojoNew.Size = New System.Drawing.Size(442, 30)
        Me.lblHojinzeigakuTokubetsuKojoNew.TabIndex = 1674
        Me.lblHojinzeigakuTokubetsuKojoNew.Text = "試験研究費の額等に係る法人税額の特別控除額"
        '
        'pnlKoban2Old
        '
        Me.pnlKoban2Old.Controls.Add(Me.lblHojinzeigakuTokubetsuKojo)
        Me.pnlKoban2Old.Location = New System.Drawing.Point(3, 98)
        Me.pnlKoban2Old.Name = "pnlKoban2Old"
        Me.pnlKoban2Old.Size = New System.Drawing.Size(442, 30)
        Me.pnlKoban2Old.TabIndex = 2019
        '
        'lblHojinzeigakuTokubetsuKojo
        '
        Appearance316.TextHAlignAsString = "Center"
        Appearance316.TextVAlignAsString = "Middle"
        Me.lblHojinzeigakuTokubetsuKojo.Appearance = Appearance316
        Me.lblHojinzeigakuTokubetsuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeigakuTokubetsuKojo.JustifyFull = True
        Me.lblHojinzeigakuTokubetsuKojo.JustifyPaddingLeft = 10
        Me.lblHojinzeigakuTokubetsuKojo.JustifyPaddingRight = 10
        Me.lblHojinzeigakuTokubetsuKojo.Location = New System.Drawing.Point(0, 0)
        Me.lblHojinzeigakuTokubetsuKojo.Name = "lblHojinzeigakuTokubetsuKojo"
        Me.lblHojinzeigakuTokubetsuKojo.Size = New System.Drawing.Size(442, 30)
        Me.lblHojinzeigakuTokubetsuKojo.TabIndex = 1674
        Me.lblHojinzeigakuTokubetsuKojo.Text = "試験研究費の額又は教育訓練費の増加額等に係る法人税額の特別控除額"
        '
        'txtKouzaShurui
        '
        Me.txtKouzaShurui.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKouzaShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKouzaShurui.HighlightText = True
        Me.txtKouzaShurui.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKouzaShurui.Location = New System.Drawing.Point(560, 1066)
        Me.txtKouzaShurui.MaxLength = 4
        Me.txtKouzaShurui.Name = "txtKouzaShurui"
        Me.txtKouzaShurui.ReadOnly = True
        Me.txtKouzaShurui.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKouzaShurui.Size = New System.Drawing.Size(47, 20)
        Me.txtKouzaShurui.TabIndex = 102
        Me.txtKouzaShurui.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtKouzaBango
        '
        Me.txtKouzaBango.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKouzaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKouzaBango.HighlightText = True
        Me.txtKouzaBango.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKouzaBango.Location = New System.Drawing.Point(625, 1066)
        Me.txtKouzaBango.MaxLength = 13
        Me.txtKouzaBango.Name = "txtKouzaBango"
        Me.txtKouzaBango.ReadOnly = True
        Me.txtKouzaBango.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKouzaBango.Size = New System.Drawing.Size(110, 20)
        Me.txtKouzaBango.TabIndex = 103
        Me.txtKouzaBango.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtShiten
        '
        Me.txtShiten.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiten.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShiten.HighlightText = True
        Me.txtShiten.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiten.Location = New System.Drawing.Point(652, 1042)
        Me.txtShiten.MaxLength = 20
        Me.txtShiten.Name = "txtShiten"
        Me.txtShiten.ReadOnly = True
        Me.txtShiten.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiten.Size = New System.Drawing.Size(143, 20)
        Me.txtShiten.TabIndex = 101
        Me.txtShiten.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtGinko
        '
        Me.txtGinko.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtGinko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGinko.HighlightText = True
        Me.txtGinko.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGinko.Location = New System.Drawing.Point(481, 1042)
        Me.txtGinko.MaxLength = 20
        Me.txtGinko.Name = "txtGinko"
        Me.txtGinko.ReadOnly = True
        Me.txtGinko.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGinko.Size = New System.Drawing.Size(143, 20)
        Me.txtGinko.TabIndex = 100
        Me.txtGinko.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftDown
        Me.JalnorexLine85.Location = New System.Drawing.Point(489, 771)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(111, 67)
        Me.JalnorexLine85.TabIndex = 1877
        Me.JalnorexLine85.TabStop = False
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalStraightBypass
        Me.JalnorexLine94.Location = New System.Drawing.Point(374, 878)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(1, 280)
        Me.JalnorexLine94.TabIndex = 1907
        Me.JalnorexLine94.TabStop = False
        '
        'txtShitoHitokuKingaku1
        '
        Me.txtShitoHitokuKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShitoHitokuKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})

    End Sub

End Class
