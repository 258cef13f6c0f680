Partial Class frmHtsC06
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart23()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblShihonShihonJoyokinGassanGaku1
        '
        Me.lblShihonShihonJoyokinGassanGaku1.TabIndex = 3217
        Me.lblShihonShihonJoyokinGassanGaku1.Text = "期末現在の資本金の額及び"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.KikanHenkanTop
        Me.JalnorexLine36.Location = New System.Drawing.Point(294, 261)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(241, 32)
        Me.JalnorexLine36.TabIndex = 3224
        Me.JalnorexLine36.TabStop = False
        '
        'btnShozichiTeisei
        '
        Me.btnShozichiTeisei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnShozichiTeisei.ExecuteEnterClick = False
        Me.btnShozichiTeisei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnShozichiTeisei.Location = New System.Drawing.Point(3, 201)
        Me.btnShozichiTeisei.MoveShiftEnter = True
        Me.btnShozichiTeisei.Name = "btnShozichiTeisei"
        Me.btnShozichiTeisei.Size = New System.Drawing.Size(48, 40)
        Me.btnShozichiTeisei.TabIndex = 3211
        Me.btnShozichiTeisei.TabStop = False
        Me.btnShozichiTeisei.Text = "所在地訂正"
        Me.btnShozichiTeisei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtHojinNozeichiAddress1
        '
        Me.txtHojinNozeichiAddress1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNozeichiAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHojinNozeichiAddress1.HighlightText = True
        Me.txtHojinNozeichiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHojinNozeichiAddress1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHojinNozeichiAddress1.IsScaleChanging = False
        Me.txtHojinNozeichiAddress1.Location = New System.Drawing.Point(54, 133)
        Me.txtHojinNozeichiAddress1.MaxLength = 30
        Me.txtHojinNozeichiAddress1.MaxRow = 4
        Me.txtHojinNozeichiAddress1.Name = "txtHojinNozeichiAddress1"
        Me.txtHojinNozeichiAddress1.ReadOnly = True
        Me.txtHojinNozeichiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHojinNozeichiAddress1.Size = New System.Drawing.Size(215, 63)
        Me.txtHojinNozeichiAddress1.TabIndex = 3230
        Me.txtHojinNozeichiAddress1.TabStop = False
        Me.txtHojinNozeichiAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Default
        Me.txtHojinNozeichiAddress1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'lblKingaku42
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKingaku42.Appearance = Appearance23
        Me.lblKingaku42.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku42.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku42.JustifyFull = True
        Me.lblKingaku42.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku42.Name = "lblKingaku42"
        Me.lblKingaku42.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku42.TabIndex = 1758
        Me.lblKingaku42.Text = "資本等の金額"
        '
        'lblKingaku41
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKingaku41.Appearance = Appearance27
        Me.lblKingaku41.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku41.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku41.JustifyFull = True
        Me.lblKingaku41.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku41.Name = "lblKingaku41"
        Me.lblKingaku41.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku41.TabIndex = 1757
        Me.lblKingaku41.Text = "資本等の金額総額"
        '
        'lblKingaku02
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblKingaku02.Appearance = Appearance34
        Me.lblKingaku02.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku02.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku02.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku02.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku02.Name = "lblKingaku02"
        Me.lblKingaku02.Size = New System.Drawing.Size(164, 30)
        Me.lblKingaku02.TabIndex = 1797
        Me.lblKingaku02.Text = "試験研究費の増加額等又は教育訓練儀の増加額等に係る法人税額の特別控除額"
        '
        'lblFormTitle
        '
        Me.lblFormTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(504, 17)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "第六号様式　道府県民税・事業税・特別法人事業税の確定申告書"
        '
        'ZeimuJimushoGuide
        '
        Me.ZeimuJimushoGuide.GridNameWidth = 189
        Me.ZeimuJimushoGuide.GuidePosition = Framework.UI.JalnorexGuide.GuidePos.MiddleRight
        Me.ZeimuJimushoGuide.GuideSize = New System.Drawing.Size(300, 336)
        Me.ZeimuJimushoGuide.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.ZeimuJimushoGuide.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.ZeimuJimushoGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.ZeimuJimushoGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'lblToDoFuKenSerect
        '
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblToDoFuKenSerect.Appearance = Appearance1
        Me.lblToDoFuKenSerect.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblToDoFuKenSerect.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblToDoFuKenSerect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblToDoFuKenSerect.Location = New System.Drawing.Point(484, 8)
        Me.lblToDoFuKenSerect.Name = "lblToDoFuKenSerect"
        Me.lblToDoFuKenSerect.Size = New System.Drawing.Size(100, 20)
        Me.lblToDoFuKenSerect.TabIndex = 1712
        Me.lblToDoFuKenSerect.Text = "都道府県選択"
        '
        'cboToDoFuKen
        '
        Me.cboToDoFuKen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboToDoFuKen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboToDoFuKen.Location = New System.Drawing.Point(584, 8)
        Me.cboToDoFuKen.MaxDropDownItems = 15
        Me.cboToDoFuKen.Name = "cboToDoFuKen"
        Me.cboToDoFuKen.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.PreviousCell})
        Me.cboToDoFuKen.Size = New System.Drawing.Size(120, 20)
        Me.cboToDoFuKen.TabIndex = 0
        Me.cboToDoFuKen.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboToDoFuKen.Value = ""
        '
        'guiEltaxTeishutsusaki
        '
        Me.guiEltaxTeishutsusaki.GridNameWidth = 189
        Me.guiEltaxTeishutsusaki.GuidePosition = Framework.UI.JalnorexGuide.GuidePos.MiddleRight
        Me.guiEltaxTeishutsusaki.GuideSize = New System.Drawing.Size(300, 336)
        Me.guiEltaxTeishutsusaki.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiEltaxTeishutsusaki.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'CapitalTaxPage
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblToDoFuKenSerect)
        Me.Controls.Add(Me.cboToDoFuKen)
        Me.Controls.Add(Me.pnlHtsC06)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Name = "frmHtsC06"
        Me.ReportClassName = New String() {"HtsC06Edit"}
        Me.Controls.SetChildIndex(Me.lblFormTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsC06, 0)
        Me.Controls.SetChildIndex(Me.cboToDoFuKen, 0)
        Me.Controls.SetChildIndex(Me.lblToDoFuKenSerect, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlHtsC06.ResumeLayout(False)
        CType(Me.cboYokuChukan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShihonkin.ResumeLayout(False)
        CType(Me.txtZenkiGaikeiKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGaikeiKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaisanShihonShihonJoyokinGassanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonShihonJoyokinGassanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKaisanShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonGassan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiChushoHojinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKimatsuShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChohyoSakuseiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboChohyoSakuseiAutoHandanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKifuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTokuteiKifuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadSeiri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKimatsuKobetsuShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeiriSekininshaFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoDateDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoDateMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoDateYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusakiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusaki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaisaniDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanpuchukanNofuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku47a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku47b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmountInput54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiChihohojinUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiChihohoujin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku19b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku19a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku13b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku13a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChukanShihonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChukanFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChukanShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofusubekiTokubetsuzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiTokubetsuZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalChihohoujin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChukanShunyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMikomiNofuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeiJoyakuKoujogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoukeiriKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadZeiJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKoban42New.ResumeLayout(False)
        Me.pnlKoban41New.ResumeLayout(False)
        Me.pnlKoban2New.ResumeLayout(False)
        CType(Me.txtHeadHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku18a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoshuYuyoZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinShotokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuSashihikiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuToukiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuGaikokuHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuToshiModoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuToshiKuriireGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKasanShotokuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiJigyoZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount49Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount53Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount48Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount46Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount45Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount44Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount42Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount40Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount38Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount37Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount36Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount35Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiKin43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiKin42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiKin41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiKin40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiKin39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiKin38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiKin37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiKin36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiKin35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinShinkokuShurui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYokinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnchoJigyoZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnchoHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokugaiKanren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuKozaNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcKikanTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcKikanFr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsukiSu17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHonjinZei08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku01b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku01a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiKin33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxAmount34Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiKin34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsu34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKeiriName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadDaiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadDaiFuri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojinFuri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShumoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShinkokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiKin44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
