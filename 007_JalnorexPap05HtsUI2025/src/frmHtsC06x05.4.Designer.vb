Partial Class frmHtsC06x05
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Me.pnlFukaShihon.Controls.Add(Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu2)
        Me.pnlFukaShihon.Controls.Add(Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1)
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
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.V3D
        Me.JalnorexLine2.Location = New System.Drawing.Point(243, 24)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 1403)
        Me.JalnorexLine2.TabIndex = 1717
        Me.JalnorexLine2.TabStop = False
        '
        'txtPatentJotoSpecialKojoSogaku
        '
        Me.txtPatentJotoSpecialKojoSogaku.BackColor = System.Drawing.Color.White
        Me.txtPatentJotoSpecialKojoSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPatentJotoSpecialKojoSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtPatentJotoSpecialKojoSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPatentJotoSpecialKojoSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPatentJotoSpecialKojoSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtPatentJotoSpecialKojoSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtPatentJotoSpecialKojoSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtPatentJotoSpecialKojoSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPatentJotoSpecialKojoSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtPatentJotoSpecialKojoSogaku.Location = New System.Drawing.Point(265, 1359)
        Me.txtPatentJotoSpecialKojoSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtPatentJotoSpecialKojoSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtPatentJotoSpecialKojoSogaku.Name = "txtPatentJotoSpecialKojoSogaku"
        Me.txtPatentJotoSpecialKojoSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.NextTab, GrapeCity.Win.Input.KeyActions.PrevTab})
        Me.txtPatentJotoSpecialKojoSogaku.Size = New System.Drawing.Size(136, 20)
        Me.txtPatentJotoSpecialKojoSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtPatentJotoSpecialKojoSogaku.TabIndex = 34
        Me.txtPatentJotoSpecialKojoSogaku.Value = Nothing
        '
        'lblPatentJotoSpecialKojoSogakuNo
        '
        Me.lblPatentJotoSpecialKojoSogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPatentJotoSpecialKojoSogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPatentJotoSpecialKojoSogakuNo.IsEllipse = True
        Me.lblPatentJotoSpecialKojoSogakuNo.Location = New System.Drawing.Point(245, 1363)
        Me.lblPatentJotoSpecialKojoSogakuNo.Name = "lblPatentJotoSpecialKojoSogakuNo"
        Me.lblPatentJotoSpecialKojoSogakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblPatentJotoSpecialKojoSogakuNo.TabIndex = 2169
        Me.lblPatentJotoSpecialKojoSogakuNo.TabStop = False
        Me.lblPatentJotoSpecialKojoSogakuNo.Text = "34"
        Me.lblPatentJotoSpecialKojoSogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.H1W
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 1351)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine47.TabIndex = 2167
        Me.JalnorexLine47.TabStop = False
        '
        'lblPatentJotoSpecialKojoSogaku2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblPatentJotoSpecialKojoSogaku2.Appearance = Appearance2
        Me.lblPatentJotoSpecialKojoSogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPatentJotoSpecialKojoSogaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPatentJotoSpecialKojoSogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPatentJotoSpecialKojoSogaku2.Location = New System.Drawing.Point(4, 1369)
        Me.lblPatentJotoSpecialKojoSogaku2.Name = "lblPatentJotoSpecialKojoSogaku2"
        Me.lblPatentJotoSpecialKojoSogaku2.Size = New System.Drawing.Size(240, 20)
        Me.lblPatentJotoSpecialKojoSogaku2.TabIndex = 2171
        Me.lblPatentJotoSpecialKojoSogaku2.Text = "　　控除額"
        '
        'lblPatentJotoSpecialKojoSogaku1
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblPatentJotoSpecialKojoSogaku1.Appearance = Appearance3
        Me.lblPatentJotoSpecialKojoSogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPatentJotoSpecialKojoSogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPatentJotoSpecialKojoSogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPatentJotoSpecialKojoSogaku1.Location = New System.Drawing.Point(4, 1353)
        Me.lblPatentJotoSpecialKojoSogaku1.Name = "lblPatentJotoSpecialKojoSogaku1"
        Me.lblPatentJotoSpecialKojoSogaku1.Size = New System.Drawing.Size(240, 16)
        Me.lblPatentJotoSpecialKojoSogaku1.TabIndex = 2170
        Me.lblPatentJotoSpecialKojoSogaku1.Text = "　　特許権等の譲渡等による所得の特別"
        '
        'lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.Appearance = Appearance4
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.Location = New System.Drawing.Point(4, 1120)
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.Name = "lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3"
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.Size = New System.Drawing.Size(240, 16)
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.TabIndex = 2165
        Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.Text = "　　圧縮額の損金算入額"
        '
        'txt21ShakaiHokenIryoShotoku
        '
        Me.txt21ShakaiHokenIryoShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt21ShakaiHokenIryoShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt21ShakaiHokenIryoShotoku.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txt21ShakaiHokenIryoShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt21ShakaiHokenIryoShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt21ShakaiHokenIryoShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt21ShakaiHokenIryoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt21ShakaiHokenIryoShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt21ShakaiHokenIryoShotoku.Location = New System.Drawing.Point(265, 788)
        Me.txt21ShakaiHokenIryoShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt21ShakaiHokenIryoShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt21ShakaiHokenIryoShotoku.Name = "txt21ShakaiHokenIryoShotoku"
        Me.txt21ShakaiHokenIryoShotoku.ReadOnly = True
        Me.txt21ShakaiHokenIryoShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.NextTab, GrapeCity.Win.Input.KeyActions.PrevTab})
        Me.txt21ShakaiHokenIryoShotoku.Size = New System.Drawing.Size(136, 21)
        Me.txt21ShakaiHokenIryoShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt21ShakaiHokenIryoShotoku.TabIndex = 20
        Me.txt21ShakaiHokenIryoShotoku.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.H1W
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 1426)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine33.TabIndex = 1918
        Me.JalnorexLine33.TabStop = False
        '
        'txt03KasanBumpaiChoseiForeignGaku
        '
        Me.txt03KasanBumpaiChoseiForeignGaku.BackColor = System.Drawing.Color.White
        Me.txt03KasanBumpaiChoseiForeignGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt03KasanBumpaiChoseiForeignGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txt03KasanBumpaiChoseiForeignGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt03KasanBumpaiChoseiForeignGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt03KasanBumpaiChoseiForeignGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt03KasanBumpaiChoseiForeignGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt03KasanBumpaiChoseiForeignGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt03KasanBumpaiChoseiForeignGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt03KasanBumpaiChoseiForeignGaku.Location = New System.Drawing.Point(265, 122)
        Me.txt03KasanBumpaiChoseiForeignGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt03KasanBumpaiChoseiForeignGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt03KasanBumpaiChoseiForeignGaku.Name = "txt03KasanBumpaiChoseiForeignGaku"
        Me.txt03KasanBumpaiChoseiForeignGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.NextTab, GrapeCity.Win.Input.KeyActions.PrevTab})
        Me.txt03KasanBumpaiChoseiForeignGaku.Size = New System.Drawing.Size(136, 20)
        Me.txt03KasanBumpaiChoseiForeignGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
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
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKasanBumpaiChoseiForeignGaku2.Appearance = Appearance5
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
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.H1W
        Me.JalnorexLine53.Location = New System.Drawing.Point(406, 176)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine53.TabIndex = 2148
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.H1W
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
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.V3D
        Me.JalnorexLine36.Location = New System.Drawing.Point(261, 24)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 1403)
        Me.JalnorexLine36.TabIndex = 2102
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.H1W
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
        Me.txt26SaimuMenjoKessonTokiKojo.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txt26SaimuMenjoKessonTokiKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt26SaimuMenjoKessonTokiKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt26SaimuMenjoKessonTokiKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt26SaimuMenjoKessonTokiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt26SaimuMenjoKessonTokiKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt26SaimuMenjoKessonTokiKojo.Location = New System.Drawing.Point(265, 980)
        Me.txt26SaimuMenjoKessonTokiKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt26SaimuMenjoKessonTokiKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt26SaimuMenjoKessonTokiKojo.Name = "txt26SaimuMenjoKessonTokiKojo"
        Me.txt26SaimuMenjoKessonTokiKojo.ReadOnly = True
        Me.txt26SaimuMenjoKessonTokiKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.NextTab, GrapeCity.Win.Input.KeyActions.PrevTab})
        Me.txt26SaimuMenjoKessonTokiKojo.Size = New System.Drawing.Size(136, 21)
        Me.txt26SaimuMenjoKessonTokiKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txt26SaimuMenjoKessonTokiKojo.TabIndex = 25
        Me.txt26SaimuMenjoKessonTokiKojo.Value = Nothing
        '
        'lblChubuKukoSeibiJumbiKinSonkinsannyu2
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.Appearance = Appearance6
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.Location = New System.Drawing.Point(3, 1193)
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.Name = "lblChubuKukoSeibiJumbiKinSonkinsannyu2"
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.Size = New System.Drawing.Size(240, 20)
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.TabIndex = 2140
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu2.Text = "　　損金算入額"
        '
        'lblChubuKukoSeibiJumbiKinSonkinsannyu1
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.Appearance = Appearance7
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyu1.Location = New System.Drawing.Point(3, 1177)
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
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.Location = New System.Drawing.Point(245, 1188)
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.Name = "lblChubuKukoSeibiJumbiKinSonkinsannyuNo"
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.TabIndex = 2138
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.TabStop = False
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.Text = "30"
        Me.lblChubuKukoSeibiJumbiKinSonkinsannyuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.H1W
        Me.JalnorexLine55.Location = New System.Drawing.Point(0, 1389)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine55.TabIndex = 2137
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.H1W
        Me.JalnorexLine54.Location = New System.Drawing.Point(0, 1300)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine54.TabIndex = 2137
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.H1W
        Me.JalnorexLine50.Location = New System.Drawing.Point(0, 1249)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine50.TabIndex = 2137
        Me.JalnorexLine50.TabStop = False
        '
        'txtChubuKukoSeibiJumbiKinSonkinsannyu
        '
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.BackColor = System.Drawing.Color.White
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Location = New System.Drawing.Point(265, 1185)
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Name = "txtChubuKukoSeibiJumbiKinSonkinsannyu"
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.NextTab, GrapeCity.Win.Input.KeyActions.PrevTab})
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Size = New System.Drawing.Size(136, 20)
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.TabIndex = 30
        Me.txtChubuKukoSeibiJumbiKinSonkinsannyu.Value = Nothing
        '
        'lblShotokuTotal11
        '
        Me.lblShotokuTotal11.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuTotal11.IsEllipse = True
        Me.lblShotokuTotal11.Location = New System.Drawing.Point(228, 1400)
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
        Me.lblShotokuTotal10.Location = New System.Drawing.Point(203, 1400)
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
        Me.lblShotokuTotal9.Location = New System.Drawing.Point(179, 1400)
        Me.lblShotokuTotal9.Name = "lblShotokuTotal9"
        Me.lblShotokuTotal9.Size = New System.Drawing.Size(14, 14)
        Me.lblShotokuTotal9.TabIndex = 2136
        Me.lblShotokuTotal9.TabStop = False
        Me.lblShotokuTotal9.Text = "32"
        Me.lblShotokuTotal9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.V3D2
        Me.JalnorexLine8.Location = New System.Drawing.Point(403, 1)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(4, 1426)
        Me.JalnorexLine8.TabIndex = 1575
        Me.JalnorexLine8.TabStop = False
        '
        'txtTokubetsuJigyoSonkinsannyu
        '
        Me.txtTokubetsuJigyoSonkinsannyu.BackColor = System.Drawing.Color.White
        Me.txtTokubetsuJigyoSonkinsannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokubetsuJigyoSonkinsannyu.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtTokubetsuJigyoSonkinsannyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokubetsuJigyoSonkinsannyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokubetsuJigyoSonkinsannyu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokubetsuJigyoSonkinsannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuJigyoSonkinsannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuJigyoSonkinsannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokubetsuJigyoSonkinsannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuJigyoSonkinsannyu.Location = New System.Drawing.Point(265, 1314)
        Me.txtTokubetsuJigyoSonkinsannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokubetsuJigyoSonkinsannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokubetsuJigyoSonkinsannyu.Name = "txtTokubetsuJigyoSonkinsannyu"
        Me.txtTokubetsuJigyoSonkinsannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.NextTab, GrapeCity.Win.Input.KeyActions.PrevTab})
        Me.txtTokubetsuJigyoSonkinsannyu.Size = New System.Drawing.Size(136, 20)
        Me.txtTokubetsuJigyoSonkinsannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuJigyoSonkinsannyu.TabIndex = 33
        Me.txtTokubetsuJigyoSonkinsannyu.Value = Nothing
        '
        'txtTokubetsuJigyoEkikinsannyu
        '
        Me.txtTokubetsuJigyoEkikinsannyu.BackColor = System.Drawing.Color.White
        Me.txtTokubetsuJigyoEkikinsannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokubetsuJigyoEkikinsannyu.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtTokubetsuJigyoEkikinsannyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokubetsuJigyoEkikinsannyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokubetsuJigyoEkikinsannyu.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokubetsuJigyoEkikinsannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuJigyoEkikinsannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuJigyoEkikinsannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokubetsuJigyoEkikinsannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuJigyoEkikinsannyu.Location = New System.Drawing.Point(265, 1264)
        Me.txtTokubetsuJigyoEkikinsannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokubetsuJigyoEkikinsannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokubetsuJigyoEkikinsannyu.Name = "txtTokubetsuJigyoEkikinsannyu"
        Me.txtTokubetsuJigyoEkikinsannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.DropDownUp, GrapeCity.Win.Input.KeyActions.NextTab, GrapeCity.Win.Input.KeyActions.PrevTab})
        Me.txtTokubetsuJigyoEkikinsannyu.Size = New System.Drawing.Size(136, 20)
    End Sub


End Class
