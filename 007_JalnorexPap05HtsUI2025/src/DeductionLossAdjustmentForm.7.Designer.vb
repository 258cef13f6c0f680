Partial Public Class frmHtsB07x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''InitializeComponent 用パフォーマンス分割部 5
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipEx6 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB07x03))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtKoseiShizaiTeikyoGaku
        '
        Me.txtKoseiShizaiTeikyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiShizaiTeikyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiShizaiTeikyoGaku.Name = "txtKoseiShizaiTeikyoGaku"
        Me.txtKoseiShizaiTeikyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoseiShizaiTeikyoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiShizaiTeikyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiShizaiTeikyoGaku.TabIndex = 1
        Me.txtKoseiShizaiTeikyoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoseiShizaiTeikyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoseiShizaiTeikyoGaku.Value = Nothing
        '
        'txtKoseiSaimuMenjoGaku
        '
        Me.txtKoseiSaimuMenjoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiSaimuMenjoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKoseiSaimuMenjoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiSaimuMenjoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiSaimuMenjoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiSaimuMenjoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiSaimuMenjoGaku.Location = New System.Drawing.Point(241, 17)
        Me.txtKoseiSaimuMenjoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiSaimuMenjoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiSaimuMenjoGaku.Name = "txtKoseiSaimuMenjoGaku"
        Me.txtKoseiSaimuMenjoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoseiSaimuMenjoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiSaimuMenjoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiSaimuMenjoGaku.TabIndex = 0
        Me.txtKoseiSaimuMenjoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoseiSaimuMenjoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoseiSaimuMenjoGaku.Value = Nothing
        '
        'lblKoseiRiekiTotal1
        '
        Me.lblKoseiRiekiTotal1.JustifyFull = True
        Me.lblKoseiRiekiTotal1.Location = New System.Drawing.Point(112, 330)
        Me.lblKoseiRiekiTotal1.Name = "lblKoseiRiekiTotal1"
        Me.lblKoseiRiekiTotal1.Size = New System.Drawing.Size(18, 16)
        Me.lblKoseiRiekiTotal1.TabIndex = 22
        Me.lblKoseiRiekiTotal1.Text = "計"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine11.Location = New System.Drawing.Point(31, 322)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine11.TabIndex = 37
        Me.JalnorexLine11.TabStop = False
        '
        'lblKoseiShizaiTeikyoGakuNo
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKoseiShizaiTeikyoGakuNo.Appearance = Appearance5
        Me.lblKoseiShizaiTeikyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiShizaiTeikyoGakuNo.Location = New System.Drawing.Point(215, 57)
        Me.lblKoseiShizaiTeikyoGakuNo.Name = "lblKoseiShizaiTeikyoGakuNo"
        Me.lblKoseiShizaiTeikyoGakuNo.Size = New System.Drawing.Size(20, 51)
        Me.lblKoseiShizaiTeikyoGakuNo.TabIndex = 49
        Me.lblKoseiShizaiTeikyoGakuNo.Text = "2"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(214, 1)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 366)
        Me.JalnorexLine9.TabIndex = 43
        Me.JalnorexLine9.TabStop = False
        '
        'lblKoseiShizaiTeikyoGaku
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblKoseiShizaiTeikyoGaku.Appearance = Appearance24
        Me.lblKoseiShizaiTeikyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiShizaiTeikyoGaku.JustifyFull = True
        Me.lblKoseiShizaiTeikyoGaku.Location = New System.Drawing.Point(32, 57)
        Me.lblKoseiShizaiTeikyoGaku.Name = "lblKoseiShizaiTeikyoGaku"
        Me.lblKoseiShizaiTeikyoGaku.Size = New System.Drawing.Size(176, 51)
        Me.lblKoseiShizaiTeikyoGaku.TabIndex = 12
        Me.lblKoseiShizaiTeikyoGaku.Text = "私財提供を受けた金銭の額"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(32, 108)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(352, 1)
        Me.JalnorexLine8.TabIndex = 34
        Me.JalnorexLine8.TabStop = False
        '
        'lblEn1_2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblEn1_2.Appearance = Appearance6
        Me.lblEn1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1_2.Location = New System.Drawing.Point(780, 2)
        Me.lblEn1_2.Name = "lblEn1_2"
        Me.lblEn1_2.Size = New System.Drawing.Size(18, 15)
        Me.lblEn1_2.TabIndex = 60
        Me.lblEn1_2.Text = "円"
        '
        'lblKoseiJunHyokaEkiGakuNo
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKoseiJunHyokaEkiGakuNo.Appearance = Appearance4
        Me.lblKoseiJunHyokaEkiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiJunHyokaEkiGakuNo.Location = New System.Drawing.Point(215, 271)
        Me.lblKoseiJunHyokaEkiGakuNo.Name = "lblKoseiJunHyokaEkiGakuNo"
        Me.lblKoseiJunHyokaEkiGakuNo.Size = New System.Drawing.Size(19, 51)
        Me.lblKoseiJunHyokaEkiGakuNo.TabIndex = 54
        Me.lblKoseiJunHyokaEkiGakuNo.Text = "6"
        '
        'lblEn1_1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblEn1_1.Appearance = Appearance1
        Me.lblEn1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1_1.Location = New System.Drawing.Point(365, 2)
        Me.lblEn1_1.Name = "lblEn1_1"
        Me.lblEn1_1.Size = New System.Drawing.Size(18, 15)
        Me.lblEn1_1.TabIndex = 53
        Me.lblEn1_1.Text = "円"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(235, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 366)
        Me.JalnorexLine5.TabIndex = 44
        Me.JalnorexLine5.TabStop = False
        '
        'lblKoseiJunHyokaEkiGaku1
        '
        Me.lblKoseiJunHyokaEkiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiJunHyokaEkiGaku1.JustifyFull = True
        Me.lblKoseiJunHyokaEkiGaku1.Location = New System.Drawing.Point(36, 276)
        Me.lblKoseiJunHyokaEkiGaku1.Name = "lblKoseiJunHyokaEkiGaku1"
        Me.lblKoseiJunHyokaEkiGaku1.Size = New System.Drawing.Size(168, 16)
        Me.lblKoseiJunHyokaEkiGaku1.TabIndex = 19
        Me.lblKoseiJunHyokaEkiGaku1.Text = "純　評　価　益　の　額"
        '
        'lblKoseiSaimuMenjoGakuNo
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKoseiSaimuMenjoGakuNo.Appearance = Appearance7
        Me.lblKoseiSaimuMenjoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiSaimuMenjoGakuNo.Location = New System.Drawing.Point(215, 10)
        Me.lblKoseiSaimuMenjoGakuNo.Name = "lblKoseiSaimuMenjoGakuNo"
        Me.lblKoseiSaimuMenjoGakuNo.Size = New System.Drawing.Size(20, 34)
        Me.lblKoseiSaimuMenjoGakuNo.TabIndex = 48
        Me.lblKoseiSaimuMenjoGakuNo.Text = "1"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine61.Location = New System.Drawing.Point(31, 0)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 367)
        Me.JalnorexLine61.TabIndex = 42
        Me.JalnorexLine61.TabStop = False
        '
        'lblKoseiSaimuMenjoGaku
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKoseiSaimuMenjoGaku.Appearance = Appearance20
        Me.lblKoseiSaimuMenjoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKoseiSaimuMenjoGaku.JustifyFull = True
        Me.lblKoseiSaimuMenjoGaku.Location = New System.Drawing.Point(32, 16)
        Me.lblKoseiSaimuMenjoGaku.Name = "lblKoseiSaimuMenjoGaku"
        Me.lblKoseiSaimuMenjoGaku.Size = New System.Drawing.Size(176, 25)
        Me.lblKoseiSaimuMenjoGaku.TabIndex = 11
        Me.lblKoseiSaimuMenjoGaku.Text = "債務の免除を受けた金額"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(32, 56)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(352, 1)
        Me.JalnorexLine20.TabIndex = 33
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine60.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine60.TabIndex = 62
        Me.JalnorexLine60.TabStop = False
        '
        'lblKoseiShizaiTeikyoOtherGaku
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKoseiShizaiTeikyoOtherGaku.Appearance = Appearance29
        Me.lblKoseiShizaiTeikyoOtherGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiShizaiTeikyoOtherGaku.JustifyFull = True
        Me.lblKoseiShizaiTeikyoOtherGaku.Location = New System.Drawing.Point(32, 109)
        Me.lblKoseiShizaiTeikyoOtherGaku.Name = "lblKoseiShizaiTeikyoOtherGaku"
        Me.lblKoseiShizaiTeikyoOtherGaku.Size = New System.Drawing.Size(184, 51)
        Me.lblKoseiShizaiTeikyoOtherGaku.TabIndex = 13
        Me.lblKoseiShizaiTeikyoOtherGaku.Text = "私財提供を受けた金銭以外の資産の価額"
        '
        'rdo1Koseisonkin
        '
        Me.rdo1Koseisonkin.Location = New System.Drawing.Point(232, 8)
        Me.rdo1Koseisonkin.Name = "rdo1Koseisonkin"
        Me.rdo1Koseisonkin.Size = New System.Drawing.Size(408, 24)
        Me.rdo1Koseisonkin.TabIndex = 0
        Me.rdo1Koseisonkin.Text = "更生欠損金の損金算入に関する明細"
        '
        'lblPlate01
        '
        Me.lblPlate01.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlate01.Location = New System.Drawing.Point(0, 0)
        Me.lblPlate01.Name = "lblPlate01"
        Me.lblPlate01.Size = New System.Drawing.Size(800, 3)
        Me.lblPlate01.TabIndex = 1333
        '
        'pnlKojoMisaiKessonChosei
        '
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblKessonJogaiGaku2)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.JalnorexLine44)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.JalnorexLine46)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.JalnorexLine47)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.JalnorexLine48)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.JalnorexLine52)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblJigyoNendoDate)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.JalnorexLine39)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.txtSashihikiKojoMisaiKessonGakuTotal)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.txtKessonJogaiGakuTotal)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.txtChoseimaeKojoMisaiKessonGakuTotal)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblKojoMisaiKessonChoseiKei)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.dgdKojoMisaiKessonChosei)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblSashihikiKojoMisaiKessonGakuNo)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblKessonJogaiGakuNo)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblChoseimaeKojoMisaiKessonGakuNo)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.JalnorexLine45)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblSashihikiKojoMisaiKessonGaku2)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblSashihikiKojoMisaiKessonGaku1)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblKessonJogaiGaku5)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblKessonJogaiGaku4)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblKessonJogaiGaku3)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblKessonJogaiGaku6)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblKessonJogaiGaku1)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblChoseimaeKojoMisaiKessonGaku)
        Me.pnlKojoMisaiKessonChosei.Controls.Add(Me.lblKojoMisaiKessonChosei)
        Me.pnlKojoMisaiKessonChosei.Location = New System.Drawing.Point(0, 789)
        Me.pnlKojoMisaiKessonChosei.Name = "pnlKojoMisaiKessonChosei"
        Me.pnlKojoMisaiKessonChosei.Size = New System.Drawing.Size(798, 547)
        Me.pnlKojoMisaiKessonChosei.TabIndex = 1461
        '
        'lblKessonJogaiGaku2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGaku2.Appearance = Appearance8
        Me.lblKessonJogaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGaku2.Location = New System.Drawing.Point(384, 60)
        Me.lblKessonJogaiGaku2.Name = "lblKessonJogaiGaku2"
        Me.lblKessonJogaiGaku2.Size = New System.Drawing.Size(8, 24)
        Me.lblKessonJogaiGaku2.TabIndex = 1461
        Me.lblKessonJogaiGaku2.Text = "("
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.LineWidth = 2
        Me.JalnorexLine44.Location = New System.Drawing.Point(0, 545)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(797, 2)
        Me.JalnorexLine44.TabIndex = 1313
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.Location = New System.Drawing.Point(589, 32)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 513)
        Me.JalnorexLine46.TabIndex = 1436
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine47.Location = New System.Drawing.Point(380, 32)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1, 513)
        Me.JalnorexLine47.TabIndex = 1435
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine48.Location = New System.Drawing.Point(173, 32)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 513)
        Me.JalnorexLine48.TabIndex = 1434
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(0, 104)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine52.TabIndex = 1460
        Me.JalnorexLine52.TabStop = False
        '
        'lblJigyoNendoDate
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoDate.Appearance = Appearance10
        Me.lblJigyoNendoDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoDate.JustifyFull = True
        Me.lblJigyoNendoDate.Location = New System.Drawing.Point(4, 56)
        Me.lblJigyoNendoDate.Name = "lblJigyoNendoDate"
        Me.lblJigyoNendoDate.Size = New System.Drawing.Size(165, 21)
        Me.lblJigyoNendoDate.TabIndex = 1447
        Me.lblJigyoNendoDate.Text = "発生事業年度"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(0, 31)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine39.TabIndex = 1406
        Me.JalnorexLine39.TabStop = False
        '
        'txtSashihikiKojoMisaiKessonGakuTotal
        '
        Me.txtSashihikiKojoMisaiKessonGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKojoMisaiKessonGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiKojoMisaiKessonGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSashihikiKojoMisaiKessonGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiKojoMisaiKessonGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKojoMisaiKessonGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKojoMisaiKessonGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKojoMisaiKessonGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiKojoMisaiKessonGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKojoMisaiKessonGakuTotal.Location = New System.Drawing.Point(656, 514)
        Me.txtSashihikiKojoMisaiKessonGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiKojoMisaiKessonGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiKojoMisaiKessonGakuTotal.Name = "txtSashihikiKojoMisaiKessonGakuTotal"
        Me.txtSashihikiKojoMisaiKessonGakuTotal.ReadOnly = True
        Me.txtSashihikiKojoMisaiKessonGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiKojoMisaiKessonGakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtSashihikiKojoMisaiKessonGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKojoMisaiKessonGakuTotal.TabIndex = 1459
        Me.txtSashihikiKojoMisaiKessonGakuTotal.TabStop = False
        Me.txtSashihikiKojoMisaiKessonGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiKojoMisaiKessonGakuTotal.Value = Nothing
        '
        'txtKessonJogaiGakuTotal
        '
        Me.txtKessonJogaiGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJogaiGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonJogaiGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKessonJogaiGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonJogaiGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJogaiGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonJogaiGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJogaiGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonJogaiGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonJogaiGakuTotal.Location = New System.Drawing.Point(448, 514)
        Me.txtKessonJogaiGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonJogaiGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonJogaiGakuTotal.Name = "txtKessonJogaiGakuTotal"
        Me.txtKessonJogaiGakuTotal.ReadOnly = True
        Me.txtKessonJogaiGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonJogaiGakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtKessonJogaiGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJogaiGakuTotal.TabIndex = 1458
        Me.txtKessonJogaiGakuTotal.TabStop = False
        Me.txtKessonJogaiGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonJogaiGakuTotal.Value = Nothing
        '
        'txtChoseimaeKojoMisaiKessonGakuTotal
        '
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.Location = New System.Drawing.Point(240, 514)
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.Name = "txtChoseimaeKojoMisaiKessonGakuTotal"
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.ReadOnly = True
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.TabIndex = 1457
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.TabStop = False
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseimaeKojoMisaiKessonGakuTotal.Value = Nothing
        '
        'lblKojoMisaiKessonChoseiKei
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKojoMisaiKessonChoseiKei.Appearance = Appearance2
        Me.lblKojoMisaiKessonChoseiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMisaiKessonChoseiKei.Location = New System.Drawing.Point(6, 514)
        Me.lblKojoMisaiKessonChoseiKei.Name = "lblKojoMisaiKessonChoseiKei"
        Me.lblKojoMisaiKessonChoseiKei.Size = New System.Drawing.Size(165, 21)
        Me.lblKojoMisaiKessonChoseiKei.TabIndex = 1456
        Me.lblKojoMisaiKessonChoseiKei.Text = "計"
        '
        'dgdKojoMisaiKessonChosei
        '
        Me.dgdKojoMisaiKessonChosei.AllowTabsResize = False
        Me.dgdKojoMisaiKessonChosei.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKojoMisaiKessonChosei.Controls.Add(Me.shtKojoMisaiKessonChosei)
        Me.dgdKojoMisaiKessonChosei.KeepHighlighted = False
        Me.dgdKojoMisaiKessonChosei.Location = New System.Drawing.Point(0, 104)
        Me.dgdKojoMisaiKessonChosei.Name = "dgdKojoMisaiKessonChosei"
        Me.dgdKojoMisaiKessonChosei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdKojoMisaiKessonChosei.ShowTabs = False
        Me.dgdKojoMisaiKessonChosei.Size = New System.Drawing.Size(796, 401)
        Me.dgdKojoMisaiKessonChosei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKojoMisaiKessonChosei.TabIndex = 4
        '
        'shtKojoMisaiKessonChosei
        '
        Me.shtKojoMisaiKessonChosei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKojoMisaiKessonChosei.AutoScroll = True
        Me.shtKojoMisaiKessonChosei.CustomToolTipInfo = ToolTipEx6
        Me.shtKojoMisaiKessonChosei.Data = CType(resources.GetObject("shtKojoMisaiKessonChosei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKojoMisaiKessonChosei.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.P
        Me.shtKojoMisaiKessonChosei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKojoMisaiKessonChosei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKojoMisaiKessonChosei.Location = New System.Drawing.Point(0, 0)
        Me.shtKojoMisaiKessonChosei.Name = "shtKojoMisaiKessonChosei"
        Me.shtKojoMisaiKessonChosei.Size = New System.Drawing.Size(796, 401)
        Me.shtKojoMisaiKessonChosei.TabIndex = 1
        Me.shtKojoMisaiKessonChosei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblSashihikiKojoMisaiKessonGakuNo
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSashihikiKojoMisaiKessonGakuNo.Appearance = Appearance3
        Me.lblSashihikiKojoMisaiKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKojoMisaiKessonGakuNo.Location = New System.Drawing.Point(593, 91)
        Me.lblSashihikiKojoMisaiKessonGakuNo.Name = "lblSashihikiKojoMisaiKessonGakuNo"
        Me.lblSashihikiKojoMisaiKessonGakuNo.Size = New System.Drawing.Size(200, 12)
        Me.lblSashihikiKojoMisaiKessonGakuNo.TabIndex = 1451
        Me.lblSashihikiKojoMisaiKessonGakuNo.Text = "27"
        '
        'lblKessonJogaiGakuNo
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGakuNo.Appearance = Appearance9
        Me.lblKessonJogaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGakuNo.Location = New System.Drawing.Point(386, 91)
        Me.lblKessonJogaiGakuNo.Name = "lblKessonJogaiGakuNo"
        Me.lblKessonJogaiGakuNo.Size = New System.Drawing.Size(200, 12)
        Me.lblKessonJogaiGakuNo.TabIndex = 1450
        Me.lblKessonJogaiGakuNo.Text = "26"
        '
        'lblChoseimaeKojoMisaiKessonGakuNo
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblChoseimaeKojoMisaiKessonGakuNo.Appearance = Appearance22
        Me.lblChoseimaeKojoMisaiKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseimaeKojoMisaiKessonGakuNo.Location = New System.Drawing.Point(179, 91)
        Me.lblChoseimaeKojoMisaiKessonGakuNo.Name = "lblChoseimaeKojoMisaiKessonGakuNo"
        Me.lblChoseimaeKojoMisaiKessonGakuNo.Size = New System.Drawing.Size(200, 12)
        Me.lblChoseimaeKojoMisaiKessonGakuNo.TabIndex = 1449
        Me.lblChoseimaeKojoMisaiKessonGakuNo.Text = "25"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
    End Sub

End Class
