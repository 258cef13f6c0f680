Partial Class frmHtsB01
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtZeirishiName
        '
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.HighlightText = True
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(68, 22)
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Right, GrapeCity.Win.Input.KeyActions.Left})
        Me.txtZeirishiName.Size = New System.Drawing.Size(335, 18)
        Me.txtZeirishiName.TabIndex = 1
        Me.txtZeirishiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine130.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine130.LineWidth = 2
        Me.JalnorexLine130.Location = New System.Drawing.Point(405, 2)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(2, 39)
        Me.JalnorexLine130.TabIndex = 290
        Me.JalnorexLine130.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine123.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine123.LineWidth = 2
        Me.JalnorexLine123.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(2, 39)
        Me.JalnorexLine123.TabIndex = 289
        Me.JalnorexLine123.TabStop = False
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine97.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine97.LineWidth = 2
        Me.JalnorexLine97.Location = New System.Drawing.Point(0, 41)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(407, 2)
        Me.JalnorexLine97.TabIndex = 288
        Me.JalnorexLine97.TabStop = False
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine94.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine94.LineWidth = 2
        Me.JalnorexLine94.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(407, 2)
        Me.JalnorexLine94.TabIndex = 287
        Me.JalnorexLine94.TabStop = False
        '
        'lblZeirishiName
        '
        Me.lblZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiName.Location = New System.Drawing.Point(6, 10)
        Me.lblZeirishiName.Name = "lblZeirishiName"
        Me.lblZeirishiName.Size = New System.Drawing.Size(58, 28)
        Me.lblZeirishiName.TabIndex = 518
        Me.lblZeirishiName.Text = "税 理 士　署    名"
        '
        'LocalCorporateTaxPanel
        '
        Me.LocalCorporateTaxPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoKijunHojinZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.cboKampuKinyuYokinName)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoShuseiNofuZeiTenki_0)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoChukanNofuGaku)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoForeignZeiKampuZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblShinkokuKampuGaku2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoChukanNofuGaku2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoChukanNofuGaku1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoForeignZeiKampuZei2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoForeignZeiKampuZei1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine155)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine147)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoZeiKojoChokaGaku)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine91)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblCalcShinkokushoChihoHojinZeigaku)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine145)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoForeignShotokuKojoGaku)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoForeignShotokuKojoGaku_3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine71)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoForeignShotokuKojoGaku_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoKasoKeiriKojoZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoForeignShotokuKojoGaku_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine142)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoChukanHojinZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoForeignZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoShuseiNofuZeiTenki_2_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoKampuZeiSoto)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKijunRyuhoHojinZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKijunHojinZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoShuseiNofuZeiTenki)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKampuZei_4)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoKakuteiHojinZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoSashihikiHojinZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoShotokuHojinZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoRyuhoHojinZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoChihoHojinZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoKazeiHojinZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoKijunRyuhoHojinZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblJoyoRiekiHaito_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblJoyoRiekiHaito_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoShuseiNofuZeiTenki_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoShuseiNofuZeiTenki_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKazeiHojinZei_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKazeiHojinZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoChihoHojinZei_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoChihoHojinZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoRyuhoHojinZei_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoShotokuHojinZei_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoShotokuHojinZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoForeignZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoSashihikiHojinZei_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoChukanHojinZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine61)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine166)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblShoriRan2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.RemainingAssetDisposalDateLabel2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.RemainingAssetDisposalDateLabel1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblKessanKakuteiDate)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine131)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine122)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine121)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine120)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine115)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKampuZei_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKampuZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine114)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKakuteiHojinZei_3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKakuteiHojinZei_7)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKakuteiHojinZei_6)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKakuteiHojinZei_5)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKakuteiHojinZei_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKakuteiHojinZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine113)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoSashihikiHojinZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine112)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine108)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine103)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine99)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine96)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblKijunHojinZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKijunRyuhoHojinZei_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine92)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine77)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblCalcKazeiHyojunHojinZei_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblCalcKazeiHyojunHojinZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine68)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtZanyoZaisamBumpaiDate)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.cboKampuKinyuShitenKbn)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.cboKampuKinyuBankKbn)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtKessanKakuteiDate)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine105)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine107)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine143)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine144)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtJoyoRiekiHaito)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine146)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine152)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.cboKampuKinyuBankName)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine154)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtKampuKinyuYubinName)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine156)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine164)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine165)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtKampuKinyuShitenName)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine168)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine169)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblKampuKinyuYubinChokinNumber_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtKampuKinyuYubinChokinNumberR)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtKampuKinyuYubinChokinNumberF)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine170)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblKampuKinyuYubinChokinNumber_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtKampuKinyuKozaNumber)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine171)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine172)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine173)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblKampuKinyuKozaNumber)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine174)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblKampuKinyuYokinName)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblKampuKinyuShitenName)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblKampuKinyuBankName)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblKampuKinyu_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblKampuKinyu_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine175)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblKampuKinyuYubinName)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKijunHojinZei_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.JalnorexLine90)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKakuteiHojinZei_4)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoRyuhoHojinZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKijunHojinZei_3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKijunRyuhoHojinZei_3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKazeiHojinZei_3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoChihoHojinZei_3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoRyuhoHojinZei_3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoShotokuHojinZei_3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoForeignZei_3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoSashihikiHojinZei_3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoChukanHojinZei_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKakuteiHojinZei_9)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKakuteiHojinZei_8)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.LocalWithholdingTaxLabel3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoShuseiNofuZeiTenki_3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.txtChihoKampuZei)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKasoKeiriKojoZei_2)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKasoKeiriKojoZei_1)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoForeignShotokuKojoGaku_4)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoKasoKeiriKojoZei_3)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoZeiKojoChokaGakuNo)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoForeignZeiKampuZeiNo)
        Me.LocalCorporateTaxPanel.Controls.Add(Me.lblChihoChukanNofuGakuNo)
        Me.LocalCorporateTaxPanel.Location = New System.Drawing.Point(34, 1032)
        Me.LocalCorporateTaxPanel.Name = "pnlChihoHojinZei"
        Me.LocalCorporateTaxPanel.Size = New System.Drawing.Size(755, 600)
        Me.LocalCorporateTaxPanel.TabIndex = 5
        '
        'txtChihoKijunHojinZei
        '
        Me.txtChihoKijunHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoKijunHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoKijunHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllText
        Me.txtChihoKijunHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoKijunHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoKijunHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoKijunHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoKijunHojinZei.Location = New System.Drawing.Point(240, 13)
        Me.txtChihoKijunHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoKijunHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoKijunHojinZei.Name = "txtChihoKijunHojinZei"
        Me.txtChihoKijunHojinZei.ReadOnly = True
        Me.txtChihoKijunHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Right, GrapeCity.Win.Input.KeyActions.Left})
        Me.txtChihoKijunHojinZei.Size = New System.Drawing.Size(126, 22)
        Me.txtChihoKijunHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoKijunHojinZei.TabIndex = 0
        Me.txtChihoKijunHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoKijunHojinZei.Value = Nothing
        '
        'cboKampuKinyuYokinName
        '
        Me.cboKampuKinyuYokinName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Display3D
        Me.cboKampuKinyuYokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKampuKinyuYokinName.HighlightText = GrapeCity.Win.Input.HighlightText.Always
        Me.cboKampuKinyuYokinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboKampuKinyuYokinName.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "普通", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "当座", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "納税準備", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "貯蓄", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKampuKinyuYokinName.Location = New System.Drawing.Point(653, 455)
        Me.cboKampuKinyuYokinName.MaxLength = 8
        Me.cboKampuKinyuYokinName.MenuCenterEnabled = True
        Me.cboKampuKinyuYokinName.MenuLeftEnabled = True
        Me.cboKampuKinyuYokinName.MenuRightEnabled = True
        Me.cboKampuKinyuYokinName.Name = "cboKampuKinyuYokinName"
        Me.cboKampuKinyuYokinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Right, GrapeCity.Win.Input.KeyActions.Left})
        Me.cboKampuKinyuYokinName.Size = New System.Drawing.Size(86, 20)
        Me.cboKampuKinyuYokinName.TabIndex = 24
        Me.cboKampuKinyuYokinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKampuKinyuYokinName.Value = ""
        '
        'lblChihoShuseiNofuZeiTenki_0
        '
        Appearance126.TextVAlignAsString = "Bottom"
        Me.lblChihoShuseiNofuZeiTenki_0.Appearance = Appearance126
        Me.lblChihoShuseiNofuZeiTenki_0.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShuseiNofuZeiTenki_0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShuseiNofuZeiTenki_0.JustifyFull = True
        Me.lblChihoShuseiNofuZeiTenki_0.JustifyPaddingLeft = 1
        Me.lblChihoShuseiNofuZeiTenki_0.JustifyPaddingRight = 1
        Me.lblChihoShuseiNofuZeiTenki_0.Location = New System.Drawing.Point(386, 231)
        Me.lblChihoShuseiNofuZeiTenki_0.Name = "lblChihoShuseiNofuZeiTenki_0"
        Me.lblChihoShuseiNofuZeiTenki_0.Size = New System.Drawing.Size(200, 15)
        Me.lblChihoShuseiNofuZeiTenki_0.TabIndex = 1003
        Me.lblChihoShuseiNofuZeiTenki_0.Text = "この申告が修正申告である"
        '
        'txtChihoChukanNofuGaku
        '
        Me.txtChihoChukanNofuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoChukanNofuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoChukanNofuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllText
        Me.txtChihoChukanNofuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoChukanNofuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoChukanNofuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoChukanNofuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoChukanNofuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoChukanNofuGaku.Location = New System.Drawing.Point(611, 102)
        Me.txtChihoChukanNofuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoChukanNofuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoChukanNofuGaku.Name = "txtChihoChukanNofuGaku"
        Me.txtChihoChukanNofuGaku.ReadOnly = True
        Me.txtChihoChukanNofuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Right, GrapeCity.Win.Input.KeyActions.Left})
        Me.txtChihoChukanNofuGaku.Size = New System.Drawing.Size(126, 22)
        Me.txtChihoChukanNofuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoChukanNofuGaku.TabIndex = 13
        Me.txtChihoChukanNofuGaku.TabStop = False
        Me.txtChihoChukanNofuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoChukanNofuGaku.Value = Nothing
        '
        'txtChihoForeignZeiKampuZei
        '
        Me.txtChihoForeignZeiKampuZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoForeignZeiKampuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoForeignZeiKampuZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllText
        Me.txtChihoForeignZeiKampuZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoForeignZeiKampuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoForeignZeiKampuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoForeignZeiKampuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoForeignZeiKampuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoForeignZeiKampuZei.Location = New System.Drawing.Point(611, 26)
        Me.txtChihoForeignZeiKampuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoForeignZeiKampuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoForeignZeiKampuZei.Name = "txtChihoForeignZeiKampuZei"
        Me.txtChihoForeignZeiKampuZei.ReadOnly = True
        Me.txtChihoForeignZeiKampuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Right, GrapeCity.Win.Input.KeyActions.Left})
        Me.txtChihoForeignZeiKampuZei.Size = New System.Drawing.Size(126, 22)
        Me.txtChihoForeignZeiKampuZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoForeignZeiKampuZei.TabIndex = 12
        Me.txtChihoForeignZeiKampuZei.TabStop = False
        Me.txtChihoForeignZeiKampuZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoForeignZeiKampuZei.Value = Nothing
        '
        'lblShinkokuKampuGaku2
        '
        Me.lblShinkokuKampuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKampuGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShinkokuKampuGaku2.IsVertical = True
        Me.lblShinkokuKampuGaku2.Location = New System.Drawing.Point(391, 2)
        Me.lblShinkokuKampuGaku2.Name = "lblShinkokuKampuGaku2"
        Me.lblShinkokuKampuGaku2.Size = New System.Drawing.Size(14, 222)
        Me.lblShinkokuKampuGaku2.TabIndex = 1000
        Me.lblShinkokuKampuGaku2.TabStop = False
        Me.lblShinkokuKampuGaku2.Text = "この申告による還付金額"
        Me.lblShinkokuKampuGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChihoChukanNofuGaku2
        '
        Appearance127.TextVAlignAsString = "Middle"
        Me.lblChihoChukanNofuGaku2.Appearance = Appearance127
        Me.lblChihoChukanNofuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoChukanNofuGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChukanNofuGaku2.JustifyPaddingLeft = 1
        Me.lblChihoChukanNofuGaku2.JustifyPaddingRight = 1
        Me.lblChihoChukanNofuGaku2.Location = New System.Drawing.Point(464, 116)
        Me.lblChihoChukanNofuGaku2.Name = "lblChihoChukanNofuGaku2"
        Me.lblChihoChukanNofuGaku2.Size = New System.Drawing.Size(72, 15)
        Me.lblChihoChukanNofuGaku2.TabIndex = 998
        Me.lblChihoChukanNofuGaku2.Text = "（39）－（38）"
        '
        'lblChihoChukanNofuGaku1
        '
        Appearance128.TextVAlignAsString = "Middle"
        Me.lblChihoChukanNofuGaku1.Appearance = Appearance128
        Me.lblChihoChukanNofuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoChukanNofuGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChukanNofuGaku1.JustifyFull = True
        Me.lblChihoChukanNofuGaku1.JustifyPaddingLeft = 1
        Me.lblChihoChukanNofuGaku1.JustifyPaddingRight = 1
        Me.lblChihoChukanNofuGaku1.Location = New System.Drawing.Point(440, 97)
        Me.lblChihoChukanNofuGaku1.Name = "lblChihoChukanNofuGaku1"
        Me.lblChihoChukanNofuGaku1.Size = New System.Drawing.Size(120, 15)
        Me.lblChihoChukanNofuGaku1.TabIndex = 997
        Me.lblChihoChukanNofuGaku1.Text = "中間納付額"
        '
        'lblChihoForeignZeiKampuZei2
        '
        Appearance129.TextVAlignAsString = "Middle"
        Me.lblChihoForeignZeiKampuZei2.Appearance = Appearance129
        Me.lblChihoForeignZeiKampuZei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoForeignZeiKampuZei2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.lblChihoForeignZeiKampuZei2.JustifyPaddingLeft = 1
        Me.lblChihoForeignZeiKampuZei2.JustifyPaddingRight = 1
        Me.lblChihoForeignZeiKampuZei2.Location = New System.Drawing.Point(483, 42)
        Me.lblChihoForeignZeiKampuZei2.Name = "lblChihoForeignZeiKampuZei2"
        Me.lblChihoForeignZeiKampuZei2.Size = New System.Drawing.Size(32, 15)
        Me.lblChihoForeignZeiKampuZei2.TabIndex = 995
        Me.lblChihoForeignZeiKampuZei2.Text = "(67)"
        '
        'lblChihoForeignZeiKampuZei1
        '
        Appearance131.TextVAlignAsString = "Middle"
        Me.lblChihoForeignZeiKampuZei1.Appearance = Appearance131
        Me.lblChihoForeignZeiKampuZei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoForeignZeiKampuZei1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.lblChihoForeignZeiKampuZei1.JustifyFull = True
        Me.lblChihoForeignZeiKampuZei1.JustifyPaddingLeft = 1
        Me.lblChihoForeignZeiKampuZei1.JustifyPaddingRight = 1
        Me.lblChihoForeignZeiKampuZei1.Location = New System.Drawing.Point(419, 23)
        Me.lblChihoForeignZeiKampuZei1.Name = "lblChihoForeignZeiKampuZei1"
        Me.lblChihoForeignZeiKampuZei1.Size = New System.Drawing.Size(160, 15)
        Me.lblChihoForeignZeiKampuZei1.TabIndex = 994
        Me.lblChihoForeignZeiKampuZei1.Text = "外国税額の還付金額"
        '
        'JalnorexLine155
        '
        Me.JalnorexLine155.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine155.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine155.Location = New System.Drawing.Point(411, 150)
        Me.JalnorexLine155.Name = "JalnorexLine155"
        Me.JalnorexLine155.Size = New System.Drawing.Size(332, 1)
        Me.JalnorexLine155.TabIndex = 993
        Me.JalnorexLine155.TabStop = False
        '
        'JalnorexLine147
        '
        Me.JalnorexLine147.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine147.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine147.Location = New System.Drawing.Point(411, 75)
        Me.JalnorexLine147.Name = "JalnorexLine147"
        Me.JalnorexLine147.Size = New System.Drawing.Size(332, 1)
        Me.JalnorexLine147.TabIndex = 992
        Me.JalnorexLine147.TabStop = False
        '
        'lblChihoZeiKojoChokaGaku
        '
        Appearance130.TextVAlignAsString = "Middle"
        Me.lblChihoZeiKojoChokaGaku.Appearance = Appearance130
        Me.lblChihoZeiKojoChokaGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoZeiKojoChokaGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoZeiKojoChokaGaku.JustifyFull = True
        Me.lblChihoZeiKojoChokaGaku.JustifyPaddingLeft = 1
        Me.lblChihoZeiKojoChokaGaku.JustifyPaddingRight = 1
        Me.lblChihoZeiKojoChokaGaku.Location = New System.Drawing.Point(34, 199)
        Me.lblChihoZeiKojoChokaGaku.Name = "lblChihoZeiKojoChokaGaku"
        Me.lblChihoZeiKojoChokaGaku.Size = New System.Drawing.Size(180, 14)
        Me.lblChihoZeiKojoChokaGaku.TabIndex = 990
        Me.lblChihoZeiKojoChokaGaku.Text = "税額控除超過額相当額の加算額"
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine91.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine91.Location = New System.Drawing.Point(28, 224)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine91.TabIndex = 989
        Me.JalnorexLine91.TabStop = False
        '
        'lblCalcShinkokushoChihoHojinZeigaku
        '
        Me.lblCalcShinkokushoChihoHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCalcShinkokushoChihoHojinZeigaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblCalcShinkokushoChihoHojinZeigaku.IsVertical = True
        Me.lblCalcShinkokushoChihoHojinZeigaku.Location = New System.Drawing.Point(1, 4)
        Me.lblCalcShinkokushoChihoHojinZeigaku.Name = "lblCalcShinkokushoChihoHojinZeigaku"
        Me.lblCalcShinkokushoChihoHojinZeigaku.Size = New System.Drawing.Size(24, 590)
        Me.lblCalcShinkokushoChihoHojinZeigaku.TabIndex = 988
        Me.lblCalcShinkokushoChihoHojinZeigaku.TabStop = False
        Me.lblCalcShinkokushoChihoHojinZeigaku.Text = "こ の 申 告 書 に よ る 地 方 法 人 税 額 の 計 算"
        Me.lblCalcShinkokushoChihoHojinZeigaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine145
        '
        Me.JalnorexLine145.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine145.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine145.Location = New System.Drawing.Point(28, 0)
        Me.JalnorexLine145.Name = "JalnorexLine145"
        Me.JalnorexLine145.Size = New System.Drawing.Size(1, 599)
        Me.JalnorexLine145.TabIndex = 987
        Me.JalnorexLine145.TabStop = False
        '
        'txtChihoForeignShotokuKojoGaku
        '
        Me.txtChihoForeignShotokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoForeignShotokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllText
        Me.txtChihoForeignShotokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoForeignShotokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoForeignShotokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
    End Sub

End Class
