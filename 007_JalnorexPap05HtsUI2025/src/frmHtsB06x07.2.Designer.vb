Partial Public Class frmHtsB06x07
    Inherits frmHtsTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。
    '''コード エディタを使用してこのメソッドの内容を変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblGenkaShokyakuhiTotalNo
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblGenkaShokyakuhiTotalNo.Appearance = Appearance29
        Me.lblGenkaShokyakuhiTotalNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkaShokyakuhiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkaShokyakuhiTotalNo.Location = New System.Drawing.Point(642, 548)
        Me.lblGenkaShokyakuhiTotalNo.Name = "lblGenkaShokyakuhiTotalNo"
        Me.lblGenkaShokyakuhiTotalNo.Size = New System.Drawing.Size(20, 121)
        Me.lblGenkaShokyakuhiTotalNo.TabIndex = 2299
        Me.lblGenkaShokyakuhiTotalNo.Text = "26"
        '
        'lblGenkaShokyakuhiTotal1
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblGenkaShokyakuhiTotal1.Appearance = Appearance30
        Me.lblGenkaShokyakuhiTotal1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkaShokyakuhiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkaShokyakuhiTotal1.JustifyFull = True
        Me.lblGenkaShokyakuhiTotal1.JustifyPaddingLeft = 1
        Me.lblGenkaShokyakuhiTotal1.JustifyPaddingRight = 1
        Me.lblGenkaShokyakuhiTotal1.Location = New System.Drawing.Point(442, 579)
        Me.lblGenkaShokyakuhiTotal1.Name = "lblGenkaShokyakuhiTotal1"
        Me.lblGenkaShokyakuhiTotal1.Size = New System.Drawing.Size(172, 20)
        Me.lblGenkaShokyakuhiTotal1.TabIndex = 2300
        Me.lblGenkaShokyakuhiTotal1.Text = "当期償却費総額"
        '
        'lblGenkaShokyakuhiTotal2
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblGenkaShokyakuhiTotal2.Appearance = Appearance31
        Me.lblGenkaShokyakuhiTotal2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGenkaShokyakuhiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkaShokyakuhiTotal2.Location = New System.Drawing.Point(442, 612)
        Me.lblGenkaShokyakuhiTotal2.Name = "lblGenkaShokyakuhiTotal2"
        Me.lblGenkaShokyakuhiTotal2.Size = New System.Drawing.Size(172, 20)
        Me.lblGenkaShokyakuhiTotal2.TabIndex = 2301
        Me.lblGenkaShokyakuhiTotal2.Text = "(24)＋(25)"
        '
        'lblSonEkiGenkaShokyakuhiYen
        '
        Me.lblSonEkiGenkaShokyakuhiYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblSonEkiGenkaShokyakuhiYen.Appearance = Appearance32
        Me.lblSonEkiGenkaShokyakuhiYen.AutoSize = True
        Me.lblSonEkiGenkaShokyakuhiYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonEkiGenkaShokyakuhiYen.Location = New System.Drawing.Point(390, 547)
        Me.lblSonEkiGenkaShokyakuhiYen.Name = "lblSonEkiGenkaShokyakuhiYen"
        Me.lblSonEkiGenkaShokyakuhiYen.Size = New System.Drawing.Size(21, 17)
        Me.lblSonEkiGenkaShokyakuhiYen.TabIndex = 2302
        Me.lblSonEkiGenkaShokyakuhiYen.Text = "円"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopBottomLine
        Me.JalnorexLine40.Location = New System.Drawing.Point(1, 543)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine40.TabIndex = 2297
        Me.JalnorexLine40.TabStop = False
        '
        'lblTokiShokyakuhi
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblTokiShokyakuhi.Appearance = Appearance33
        Me.lblTokiShokyakuhi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiShokyakuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShokyakuhi.JustifyFull = True
        Me.lblTokiShokyakuhi.JustifyPaddingLeft = 100
        Me.lblTokiShokyakuhi.JustifyPaddingRight = 100
        Me.lblTokiShokyakuhi.Location = New System.Drawing.Point(3, 519)
        Me.lblTokiShokyakuhi.Name = "lblTokiShokyakuhi"
        Me.lblTokiShokyakuhi.Size = New System.Drawing.Size(816, 24)
        Me.lblTokiShokyakuhi.TabIndex = 2296
        Me.lblTokiShokyakuhi.Text = "当期償却費総額の計算"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopBottomLine
        Me.JalnorexLine39.Location = New System.Drawing.Point(1, 517)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine39.TabIndex = 2295
        Me.JalnorexLine39.TabStop = False
        '
        'txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku
        '
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Location = New System.Drawing.Point(490, 477)
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name = "txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku"
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.ReadOnly = True
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabIndex = 29
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Value = Nothing
        '
        'txtJigyoNendoTsukisuBunshi
        '
        Me.txtJigyoNendoTsukisuBunshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoTsukisuBunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoNendoTsukisuBunshi.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtJigyoNendoTsukisuBunshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoNendoTsukisuBunshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoTsukisuBunshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyoNendoTsukisuBunshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtJigyoNendoTsukisuBunshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTsukisuBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTsukisuBunshi.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtJigyoNendoTsukisuBunshi.Location = New System.Drawing.Point(724, 401)
        Me.txtJigyoNendoTsukisuBunshi.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtJigyoNendoTsukisuBunshi.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoNendoTsukisuBunshi.Name = "txtJigyoNendoTsukisuBunshi"
        Me.txtJigyoNendoTsukisuBunshi.ReadOnly = True
        Me.txtJigyoNendoTsukisuBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoNendoTsukisuBunshi.Size = New System.Drawing.Size(23, 18)
        Me.txtJigyoNendoTsukisuBunshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTsukisuBunshi.TabIndex = 36
        Me.txtJigyoNendoTsukisuBunshi.TabStop = False
        Me.txtJigyoNendoTsukisuBunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoNendoTsukisuBunshi.Value = Nothing
        '
        'txtTokuteiKikanJigyoNendoTsukisu
        '
        Me.txtTokuteiKikanJigyoNendoTsukisu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKikanJigyoNendoTsukisu.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtTokuteiKikanJigyoNendoTsukisu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTokuteiKikanJigyoNendoTsukisu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKikanJigyoNendoTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKikanJigyoNendoTsukisu.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTokuteiKikanJigyoNendoTsukisu.Location = New System.Drawing.Point(724, 427)
        Me.txtTokuteiKikanJigyoNendoTsukisu.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTokuteiKikanJigyoNendoTsukisu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKikanJigyoNendoTsukisu.Name = "txtTokuteiKikanJigyoNendoTsukisu"
        Me.txtTokuteiKikanJigyoNendoTsukisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiKikanJigyoNendoTsukisu.Size = New System.Drawing.Size(23, 18)
        Me.txtTokuteiKikanJigyoNendoTsukisu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKikanJigyoNendoTsukisu.TabIndex = 37
        Me.txtTokuteiKikanJigyoNendoTsukisu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKikanJigyoNendoTsukisu.Value = Nothing
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopBottomLine
        Me.JalnorexLine36.Location = New System.Drawing.Point(718, 423)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine36.TabIndex = 2291
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopBottomLine
        Me.JalnorexLine35.Location = New System.Drawing.Point(65, 423)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(120, 1)
        Me.JalnorexLine35.TabIndex = 2288
        Me.JalnorexLine35.TabStop = False
        '
        'lblJigyoNendoTsukisu2
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoTsukisu2.Appearance = Appearance34
        Me.lblJigyoNendoTsukisu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoNendoTsukisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoTsukisu2.Location = New System.Drawing.Point(69, 427)
        Me.lblJigyoNendoTsukisu2.Name = "lblJigyoNendoTsukisu2"
        Me.lblJigyoNendoTsukisu2.Size = New System.Drawing.Size(112, 20)
        Me.lblJigyoNendoTsukisu2.TabIndex = 2286
        Me.lblJigyoNendoTsukisu2.Text = "(17の③)の月数"
        '
        'lblJigyoNendoTsukisu1
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoTsukisu1.Appearance = Appearance35
        Me.lblJigyoNendoTsukisu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoNendoTsukisu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoTsukisu1.Location = New System.Drawing.Point(69, 401)
        Me.lblJigyoNendoTsukisu1.Name = "lblJigyoNendoTsukisu1"
        Me.lblJigyoNendoTsukisu1.Size = New System.Drawing.Size(112, 20)
        Me.lblJigyoNendoTsukisu1.TabIndex = 2287
        Me.lblJigyoNendoTsukisu1.Text = "当期の月数"
        '
        'txtTokuteiKikanJigyoNendoTo
        '
        Me.txtTokuteiKikanJigyoNendoTo.ButtonWidth = 14
        Me.txtTokuteiKikanJigyoNendoTo.Day = 0
        Me.txtTokuteiKikanJigyoNendoTo.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtTokuteiKikanJigyoNendoTo.Era = "令和"
        Me.txtTokuteiKikanJigyoNendoTo.EraNumber = 5
        Me.txtTokuteiKikanJigyoNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtTokuteiKikanJigyoNendoTo.EraSetting = True
        Me.txtTokuteiKikanJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKikanJigyoNendoTo.Location = New System.Drawing.Point(658, 118)
        Me.txtTokuteiKikanJigyoNendoTo.Month = 0
        Me.txtTokuteiKikanJigyoNendoTo.Name = "txtTokuteiKikanJigyoNendoTo"
        Me.txtTokuteiKikanJigyoNendoTo.Size = New System.Drawing.Size(144, 23)
        Me.txtTokuteiKikanJigyoNendoTo.TabIndex = 31
        Me.txtTokuteiKikanJigyoNendoTo.Value = New Date(CType(0, Long))
        Me.txtTokuteiKikanJigyoNendoTo.Year = 0
        '
        'txtZenJigyoNendoJigyoNendoTo
        '
        Me.txtZenJigyoNendoJigyoNendoTo.ButtonWidth = 14
        Me.txtZenJigyoNendoJigyoNendoTo.Day = 0
        Me.txtZenJigyoNendoJigyoNendoTo.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtZenJigyoNendoJigyoNendoTo.Era = "令和"
        Me.txtZenJigyoNendoJigyoNendoTo.EraNumber = 5
        Me.txtZenJigyoNendoJigyoNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenJigyoNendoJigyoNendoTo.EraSetting = True
        Me.txtZenJigyoNendoJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoJigyoNendoTo.Location = New System.Drawing.Point(480, 118)
        Me.txtZenJigyoNendoJigyoNendoTo.Month = 0
        Me.txtZenJigyoNendoJigyoNendoTo.Name = "txtZenJigyoNendoJigyoNendoTo"
        Me.txtZenJigyoNendoJigyoNendoTo.Size = New System.Drawing.Size(144, 23)
        Me.txtZenJigyoNendoJigyoNendoTo.TabIndex = 24
        Me.txtZenJigyoNendoJigyoNendoTo.Value = New Date(CType(0, Long))
        Me.txtZenJigyoNendoJigyoNendoTo.Year = 0
        '
        'txtTokuteiKikanJigyoNendoFrom
        '
        Me.txtTokuteiKikanJigyoNendoFrom.ButtonWidth = 14
        Me.txtTokuteiKikanJigyoNendoFrom.Day = 0
        Me.txtTokuteiKikanJigyoNendoFrom.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtTokuteiKikanJigyoNendoFrom.Era = "令和"
        Me.txtTokuteiKikanJigyoNendoFrom.EraNumber = 5
        Me.txtTokuteiKikanJigyoNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtTokuteiKikanJigyoNendoFrom.EraSetting = True
        Me.txtTokuteiKikanJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKikanJigyoNendoFrom.Location = New System.Drawing.Point(658, 90)
        Me.txtTokuteiKikanJigyoNendoFrom.Month = 0
        Me.txtTokuteiKikanJigyoNendoFrom.Name = "txtTokuteiKikanJigyoNendoFrom"
        Me.txtTokuteiKikanJigyoNendoFrom.Size = New System.Drawing.Size(144, 23)
        Me.txtTokuteiKikanJigyoNendoFrom.TabIndex = 30
        Me.txtTokuteiKikanJigyoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtTokuteiKikanJigyoNendoFrom.Year = 0
        '
        'txtZenJigyoNendoJigyoNendoFrom
        '
        Me.txtZenJigyoNendoJigyoNendoFrom.ButtonWidth = 14
        Me.txtZenJigyoNendoJigyoNendoFrom.Day = 0
        Me.txtZenJigyoNendoJigyoNendoFrom.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtZenJigyoNendoJigyoNendoFrom.Era = "令和"
        Me.txtZenJigyoNendoJigyoNendoFrom.EraNumber = 5
        Me.txtZenJigyoNendoJigyoNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenJigyoNendoJigyoNendoFrom.EraSetting = True
        Me.txtZenJigyoNendoJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoJigyoNendoFrom.Location = New System.Drawing.Point(480, 90)
        Me.txtZenJigyoNendoJigyoNendoFrom.Month = 0
        Me.txtZenJigyoNendoJigyoNendoFrom.Name = "txtZenJigyoNendoJigyoNendoFrom"
        Me.txtZenJigyoNendoJigyoNendoFrom.Size = New System.Drawing.Size(144, 23)
        Me.txtZenJigyoNendoJigyoNendoFrom.TabIndex = 23
        Me.txtZenJigyoNendoJigyoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtZenJigyoNendoJigyoNendoFrom.Year = 0
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine32.Location = New System.Drawing.Point(640, 46)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 471)
        Me.JalnorexLine32.TabIndex = 2282
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slash
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 27)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(270, 57)
        Me.JalnorexLine12.TabIndex = 2224
        Me.JalnorexLine12.TabStop = False
        Me.JalnorexLine12.Text = "\"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopBottomLine
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 26)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine13.TabIndex = 2118
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine14.Location = New System.Drawing.Point(248, 83)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 434)
        Me.JalnorexLine14.TabIndex = 2220
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine15.Location = New System.Drawing.Point(270, 26)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 491)
        Me.JalnorexLine15.TabIndex = 2225
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopBottomLine
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 84)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine16.TabIndex = 2226
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopBottomLine
        Me.JalnorexLine17.Location = New System.Drawing.Point(1, 146)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine17.TabIndex = 2227
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopBottomLine
        Me.JalnorexLine18.Location = New System.Drawing.Point(1, 208)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine18.TabIndex = 2228
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopBottomLine
        Me.JalnorexLine19.Location = New System.Drawing.Point(1, 270)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine19.TabIndex = 2229
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftRightLine
        Me.JalnorexLine20.Location = New System.Drawing.Point(460, 26)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 491)
        Me.JalnorexLine20.TabIndex = 2230
        Me.JalnorexLine20.TabStop = False
        '
        'txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku
        '
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Location = New System.Drawing.Point(672, 477)
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name = "txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku"
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.ReadOnly = True
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabIndex = 38
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabStop = False
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku.Value = Nothing
        '
        'txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku
        '
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Location = New System.Drawing.Point(302, 477)
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name = "txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku"
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.ReadOnly = True
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabIndex = 22
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabStop = False
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku.Value = Nothing
        '
        'txtTokuteiKyuyoTashaShiharaiGaku
        '
        Me.txtTokuteiKyuyoTashaShiharaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKyuyoTashaShiharaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtTokuteiKyuyoTashaShiharaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKyuyoTashaShiharaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Location = New System.Drawing.Point(672, 230)
        Me.txtTokuteiKyuyoTashaShiharaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKyuyoTashaShiharaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Name = "txtTokuteiKyuyoTashaShiharaiGaku"
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKyuyoTashaShiharaiGaku.TabIndex = 33
        Me.txtTokuteiKyuyoTashaShiharaiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtTokuteiKyuyoTashaShiharaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKyuyoTashaShiharaiGaku.Value = Nothing
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopBottomLine
        Me.JalnorexLine21.Location = New System.Drawing.Point(270, 66)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(550, 1)
        Me.JalnorexLine21.TabIndex = 2258
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopBottomLine
        Me.JalnorexLine22.Location = New System.Drawing.Point(270, 46)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(550, 1)
        Me.JalnorexLine22.TabIndex = 2259
        Me.JalnorexLine22.TabStop = False
        '
        'txtTokuteiKoyoshaKyuyoShikyuGaku
        '
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKoyoshaKyuyoShikyuGaku.Location = New System.Drawing.Point(672, 168)
    End Sub

#End Region

End Class
