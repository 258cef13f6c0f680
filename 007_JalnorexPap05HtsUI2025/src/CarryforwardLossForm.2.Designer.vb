Partial Public Class frmHtsC06x11
    Inherits frmHtsTreePageBase

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblShotokuKojogoGakuAfter2
        '
        Me.lblShotokuKojogoGakuAfter2.Location = New System.Drawing.Point(444, 30)
        Me.lblShotokuKojogoGakuAfter2.Name = "lblShotokuKojogoGakuAfter2"
        Me.lblShotokuKojogoGakuAfter2.Size = New System.Drawing.Size(70, 16)
        Me.lblShotokuKojogoGakuAfter2.TabIndex = 1442
        Me.lblShotokuKojogoGakuAfter2.Text = "(第6号様式"
        '
        'lblShizaiTeikyoOtherGaku2
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblShizaiTeikyoOtherGaku2.Appearance = appearance1
        Me.lblShizaiTeikyoOtherGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShizaiTeikyoOtherGaku2.Location = New System.Drawing.Point(31, 124)
        Me.lblShizaiTeikyoOtherGaku2.Name = "lblShizaiTeikyoOtherGaku2"
        Me.lblShizaiTeikyoOtherGaku2.Size = New System.Drawing.Size(212, 16)
        Me.lblShizaiTeikyoOtherGaku2.TabIndex = 1441
        Me.lblShizaiTeikyoOtherGaku2.Text = "の資産の価額"
        '
        'lblShotokuKojogoGakuAfter1
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblShotokuKojogoGakuAfter1.Appearance = appearance3
        Me.lblShotokuKojogoGakuAfter1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuAfter1.Location = New System.Drawing.Point(444, 11)
        Me.lblShotokuKojogoGakuAfter1.Name = "lblShotokuKojogoGakuAfter1"
        Me.lblShotokuKojogoGakuAfter1.Size = New System.Drawing.Size(178, 16)
        Me.lblShotokuKojogoGakuAfter1.TabIndex = 1440
        Me.lblShotokuKojogoGakuAfter1.Text = "⑦の金額等を控除した後の所得"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine16.Location = New System.Drawing.Point(442, 50)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(355, 1)
        Me.JalnorexLine16.TabIndex = 1439
        Me.JalnorexLine16.TabStop = False
        '
        'lblShotokuKingaku
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblShotokuKingaku.Appearance = appearance4
        Me.lblShotokuKingaku.Location = New System.Drawing.Point(416, 7)
        Me.lblShotokuKingaku.Name = "lblShotokuKingaku"
        Me.lblShotokuKingaku.Size = New System.Drawing.Size(26, 85)
        Me.lblShotokuKingaku.TabIndex = 1437
        Me.lblShotokuKingaku.Text = "所得金額"
        '
        'txtShotokuKojogoGakuAfter
        '
        Me.txtShotokuKojogoGakuAfter.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKojogoGakuAfter.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKojogoGakuAfter.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtShotokuKojogoGakuAfter.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKojogoGakuAfter.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKojogoGakuAfter.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKojogoGakuAfter.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKojogoGakuAfter.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKojogoGakuAfter.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKojogoGakuAfter.Location = New System.Drawing.Point(655, 17)
        Me.txtShotokuKojogoGakuAfter.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKojogoGakuAfter.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKojogoGakuAfter.Name = "txtShotokuKojogoGakuAfter"
        Me.txtShotokuKojogoGakuAfter.ReadOnly = True
        Me.txtShotokuKojogoGakuAfter.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuKojogoGakuAfter.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuKojogoGakuAfter.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKojogoGakuAfter.TabIndex = 8
        Me.txtShotokuKojogoGakuAfter.TabStop = False
        Me.txtShotokuKojogoGakuAfter.Value = Nothing
        '
        'lblMeisaiKessonJogaiGaku6
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGaku6.Appearance = appearance2
        Me.lblMeisaiKessonJogaiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGaku6.Location = New System.Drawing.Point(576, 444)
        Me.lblMeisaiKessonJogaiGaku6.Name = "lblMeisaiKessonJogaiGaku6"
        Me.lblMeisaiKessonJogaiGaku6.Size = New System.Drawing.Size(8, 24)
        Me.lblMeisaiKessonJogaiGaku6.TabIndex = 1414
        Me.lblMeisaiKessonJogaiGaku6.Text = ")"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine19.Location = New System.Drawing.Point(173, 471)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(624, 1)
        Me.JalnorexLine19.TabIndex = 1430
        Me.JalnorexLine19.TabStop = False
        '
        'txtSashihikKessonYokukiKurikoshiTotal
        '
        Me.txtSashihikKessonYokukiKurikoshiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikKessonYokukiKurikoshiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikKessonYokukiKurikoshiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtSashihikKessonYokukiKurikoshiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikKessonYokukiKurikoshiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikKessonYokukiKurikoshiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikKessonYokukiKurikoshiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikKessonYokukiKurikoshiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikKessonYokukiKurikoshiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikKessonYokukiKurikoshiTotal.Location = New System.Drawing.Point(656, 900)
        Me.txtSashihikKessonYokukiKurikoshiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikKessonYokukiKurikoshiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikKessonYokukiKurikoshiTotal.Name = "txtSashihikKessonYokukiKurikoshiTotal"
        Me.txtSashihikKessonYokukiKurikoshiTotal.ReadOnly = True
        Me.txtSashihikKessonYokukiKurikoshiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikKessonYokukiKurikoshiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtSashihikKessonYokukiKurikoshiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikKessonYokukiKurikoshiTotal.TabIndex = 17
        Me.txtSashihikKessonYokukiKurikoshiTotal.TabStop = False
        Me.txtSashihikKessonYokukiKurikoshiTotal.Value = Nothing
        '
        'txtKessonJogaiGakuTotal
        '
        Me.txtKessonJogaiGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJogaiGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonJogaiGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtKessonJogaiGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonJogaiGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJogaiGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonJogaiGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJogaiGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonJogaiGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonJogaiGakuTotal.Location = New System.Drawing.Point(448, 900)
        Me.txtKessonJogaiGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonJogaiGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonJogaiGakuTotal.Name = "txtKessonJogaiGakuTotal"
        Me.txtKessonJogaiGakuTotal.ReadOnly = True
        Me.txtKessonJogaiGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonJogaiGakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtKessonJogaiGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJogaiGakuTotal.TabIndex = 16
        Me.txtKessonJogaiGakuTotal.TabStop = False
        Me.txtKessonJogaiGakuTotal.Value = Nothing
        '
        'txtChoseimaeKessonYokukiKurikoshiTotal
        '
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Location = New System.Drawing.Point(240, 900)
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Name = "txtChoseimaeKessonYokukiKurikoshiTotal"
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.ReadOnly = True
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.TabIndex = 15
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.TabStop = False
        Me.txtChoseimaeKessonYokukiKurikoshiTotal.Value = Nothing
        '
        'lblMeisaiTotal
        '
        appearance98.TextHAlignAsString = "Center"
        appearance98.TextVAlignAsString = "Middle"
        Me.lblMeisaiTotal.Appearance = appearance98
        Me.lblMeisaiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiTotal.Location = New System.Drawing.Point(6, 900)
        Me.lblMeisaiTotal.Name = "lblMeisaiTotal"
        Me.lblMeisaiTotal.Size = New System.Drawing.Size(165, 21)
        Me.lblMeisaiTotal.TabIndex = 1426
        Me.lblMeisaiTotal.Text = "計"
        '
        'lblMeisaiJigyoNendoDate
        '
        appearance99.TextVAlignAsString = "Middle"
        Me.lblMeisaiJigyoNendoDate.Appearance = appearance99
        Me.lblMeisaiJigyoNendoDate.JustifyFull = True
        Me.lblMeisaiJigyoNendoDate.Location = New System.Drawing.Point(6, 442)
        Me.lblMeisaiJigyoNendoDate.Name = "lblMeisaiJigyoNendoDate"
        Me.lblMeisaiJigyoNendoDate.Size = New System.Drawing.Size(165, 21)
        Me.lblMeisaiJigyoNendoDate.TabIndex = 1421
        Me.lblMeisaiJigyoNendoDate.Text = "発生事業年度"
        '
        'lblMeisaiSashihikKessonYokukiKurikoshi2
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.Appearance = appearance6
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.Location = New System.Drawing.Point(593, 446)
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.Name = "lblMeisaiSashihikKessonYokukiKurikoshi2"
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.Size = New System.Drawing.Size(200, 21)
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.TabIndex = 1420
        Me.lblMeisaiSashihikKessonYokukiKurikoshi2.Text = "(⑮-⑯)"
        '
        'lblMeisaiSashihikKessonYokukiKurikoshi1
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.Appearance = appearance7
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.JustifyFull = True
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.Location = New System.Drawing.Point(593, 420)
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.Name = "lblMeisaiSashihikKessonYokukiKurikoshi1"
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.Size = New System.Drawing.Size(200, 21)
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.TabIndex = 1419
        Me.lblMeisaiSashihikKessonYokukiKurikoshi1.Text = "差引欠損金額等の翌期繰越額"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 488)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine14.TabIndex = 1418
        Me.JalnorexLine14.TabStop = False
        '
        'lblMeisaiKessonJogaiGaku5
        '
        appearance100.TextHAlignAsString = "Left"
        appearance100.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGaku5.Appearance = appearance100
        Me.lblMeisaiKessonJogaiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGaku5.Location = New System.Drawing.Point(394, 460)
        Me.lblMeisaiKessonJogaiGaku5.Name = "lblMeisaiKessonJogaiGaku5"
        Me.lblMeisaiKessonJogaiGaku5.Size = New System.Drawing.Size(184, 12)
        Me.lblMeisaiKessonJogaiGaku5.TabIndex = 1417
        Me.lblMeisaiKessonJogaiGaku5.Text = "少ない金額"
        '
        'lblMeisaiKessonJogaiGaku4
        '
        appearance101.TextHAlignAsString = "Center"
        appearance101.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGaku4.Appearance = appearance101
        Me.lblMeisaiKessonJogaiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGaku4.JustifyFull = True
        Me.lblMeisaiKessonJogaiGaku4.Location = New System.Drawing.Point(394, 450)
        Me.lblMeisaiKessonJogaiGaku4.Name = "lblMeisaiKessonJogaiGaku4"
        Me.lblMeisaiKessonJogaiGaku4.Size = New System.Drawing.Size(184, 12)
        Me.lblMeisaiKessonJogaiGaku4.TabIndex = 1416
        Me.lblMeisaiKessonJogaiGaku4.Text = "発生事業年度前の⑯の合計額)のうち"
        '
        'lblMeisaiKessonJogaiGaku3
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGaku3.Appearance = appearance11
        Me.lblMeisaiKessonJogaiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGaku3.JustifyFull = True
        Me.lblMeisaiKessonJogaiGaku3.Location = New System.Drawing.Point(394, 439)
        Me.lblMeisaiKessonJogaiGaku3.Name = "lblMeisaiKessonJogaiGaku3"
        Me.lblMeisaiKessonJogaiGaku3.Size = New System.Drawing.Size(184, 12)
        Me.lblMeisaiKessonJogaiGaku3.TabIndex = 1415
        Me.lblMeisaiKessonJogaiGaku3.Text = "当該発生事業年度の⑮と(⑭-当該"
        '
        'lblMeisaiKessonJogaiGaku2
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGaku2.Appearance = appearance12
        Me.lblMeisaiKessonJogaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGaku2.Location = New System.Drawing.Point(385, 444)
        Me.lblMeisaiKessonJogaiGaku2.Name = "lblMeisaiKessonJogaiGaku2"
        Me.lblMeisaiKessonJogaiGaku2.Size = New System.Drawing.Size(8, 24)
        Me.lblMeisaiKessonJogaiGaku2.TabIndex = 1413
        Me.lblMeisaiKessonJogaiGaku2.Text = "("
        '
        'lblMeisaiChoseimaeKessonYokukiKurikoshi2
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.Appearance = appearance13
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.Location = New System.Drawing.Point(179, 446)
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.Name = "lblMeisaiChoseimaeKessonYokukiKurikoshi2"
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.Size = New System.Drawing.Size(200, 21)
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.TabIndex = 1411
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi2.Text = "(第6号様式別表9③-④)"
        '
        'lblMeisaiChoseimaeKessonYokukiKurikoshi1
        '
        appearance16.TextVAlignAsString = "Middle"
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.Appearance = appearance16
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.JustifyFull = True
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.Location = New System.Drawing.Point(179, 420)
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.Name = "lblMeisaiChoseimaeKessonYokukiKurikoshi1"
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.Size = New System.Drawing.Size(200, 21)
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.TabIndex = 1410
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshi1.Text = "調整前の欠損金額等の翌期繰越額"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(589, 417)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 515)
        Me.JalnorexLine13.TabIndex = 1409
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(381, 417)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 515)
        Me.JalnorexLine12.TabIndex = 1408
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(173, 416)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 515)
        Me.JalnorexLine11.TabIndex = 1407
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 416)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine10.TabIndex = 1405
        Me.JalnorexLine10.TabStop = False
        '
        'lblKessonkinYokukiChosei
        '
        appearance17.TextVAlignAsString = "Middle"
        Me.lblKessonkinYokukiChosei.Appearance = appearance17
        Me.lblKessonkinYokukiChosei.JustifyFull = True
        Me.lblKessonkinYokukiChosei.Location = New System.Drawing.Point(151, 395)
        Me.lblKessonkinYokukiChosei.Name = "lblKessonkinYokukiChosei"
        Me.lblKessonkinYokukiChosei.Size = New System.Drawing.Size(496, 16)
        Me.lblKessonkinYokukiChosei.TabIndex = 1404
        Me.lblKessonkinYokukiChosei.Text = "欠損金額等の翌期繰越額の調整"
        '
        'lblKessonJogaiGaku2
        '
        appearance18.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGaku2.Appearance = appearance18
        Me.lblKessonJogaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGaku2.Location = New System.Drawing.Point(416, 268)
        Me.lblKessonJogaiGaku2.Name = "lblKessonJogaiGaku2"
        Me.lblKessonJogaiGaku2.Size = New System.Drawing.Size(210, 16)
        Me.lblKessonJogaiGaku2.TabIndex = 1402
        Me.lblKessonJogaiGaku2.Text = "金額　(⑪と⑬のうち少ない金額)"
        '
        'lblChoseimaeKessonYokukiKurikoshi2
        '
        appearance19.TextVAlignAsString = "Middle"
        Me.lblChoseimaeKessonYokukiKurikoshi2.Appearance = appearance19
        Me.lblChoseimaeKessonYokukiKurikoshi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseimaeKessonYokukiKurikoshi2.Location = New System.Drawing.Point(415, 222)
        Me.lblChoseimaeKessonYokukiKurikoshi2.Name = "lblChoseimaeKessonYokukiKurikoshi2"
        Me.lblChoseimaeKessonYokukiKurikoshi2.Size = New System.Drawing.Size(210, 16)
        Me.lblChoseimaeKessonYokukiKurikoshi2.TabIndex = 1401
        Me.lblChoseimaeKessonYokukiKurikoshi2.Text = "(⑮の計)"
        '
        'txtKurikoshiKessonGaku
        '
        Me.txtKurikoshiKessonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKurikoshiKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurikoshiKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtKurikoshiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurikoshiKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurikoshiKessonGaku.Location = New System.Drawing.Point(273, 208)
        Me.txtKurikoshiKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurikoshiKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurikoshiKessonGaku.Name = "txtKurikoshiKessonGaku"
        Me.txtKurikoshiKessonGaku.ReadOnly = True
        Me.txtKurikoshiKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKurikoshiKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKurikoshiKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiKessonGaku.TabIndex = 4
        Me.txtKurikoshiKessonGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKurikoshiKessonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKurikoshiKessonGaku.Value = Nothing
        '
        'txtShotokuKojogoGakuBefore
        '
        Me.txtShotokuKojogoGakuBefore.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKojogoGakuBefore.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKojogoGakuBefore.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtShotokuKojogoGakuBefore.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKojogoGakuBefore.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKojogoGakuBefore.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKojogoGakuBefore.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKojogoGakuBefore.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKojogoGakuBefore.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKojogoGakuBefore.Location = New System.Drawing.Point(655, 64)
        Me.txtShotokuKojogoGakuBefore.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKojogoGakuBefore.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKojogoGakuBefore.Name = "txtShotokuKojogoGakuBefore"
        Me.txtShotokuKojogoGakuBefore.ReadOnly = True
        Me.txtShotokuKojogoGakuBefore.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuKojogoGakuBefore.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuKojogoGakuBefore.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKojogoGakuBefore.TabIndex = 9
        Me.txtShotokuKojogoGakuBefore.TabStop = False
        Me.txtShotokuKojogoGakuBefore.Value = Nothing
        '
        'txtChoseimaeKessonYokukiKurikoshi
        '
        Me.txtChoseimaeKessonYokukiKurikoshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseimaeKessonYokukiKurikoshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseimaeKessonYokukiKurikoshi.ClearAction = GrapeCity.Win.Input.ClearAction.Default
        Me.txtChoseimaeKessonYokukiKurikoshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoseimaeKessonYokukiKurikoshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseimaeKessonYokukiKurikoshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoseimaeKessonYokukiKurikoshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseimaeKessonYokukiKurikoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseimaeKessonYokukiKurikoshi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoseimaeKessonYokukiKurikoshi.Location = New System.Drawing.Point(655, 208)
        Me.txtChoseimaeKessonYokukiKurikoshi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseimaeKessonYokukiKurikoshi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseimaeKessonYokukiKurikoshi.Name = "txtChoseimaeKessonYokukiKurikoshi"
        Me.txtChoseimaeKessonYokukiKurikoshi.ReadOnly = True
        Me.txtChoseimaeKessonYokukiKurikoshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Spin, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseimaeKessonYokukiKurikoshi.Size = New System.Drawing.Size(137, 21)
        Me.txtChoseimaeKessonYokukiKurikoshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseimaeKessonYokukiKurikoshi.TabIndex = 12
        Me.txtChoseimaeKessonYokukiKurikoshi.TabStop = False
        Me.txtChoseimaeKessonYokukiKurikoshi.Value = Nothing
        '
        'lblTokiKojoGakuJodan1
        '
        appearance20.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGakuJodan1.Appearance = appearance20
        Me.lblTokiKojoGakuJodan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGakuJodan1.Location = New System.Drawing.Point(444, 106)
        Me.lblTokiKojoGakuJodan1.Name = "lblTokiKojoGakuJodan1"
        Me.lblTokiKojoGakuJodan1.Size = New System.Drawing.Size(171, 16)
        Me.lblTokiKojoGakuJodan1.TabIndex = 1394
    End Sub
#End Region

End Class
