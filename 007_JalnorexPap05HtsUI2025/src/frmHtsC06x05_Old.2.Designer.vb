Partial Class frmHtsC06x05_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Shokei As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Shokei2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'pnlFukaShihon
        '
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine12)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine6)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine5)
        Me.pnlFukaShihon.Controls.Add(Me.txt02SonkinKobetsuKizokusonKingaku)
        Me.pnlFukaShihon.Controls.Add(Me.txt03KaigaiToshiSonshitsuKuriire)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine13)
        Me.pnlFukaShihon.Controls.Add(Me.lblFukaKagakuKeisan)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine92)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine1)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo20)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo19)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo18)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo16)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo17)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo13)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo14)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo15)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo12)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo10)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo7)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo6)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo8)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo4)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo3)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl24ShotokuKingakuSashihikiKei2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl27ShotokuKingakuSashihikiKei5)
        Me.pnlFukaShihon.Controls.Add(Me.lblKasan)
        Me.pnlFukaShihon.Controls.Add(Me.lblGenzan)
        Me.pnlFukaShihon.Controls.Add(Me.lbl14HitekikakugoItenshisanJodoSonshitsu2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl14HitekikakugoItenshisanJodoSonshitsu1)
        Me.pnlFukaShihon.Controls.Add(Me.lbl13TokuteiShintakuRiekiSonkinSannyu2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl13TokuteiShintakuRiekiSonkinSannyu1)
        Me.pnlFukaShihon.Controls.Add(Me.lbl12TokuteiMokutekiToshihojinSonkinSannyu2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl12TokuteiMokutekiToshihojinSonkinSannyu1)
        Me.pnlFukaShihon.Controls.Add(Me.lbl07Shokei)
        Me.pnlFukaShihon.Controls.Add(Me.lbl06ItenShisanJodoRieki2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl06ItenShisanJodoRieki1)
        Me.pnlFukaShihon.Controls.Add(Me.lbl04GaikokuhojinZei1)
        Me.pnlFukaShihon.Controls.Add(Me.lbl03KaigaiToshiSonshitsuKuriire2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl03KaigaiToshiSonshitsuKuriire1)
        Me.pnlFukaShihon.Controls.Add(Me.lbl02SonkinKobetsuKizokusonKingaku2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl02SonkinKobetsuKizokusonKingaku1)
        Me.pnlFukaShihon.Controls.Add(Me.lbl15Shokei)
        Me.pnlFukaShihon.Controls.Add(Me.lblBiko)
        Me.pnlFukaShihon.Controls.Add(Me.lblShinKoshoTankoSpecialKojo1)
        Me.pnlFukaShihon.Controls.Add(Me.lblShinKoshoTankoSpecialKojo2)
        Me.pnlFukaShihon.Controls.Add(Me.lblNogyoKeieiJumbiKinSonkinsannyu2)
        Me.pnlFukaShihon.Controls.Add(Me.lblNogyoKeieiJumbiKinSonkinsannyu1)
        Me.pnlFukaShihon.Controls.Add(Me.lblNoyochiAsshukuGakuSonkinsannyu2)
        Me.pnlFukaShihon.Controls.Add(Me.lblNoyochiAsshukuGakuSonkinsannyu1)
        Me.pnlFukaShihon.Controls.Add(Me.lblKukoSeibiJumbiKinSonkinsannyu2)
        Me.pnlFukaShihon.Controls.Add(Me.lblKukoSeibiJumbiKinSonkinsannyu1)
        Me.pnlFukaShihon.Controls.Add(Me.lblSaitoshiJumbiKinSonkinsannyu)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuTotal2)
        Me.pnlFukaShihon.Controls.Add(Me.lbl01ShotokuKobetsuShotoku1)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo3KasanBumpaiChoseiForeignGaku)
        Me.pnlFukaShihon.Controls.Add(Me.lblKasanBumpaiChoseiForeignGaku1)
        Me.pnlFukaShihon.Controls.Add(Me.lblNo9)
        Me.pnlFukaShihon.Controls.Add(Me.lblTokubetsuJigyoSonkinsannyu3)
        Me.pnlFukaShihon.Controls.Add(Me.lblTokubetsuJigyoEkikinsannyu3)
        Me.pnlFukaShihon.Controls.Add(Me.lblTokubetsuJigyoSonkinsannyu2)
        Me.pnlFukaShihon.Controls.Add(Me.lblTokubetsuJigyoEkikinsannyu2)
        Me.pnlFukaShihon.Controls.Add(Me.lblTokubetsuJigyoSonkinsannyu1)
        Me.pnlFukaShihon.Controls.Add(Me.lblTokubetsuJigyoEkikinsannyu1)
        Me.pnlFukaShihon.Location = New System.Drawing.Point(4, 52)
        Me.pnlFukaShihon.Name = "pnlFukaShihon"
        Me.pnlFukaShihon.Size = New System.Drawing.Size(844, 448)
        Me.pnlFukaShihon.TabIndex = 2
        '
        'txt21ShakaiHokenIryoShotoku
        '
        Me.txt21ShakaiHokenIryoShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt21ShakaiHokenIryoShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt21ShakaiHokenIryoShotoku.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceText
        Me.txt21ShakaiHokenIryoShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt21ShakaiHokenIryoShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt21ShakaiHokenIryoShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt21ShakaiHokenIryoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt21ShakaiHokenIryoShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt21ShakaiHokenIryoShotoku.Location = New System.Drawing.Point(265, 788)
        Me.txt21ShakaiHokenIryoShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt21ShakaiHokenIryoShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt21ShakaiHokenIryoShotoku.Name = "txt21ShakaiHokenIryoShotoku"
        Me.txt21ShakaiHokenIryoShotoku.ReadOnly = True
        Me.txt21ShakaiHokenIryoShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt21ShakaiHokenIryoShotoku.Size = New System.Drawing.Size(136, 21)
        Me.txt21ShakaiHokenIryoShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt21ShakaiHokenIryoShotoku.TabIndex = 20
        Me.txt21ShakaiHokenIryoShotoku.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.DashDot2
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 1413)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine33.TabIndex = 1918
        Me.JalnorexLine33.TabStop = False
        '
        'txt03KasanBumpaiChoseiForeignGaku
        '
        Me.txt03KasanBumpaiChoseiForeignGaku.BackColor = System.Drawing.Color.White
        Me.txt03KasanBumpaiChoseiForeignGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt03KasanBumpaiChoseiForeignGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceText
        Me.txt03KasanBumpaiChoseiForeignGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt03KasanBumpaiChoseiForeignGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt03KasanBumpaiChoseiForeignGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt03KasanBumpaiChoseiForeignGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt03KasanBumpaiChoseiForeignGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt03KasanBumpaiChoseiForeignGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt03KasanBumpaiChoseiForeignGaku.Location = New System.Drawing.Point(265, 122)
        Me.txt03KasanBumpaiChoseiForeignGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt03KasanBumpaiChoseiForeignGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt03KasanBumpaiChoseiForeignGaku.Name = "txt03KasanBumpaiChoseiForeignGaku"
        Me.txt03KasanBumpaiChoseiForeignGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt03KasanBumpaiChoseiForeignGaku.Size = New System.Drawing.Size(136, 20)
        Me.txt03KasanBumpaiChoseiForeignGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt03KasanBumpaiChoseiForeignGaku.TabIndex = 3
        Me.txt03KasanBumpaiChoseiForeignGaku.Value = Nothing
        '
        'lblNo21
        '
        Me.lblNo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo21.IsEllipse = True
        Me.lblNo21.Location = New System.Drawing.Point(245, 794)
        Me.lblNo21.Name = "lblNo21"
        Me.lblNo21.Size = New System.Drawing.Size(14, 14)
        Me.lblNo21.TabIndex = 2154
        Me.lblNo21.TabStop = False
        Me.lblNo21.Text = "20"
        Me.lblNo21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKasanBumpaiChoseiForeignGaku2
        '
        Shokei.TextVAlignAsString = "Middle"
        Me.lblKasanBumpaiChoseiForeignGaku2.Appearance = Shokei
        Me.lblKasanBumpaiChoseiForeignGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanBumpaiChoseiForeignGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanBumpaiChoseiForeignGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKasanBumpaiChoseiForeignGaku2.Location = New System.Drawing.Point(19, 132)
        Me.lblKasanBumpaiChoseiForeignGaku2.Name = "lblKasanBumpaiChoseiForeignGaku2"
        Me.lblKasanBumpaiChoseiForeignGaku2.Size = New System.Drawing.Size(208, 18)
        Me.lblKasanBumpaiChoseiForeignGaku2.TabIndex = 2152
        Me.lblKasanBumpaiChoseiForeignGaku2.Text = "当額"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.DashDot2
        Me.JalnorexLine53.Location = New System.Drawing.Point(406, 176)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine53.TabIndex = 2148
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.DashDot2
        Me.JalnorexLine52.Location = New System.Drawing.Point(16, 154)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine52.TabIndex = 2147
        Me.JalnorexLine52.TabStop = False
        '
        'lblNo22
        '
        Me.lblNo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo22.IsEllipse = True
        Me.lblNo22.Location = New System.Drawing.Point(245, 832)
        Me.lblNo22.Name = "lblNo22"
        Me.lblNo22.Size = New System.Drawing.Size(14, 14)
        Me.lblNo22.TabIndex = 2146
        Me.lblNo22.TabStop = False
        Me.lblNo22.Text = "21"
        Me.lblNo22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine36.Location = New System.Drawing.Point(261, 24)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 1390)
        Me.JalnorexLine36.TabIndex = 2102
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine2.Location = New System.Drawing.Point(243, 24)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 1390)
        Me.JalnorexLine2.TabIndex = 1717
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.DashDot2
        Me.JalnorexLine51.Location = New System.Drawing.Point(16, 242)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine51.TabIndex = 2141
        Me.JalnorexLine51.TabStop = False
        '
        'txt26SaimuMenjoKessonTokiKojo
        '
        Me.txt26SaimuMenjoKessonTokiKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt26SaimuMenjoKessonTokiKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt26SaimuMenjoKessonTokiKojo.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceText
        Me.txt26SaimuMenjoKessonTokiKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt26SaimuMenjoKessonTokiKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt26SaimuMenjoKessonTokiKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt26SaimuMenjoKessonTokiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt26SaimuMenjoKessonTokiKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt26SaimuMenjoKessonTokiKojo.Location = New System.Drawing.Point(265, 980)
        Me.txt26SaimuMenjoKessonTokiKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt26SaimuMenjoKessonTokiKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt26SaimuMenjoKessonTokiKojo.Name = "txt26SaimuMenjoKessonTokiKojo"
        Me.txt26SaimuMenjoKessonTokiKojo.ReadOnly = True
        Me.txt26SaimuMenjoKessonTokiKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt26SaimuMenjoKessonTokiKojo.Size = New System.Drawing.Size(136, 21)
        Me.txt26SaimuMenjoKessonTokiKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt26SaimuMenjoKessonTokiKojo.TabIndex = 25
        Me.txt26SaimuMenjoKessonTokiKojo.Value = Nothing
        '
        'lblChubuKukoSeibiJumbiKinSonkinsannyu2
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.Appearance = Appearance7
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.Location = New System.Drawing.Point(3, 1218)
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.Name = "lblChubuKukoSeibiJumbiKinSonkinsannyu2"
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.Size = New System.Drawing.Size(240, 20)
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.TabIndex = 2140
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.Text = "　　損金算入額"
        '
        'lblChubuKukoSeibiJumbiKinSonkinsannyu1
        '
        Shokei2.TextVAlignAsString = "Middle"
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.Appearance = Shokei2
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.Location = New System.Drawing.Point(3, 1202)
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.Name = "lblChubuKukoSeibiJumbiKinSonkinsannyu1"
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.Size = New System.Drawing.Size(240, 16)
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.TabIndex = 2139
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.Text = "　　中部国際空港整備準備金積立額の"
        '
        'lblChubuKukoSeibiJumbiKinSonkinsannyuNo
        '
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.IsEllipse = True
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.Location = New System.Drawing.Point(245, 1213)
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.Name = "lblChubuKukoSeibiJumbiKinSonkinsannyuNo"
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.TabIndex = 2138
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.TabStop = False
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.Text = "31"
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.DashDot2
        Me.JalnorexLine55.Location = New System.Drawing.Point(0, 1376)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine55.TabIndex = 2137
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.DashDot2
        Me.JalnorexLine54.Location = New System.Drawing.Point(0, 1325)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine54.TabIndex = 2137
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.DashDot2
        Me.JalnorexLine50.Location = New System.Drawing.Point(0, 1274)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine50.TabIndex = 2137
        Me.JalnorexLine50.TabStop = False
        '
        'txtChubuKukoSeibiJumbiKinSonkinsannyu
        '
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.BackColor = System.Drawing.Color.White
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceText
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Location = New System.Drawing.Point(265, 1210)
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Name = "txtChubuKukoSeibiJumbiKinSonkinsannyu"
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Size = New System.Drawing.Size(136, 20)
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.TabIndex = 31
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Value = Nothing
        '
        'lblShotokuTotal11
        '
        Me.lblShotokuTotal11.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuTotal11.IsEllipse = True
        Me.lblShotokuTotal11.Location = New System.Drawing.Point(228, 1387)
        Me.lblShotokuTotal11.Name = "lblShotokuTotal11"
        Me.lblShotokuTotal11.Size = New System.Drawing.Size(14, 14)
        Me.lblShotokuTotal11.TabIndex = 2136
        Me.lblShotokuTotal11.TabStop = False
        Me.lblShotokuTotal11.Text = "34"
        Me.lblShotokuTotal11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuTotal10
        '
        Me.lblShotokuTotal10.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuTotal10.IsEllipse = True
        Me.lblShotokuTotal10.Location = New System.Drawing.Point(203, 1387)
        Me.lblShotokuTotal10.Name = "lblShotokuTotal10"
        Me.lblShotokuTotal10.Size = New System.Drawing.Size(14, 14)
        Me.lblShotokuTotal10.TabIndex = 2136
        Me.lblShotokuTotal10.TabStop = False
        Me.lblShotokuTotal10.Text = "33"
        Me.lblShotokuTotal10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuTotal9
        '
        Me.lblShotokuTotal9.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuTotal9.IsEllipse = True
        Me.lblShotokuTotal9.Location = New System.Drawing.Point(179, 1387)
        Me.lblShotokuTotal9.Name = "lblShotokuTotal9"
        Me.lblShotokuTotal9.Size = New System.Drawing.Size(14, 14)
        Me.lblShotokuTotal9.TabIndex = 2136
        Me.lblShotokuTotal9.TabStop = False
        Me.lblShotokuTotal9.Text = "32"
        Me.lblShotokuTotal9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Solid2
        Me.JalnorexLine8.Location = New System.Drawing.Point(403, 1)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(4, 1413)
        Me.JalnorexLine8.TabIndex = 1575
        Me.JalnorexLine8.TabStop = False
        '
        'txtTokubetsuJigyoSonkinsannyu
        '
        Me.txtTokubetsuJigyoSonkinsannyu.BackColor = System.Drawing.Color.White
        Me.txtTokubetsuJigyoSonkinsannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokubetsuJigyoSonkinsannyu.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceText
        Me.txtTokubetsuJigyoSonkinsannyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokubetsuJigyoSonkinsannyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokubetsuJigyoSonkinsannyu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokubetsuJigyoSonkinsannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuJigyoSonkinsannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuJigyoSonkinsannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokubetsuJigyoSonkinsannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuJigyoSonkinsannyu.Location = New System.Drawing.Point(265, 1339)
        Me.txtTokubetsuJigyoSonkinsannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokubetsuJigyoSonkinsannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokubetsuJigyoSonkinsannyu.Name = "txtTokubetsuJigyoSonkinsannyu"
        Me.txtTokubetsuJigyoSonkinsannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokubetsuJigyoSonkinsannyu.Size = New System.Drawing.Size(136, 20)
        Me.txtTokubetsuJigyoSonkinsannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuJigyoSonkinsannyu.TabIndex = 34
        Me.txtTokubetsuJigyoSonkinsannyu.Value = Nothing
        '
        'txtTokubetsuJigyoEkikinsannyu
        '
        Me.txtTokubetsuJigyoEkikinsannyu.BackColor = System.Drawing.Color.White
        Me.txtTokubetsuJigyoEkikinsannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokubetsuJigyoEkikinsannyu.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceText
        Me.txtTokubetsuJigyoEkikinsannyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokubetsuJigyoEkikinsannyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokubetsuJigyoEkikinsannyu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokubetsuJigyoEkikinsannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuJigyoEkikinsannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuJigyoEkikinsannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokubetsuJigyoEkikinsannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuJigyoEkikinsannyu.Location = New System.Drawing.Point(265, 1289)
        Me.txtTokubetsuJigyoEkikinsannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokubetsuJigyoEkikinsannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokubetsuJigyoEkikinsannyu.Name = "txtTokubetsuJigyoEkikinsannyu"
        Me.txtTokubetsuJigyoEkikinsannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokubetsuJigyoEkikinsannyu.Size = New System.Drawing.Size(136, 20)
        Me.txtTokubetsuJigyoEkikinsannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuJigyoEkikinsannyu.TabIndex = 33
        Me.txtTokubetsuJigyoEkikinsannyu.Value = Nothing
        '
        'txtSaitoshiJumbiKinSonkinsannyu
        '
        Me.txtSaitoshiJumbiKinSonkinsannyu.BackColor = System.Drawing.Color.White
        Me.txtSaitoshiJumbiKinSonkinsannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaitoshiJumbiKinSonkinsannyu.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceText
        Me.txtSaitoshiJumbiKinSonkinsannyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaitoshiJumbiKinSonkinsannyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaitoshiJumbiKinSonkinsannyu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSaitoshiJumbiKinSonkinsannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaitoshiJumbiKinSonkinsannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSaitoshiJumbiKinSonkinsannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaitoshiJumbiKinSonkinsannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaitoshiJumbiKinSonkinsannyu.Location = New System.Drawing.Point(265, 1246)
        Me.txtSaitoshiJumbiKinSonkinsannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaitoshiJumbiKinSonkinsannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaitoshiJumbiKinSonkinsannyu.Name = "txtSaitoshiJumbiKinSonkinsannyu"
        Me.txtSaitoshiJumbiKinSonkinsannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSaitoshiJumbiKinSonkinsannyu.Size = New System.Drawing.Size(136, 20)
        Me.txtSaitoshiJumbiKinSonkinsannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSaitoshiJumbiKinSonkinsannyu.TabIndex = 32
        Me.txtSaitoshiJumbiKinSonkinsannyu.Value = Nothing
        '
        'txtKukoSeibiJumbiKinSonkinsannyu
        '
        Me.txtKukoSeibiJumbiKinSonkinsannyu.BackColor = System.Drawing.Color.White
        Me.txtKukoSeibiJumbiKinSonkinsannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
