Partial Public Class frmHtsC06x05
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim lblKasanBumpaiChoseiForeignGaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTokubetsuJigyoSonkinsannyu3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTokubetsuJigyoEkikinsannyu3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTokubetsuJigyoSonkinsannyu2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTokubetsuJigyoEkikinsannyu2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTokubetsuJigyoSonkinsannyu1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTokubetsuJigyoEkikinsannyu1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblJigyoYoshikiKbn_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblKasanBumpaiChoseiForeignGaku1_Appearance.TextVAlignAsString = "Middle"
        Me.lblKasanBumpaiChoseiForeignGaku1.Appearance = lblKasanBumpaiChoseiForeignGaku1_Appearance
        Me.lblKasanBumpaiChoseiForeignGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanBumpaiChoseiForeignGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKasanBumpaiChoseiForeignGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanBumpaiChoseiForeignGaku1.Location = New System.Drawing.Point(19, 116)
        Me.lblKasanBumpaiChoseiForeignGaku1.Name = "lblKasanBumpaiChoseiForeignGaku1"
        Me.lblKasanBumpaiChoseiForeignGaku1.Size = New System.Drawing.Size(228, 16)
        Me.lblKasanBumpaiChoseiForeignGaku1.TabIndex = 2151
        Me.lblKasanBumpaiChoseiForeignGaku1.Text = "損金の額に算入した分配時調整外国税相"
        Me.lblNo9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.JustifyFull = True
        Me.lblNo9.Location = New System.Drawing.Point(243, 376)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(20, 16)
        Me.lblNo9.TabIndex = 2155
        Me.lblNo9.Text = "⑨"
        lblTokubetsuJigyoSonkinsannyu3_Appearance.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJigyoSonkinsannyu3.Appearance = lblTokubetsuJigyoSonkinsannyu3_Appearance
        Me.lblTokubetsuJigyoSonkinsannyu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuJigyoSonkinsannyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokubetsuJigyoSonkinsannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoSonkinsannyu3.Location = New System.Drawing.Point(4, 1334)
        Me.lblTokubetsuJigyoSonkinsannyu3.Name = "lblTokubetsuJigyoSonkinsannyu3"
        Me.lblTokubetsuJigyoSonkinsannyu3.Size = New System.Drawing.Size(240, 16)
        Me.lblTokubetsuJigyoSonkinsannyu3.TabIndex = 2163
        Me.lblTokubetsuJigyoSonkinsannyu3.Text = "　　特別勘定繰入額の損金算入額"
        lblTokubetsuJigyoEkikinsannyu3_Appearance.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJigyoEkikinsannyu3.Appearance = lblTokubetsuJigyoEkikinsannyu3_Appearance
        Me.lblTokubetsuJigyoEkikinsannyu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuJigyoEkikinsannyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokubetsuJigyoEkikinsannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoEkikinsannyu3.Location = New System.Drawing.Point(4, 1283)
        Me.lblTokubetsuJigyoEkikinsannyu3.Name = "lblTokubetsuJigyoEkikinsannyu3"
        Me.lblTokubetsuJigyoEkikinsannyu3.Size = New System.Drawing.Size(240, 16)
        Me.lblTokubetsuJigyoEkikinsannyu3.TabIndex = 2164
        Me.lblTokubetsuJigyoEkikinsannyu3.Text = "　　特別勘定取崩額の益金算入額"
        lblTokubetsuJigyoSonkinsannyu2_Appearance.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJigyoSonkinsannyu2.Appearance = lblTokubetsuJigyoSonkinsannyu2_Appearance
        Me.lblTokubetsuJigyoSonkinsannyu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuJigyoSonkinsannyu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokubetsuJigyoSonkinsannyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoSonkinsannyu2.Location = New System.Drawing.Point(4, 1318)
        Me.lblTokubetsuJigyoSonkinsannyu2.Name = "lblTokubetsuJigyoSonkinsannyu2"
        Me.lblTokubetsuJigyoSonkinsannyu2.Size = New System.Drawing.Size(240, 16)
        Me.lblTokubetsuJigyoSonkinsannyu2.TabIndex = 2161
        Me.lblTokubetsuJigyoSonkinsannyu2.Text = "　　事業者の株式の取得をした場合の"
        lblTokubetsuJigyoEkikinsannyu2_Appearance.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJigyoEkikinsannyu2.Appearance = lblTokubetsuJigyoEkikinsannyu2_Appearance
        Me.lblTokubetsuJigyoEkikinsannyu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuJigyoEkikinsannyu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokubetsuJigyoEkikinsannyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoEkikinsannyu2.Location = New System.Drawing.Point(4, 1267)
        Me.lblTokubetsuJigyoEkikinsannyu2.Name = "lblTokubetsuJigyoEkikinsannyu2"
        Me.lblTokubetsuJigyoEkikinsannyu2.Size = New System.Drawing.Size(240, 16)
        Me.lblTokubetsuJigyoEkikinsannyu2.TabIndex = 2162
        Me.lblTokubetsuJigyoEkikinsannyu2.Text = "　　事業者の株式の取得をした場合の"
        lblTokubetsuJigyoSonkinsannyu1_Appearance.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJigyoSonkinsannyu1.Appearance = lblTokubetsuJigyoSonkinsannyu1_Appearance
        Me.lblTokubetsuJigyoSonkinsannyu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuJigyoSonkinsannyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokubetsuJigyoSonkinsannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoSonkinsannyu1.Location = New System.Drawing.Point(4, 1302)
        Me.lblTokubetsuJigyoSonkinsannyu1.Name = "lblTokubetsuJigyoSonkinsannyu1"
        Me.lblTokubetsuJigyoSonkinsannyu1.Size = New System.Drawing.Size(240, 16)
        Me.lblTokubetsuJigyoSonkinsannyu1.TabIndex = 2159
        Me.lblTokubetsuJigyoSonkinsannyu1.Text = "　　特定事業活動として特別新事業開拓"
        lblTokubetsuJigyoEkikinsannyu1_Appearance.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJigyoEkikinsannyu1.Appearance = lblTokubetsuJigyoEkikinsannyu1_Appearance
        Me.lblTokubetsuJigyoEkikinsannyu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuJigyoEkikinsannyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokubetsuJigyoEkikinsannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoEkikinsannyu1.Location = New System.Drawing.Point(4, 1251)
        Me.lblTokubetsuJigyoEkikinsannyu1.Name = "lblTokubetsuJigyoEkikinsannyu1"
        Me.lblTokubetsuJigyoEkikinsannyu1.Size = New System.Drawing.Size(240, 16)
        Me.lblTokubetsuJigyoEkikinsannyu1.TabIndex = 2160
        Me.lblTokubetsuJigyoEkikinsannyu1.Text = "　　特定事業活動として特別新事業開拓"
        lblJigyoYoshikiKbn_Appearance.TextHAlignAsString = "Left"
        lblJigyoYoshikiKbn_Appearance.TextVAlignAsString = "Middle"
        Me.lblJigyoYoshikiKbn.Appearance = lblJigyoYoshikiKbn_Appearance
        Me.lblJigyoYoshikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoYoshikiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblJigyoYoshikiKbn.Location = New System.Drawing.Point(348, 7)
        Me.lblJigyoYoshikiKbn.Name = "lblJigyoYoshikiKbn"
        Me.lblJigyoYoshikiKbn.Size = New System.Drawing.Size(68, 20)
        Me.lblJigyoYoshikiKbn.TabIndex = 1714
        Me.lblJigyoYoshikiKbn.Text = "事業区分"
        Me.cboJigyoYoshikiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboJigyoYoshikiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "所得等課税事業(第1号)", Nothing, "0", System.Drawing.Color.Transparent, True, Nothing, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "電気供給業(第3号)", "", "1", System.Drawing.Color.Transparent, True, Nothing, Nothing, True)})
        Me.cboJigyoYoshikiKbn.Location = New System.Drawing.Point(422, 7)
        Me.cboJigyoYoshikiKbn.MaxDropDownItems = 15
        Me.cboJigyoYoshikiKbn.Name = "cboJigyoYoshikiKbn"
        Me.cboJigyoYoshikiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
        Me.cboJigyoYoshikiKbn.Size = New System.Drawing.Size(154, 20)
        Me.cboJigyoYoshikiKbn.TabIndex = 0
        Me.cboJigyoYoshikiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Far
        Me.cboJigyoYoshikiKbn.Value = ""
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.Controls.Add(Me.optIryoHojinShotokuKeisanSakuseiKbn1)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.Controls.Add(Me.optIryoHojinShotokuKeisanSakuseiKbn0)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.Controls.Add(Me.lblIryoHojinShotokuKeisanSakuseiKbn)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.Location = New System.Drawing.Point(21, 28)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.Name = "pnlIryoHojinShotokuKeisanSakuseiKbn"
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.Size = New System.Drawing.Size(476, 23)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.TabIndex = 1
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.AutoSize = True
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.Location = New System.Drawing.Point(403, 1)
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.Name = "optIryoHojinShotokuKeisanSakuseiKbn1"
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.Size = New System.Drawing.Size(57, 19)
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.TabIndex = 1
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.Text = "する"
        Me.optIryoHojinShotokuKeisanSakuseiKbn1.UseVisualStyleBackColor = True
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.AutoSize = True
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.Location = New System.Drawing.Point(325, 1)
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.Name = "optIryoHojinShotokuKeisanSakuseiKbn0"
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.Size = New System.Drawing.Size(73, 19)
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.TabIndex = 0
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.Text = "しない"
        Me.optIryoHojinShotokuKeisanSakuseiKbn0.UseVisualStyleBackColor = True
        Me.lblIryoHojinShotokuKeisanSakuseiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIryoHojinShotokuKeisanSakuseiKbn.Location = New System.Drawing.Point(15, 2)
        Me.lblIryoHojinShotokuKeisanSakuseiKbn.Name = "lblIryoHojinShotokuKeisanSakuseiKbn"
        Me.lblIryoHojinShotokuKeisanSakuseiKbn.Size = New System.Drawing.Size(300, 20)
        Me.lblIryoHojinShotokuKeisanSakuseiKbn.TabIndex = 1718
        Me.lblIryoHojinShotokuKeisanSakuseiKbn.Text = "医療法人等に係る所得金額の計算書の作成"
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlIryoHojinShotokuKeisanSakuseiKbn)
        Me.Controls.Add(Me.lblJigyoYoshikiKbn)
        Me.Controls.Add(Me.cboJigyoYoshikiKbn)
        Me.Controls.Add(Me.pnlFukaShihon)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsC06x05"
        Me.ReportClassName = New String() {"HtsC06x05Edit"}
        Me.Size = New System.Drawing.Size(856, 595)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlFukaShihon, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.cboJigyoYoshikiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoYoshikiKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlIryoHojinShotokuKeisanSakuseiKbn, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlFukaShihon.ResumeLayout(False)
        CType(Me.txtPatentJotoSpecialKojoSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt21ShakaiHokenIryoShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt03KasanBumpaiChoseiForeignGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt26SaimuMenjoKessonTokiKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChubuKukoSeibiJumbiKinSonkinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokubetsuJigyoSonkinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokubetsuJigyoEkikinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaitoshiJumbiKinSonkinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKukoSeibiJumbiKinSonkinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinKoshoTankoSpecialKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt16KariKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt15Shokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt27ShotokuKingakuSashihikiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt24ShotokuKingakuSashihikiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt23Shokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt20KobutsuShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt18SaiKariKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt17GaikokuJigyoKizokuShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt07Shokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt01ShotokuKobetsuShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt06ItenShisanJodoRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt12TokuteiMokutekiToshihojinSonkinSannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt14HitekikakugoItenshisanJodoSonshitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt34KobutsuShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt33KosanzeiKobutsuKakaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt32SeisanhinShunyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt31KobutsuSanteiShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt30GaikokuJigyoShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt29KimatsuSoJyugyoinsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt28GaikokuJigyoKimatsuJugyoinsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt22NojiKumiaiHojinShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt19RingyoShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt13TokuteiShintakuRiekiSonkinSannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt08KaigaiSonshitsuJunbikinReinyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt10GaikokuJigyoGaikokuHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt04GaikokuhojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt09GaikokuJigyoGaikokuHojinzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt02SonkinKobetsuKizokusonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt03KaigaiToshiSonshitsuKuriire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJigyoYoshikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.ResumeLayout(False)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
