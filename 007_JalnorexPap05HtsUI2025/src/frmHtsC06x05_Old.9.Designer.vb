Partial Class frmHtsC06x05_Old
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblNo3KasanBumpaiChoseiForeignGaku
        '
        Me.lblNo3KasanBumpaiChoseiForeignGaku.Size = New System.Drawing.Size(16, 16)
        Me.lblNo3KasanBumpaiChoseiForeignGaku.TabIndex = 2150
        Me.lblNo3KasanBumpaiChoseiForeignGaku.Text = "③"
        '
        'lblKasanBumpaiChoseiForeignGaku1
        '
        appearance25.TextVAlignAsString = "Middle"
        Me.lblKasanBumpaiChoseiForeignGaku1.Appearance = appearance25
        Me.lblKasanBumpaiChoseiForeignGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanBumpaiChoseiForeignGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKasanBumpaiChoseiForeignGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanBumpaiChoseiForeignGaku1.Location = New System.Drawing.Point(19, 116)
        Me.lblKasanBumpaiChoseiForeignGaku1.Name = "lblKasanBumpaiChoseiForeignGaku1"
        Me.lblKasanBumpaiChoseiForeignGaku1.Size = New System.Drawing.Size(228, 16)
        Me.lblKasanBumpaiChoseiForeignGaku1.TabIndex = 2151
        Me.lblKasanBumpaiChoseiForeignGaku1.Text = "損金の額に算入した分配時調整外国税相"
        '
        'lblNo9
        '
        Me.lblNo9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.JustifyFull = True
        Me.lblNo9.Location = New System.Drawing.Point(243, 376)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(20, 16)
        Me.lblNo9.TabIndex = 2155
        Me.lblNo9.Text = "⑨"
        '
        'lblTokubetsuJigyoSonkinsannyu3
        '
        appearance32.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJigyoSonkinsannyu3.Appearance = appearance32
        Me.lblTokubetsuJigyoSonkinsannyu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuJigyoSonkinsannyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokubetsuJigyoSonkinsannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoSonkinsannyu3.Location = New System.Drawing.Point(4, 1359)
        Me.lblTokubetsuJigyoSonkinsannyu3.Name = "lblTokubetsuJigyoSonkinsannyu3"
        Me.lblTokubetsuJigyoSonkinsannyu3.Size = New System.Drawing.Size(240, 16)
        Me.lblTokubetsuJigyoSonkinsannyu3.TabIndex = 2163
        Me.lblTokubetsuJigyoSonkinsannyu3.Text = "　　特別勘定繰入額の損金算入額"
        '
        'lblTokubetsuJigyoEkikinsannyu3
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJigyoEkikinsannyu3.Appearance = appearance1
        Me.lblTokubetsuJigyoEkikinsannyu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuJigyoEkikinsannyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokubetsuJigyoEkikinsannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoEkikinsannyu3.Location = New System.Drawing.Point(4, 1308)
        Me.lblTokubetsuJigyoEkikinsannyu3.Name = "lblTokubetsuJigyoEkikinsannyu3"
        Me.lblTokubetsuJigyoEkikinsannyu3.Size = New System.Drawing.Size(240, 16)
        Me.lblTokubetsuJigyoEkikinsannyu3.TabIndex = 2164
        Me.lblTokubetsuJigyoEkikinsannyu3.Text = "　　特別勘定取崩額の益金算入額"
        '
        'lblTokubetsuJigyoSonkinsannyu2
        '
        appearance37.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJigyoSonkinsannyu2.Appearance = appearance37
        Me.lblTokubetsuJigyoSonkinsannyu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuJigyoSonkinsannyu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokubetsuJigyoSonkinsannyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoSonkinsannyu2.Location = New System.Drawing.Point(4, 1343)
        Me.lblTokubetsuJigyoSonkinsannyu2.Name = "lblTokubetsuJigyoSonkinsannyu2"
        Me.lblTokubetsuJigyoSonkinsannyu2.Size = New System.Drawing.Size(240, 16)
        Me.lblTokubetsuJigyoSonkinsannyu2.TabIndex = 2161
        Me.lblTokubetsuJigyoSonkinsannyu2.Text = "　　事業者の株式の取得をした場合の"
        '
        'lblTokubetsuJigyoEkikinsannyu2
        '
        appearance39.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJigyoEkikinsannyu2.Appearance = appearance39
        Me.lblTokubetsuJigyoEkikinsannyu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuJigyoEkikinsannyu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokubetsuJigyoEkikinsannyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoEkikinsannyu2.Location = New System.Drawing.Point(4, 1292)
        Me.lblTokubetsuJigyoEkikinsannyu2.Name = "lblTokubetsuJigyoEkikinsannyu2"
        Me.lblTokubetsuJigyoEkikinsannyu2.Size = New System.Drawing.Size(240, 16)
        Me.lblTokubetsuJigyoEkikinsannyu2.TabIndex = 2162
        Me.lblTokubetsuJigyoEkikinsannyu2.Text = "　　事業者の株式の取得をした場合の"
        '
        'lblTokubetsuJigyoSonkinsannyu1
        '
        appearance41.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJigyoSonkinsannyu1.Appearance = appearance41
        Me.lblTokubetsuJigyoSonkinsannyu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuJigyoSonkinsannyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokubetsuJigyoSonkinsannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoSonkinsannyu1.Location = New System.Drawing.Point(4, 1327)
        Me.lblTokubetsuJigyoSonkinsannyu1.Name = "lblTokubetsuJigyoSonkinsannyu1"
        Me.lblTokubetsuJigyoSonkinsannyu1.Size = New System.Drawing.Size(240, 16)
        Me.lblTokubetsuJigyoSonkinsannyu1.TabIndex = 2159
        Me.lblTokubetsuJigyoSonkinsannyu1.Text = "　　特定事業活動として特別新事業開拓"
        '
        'lblTokubetsuJigyoEkikinsannyu1
        '
        appearance43.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJigyoEkikinsannyu1.Appearance = appearance43
        Me.lblTokubetsuJigyoEkikinsannyu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuJigyoEkikinsannyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokubetsuJigyoEkikinsannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJigyoEkikinsannyu1.Location = New System.Drawing.Point(4, 1276)
        Me.lblTokubetsuJigyoEkikinsannyu1.Name = "lblTokubetsuJigyoEkikinsannyu1"
        Me.lblTokubetsuJigyoEkikinsannyu1.Size = New System.Drawing.Size(240, 16)
        Me.lblTokubetsuJigyoEkikinsannyu1.TabIndex = 2160
        Me.lblTokubetsuJigyoEkikinsannyu1.Text = "　　特定事業活動として特別新事業開拓"
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(320, 20)
        Me.lblFrmTitle.TabIndex = 1719
        Me.lblFrmTitle.Text = "第六号様式別表五　所得金額に関する計算書"
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance42.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = appearance42
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 1721
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 128
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'frmHtsC06x05_Old
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlIryoHojinShotokuKeisanSakuseiKbn)
        Me.Controls.Add(Me.lblJigyoYoshikiKbn)
        Me.Controls.Add(Me.cboJigyoYoshikiKbn)
        Me.Controls.Add(Me.pnlFukaShihon)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Name = "frmHtsC06x05_Old"
        Me.ReportClassName = New String() {"HtsC06x05Edit"}
        Me.Size = New System.Drawing.Size(856, 595)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlFukaShihon, 0)
        Me.Controls.SetChildIndex(Me.cboJigyoYoshikiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoYoshikiKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlIryoHojinShotokuKeisanSakuseiKbn, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.ResumeLayout(False)
        Me.pnlIryoHojinShotokuKeisanSakuseiKbn.PerformLayout()
        CType(Me.cboJigyoYoshikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFukaShihon.ResumeLayout(False)
        CType(Me.txt21ShakaiHokenIryoShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt03KasanBumpaiChoseiForeignGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt26SaimuMenjoKessonTokiKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChubuKukoSeibiJumbiKinSonkinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokubetsuJigyoSonkinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokubetsuJigyoEkikinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaitoshiJumbiKinSonkinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKukoSeibiJumbiKinSonkinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoyochiAsshukuGakuSonkinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKeieiJumbiKinSonkinsannyu, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
