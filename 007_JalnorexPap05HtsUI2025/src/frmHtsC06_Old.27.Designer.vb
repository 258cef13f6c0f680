Partial Class frmHtsC06_Old
    Inherits Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtForeignShotokuKojoGaku
        '
        Me.txtForeignShotokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.txtForeignShotokuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtForeignShotokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuKojoGaku.TabIndex = 22
        Me.txtForeignShotokuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtForeignShotokuKojoGaku.Value = Nothing
        '
        'lblForeignShotokuKojoGakuNo
        '
        Me.lblForeignShotokuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuKojoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignShotokuKojoGakuNo.IsEllipse = True
        Me.lblForeignShotokuKojoGakuNo.Location = New System.Drawing.Point(684, 695)
        Me.lblForeignShotokuKojoGakuNo.Name = "lblForeignShotokuKojoGakuNo"
        Me.lblForeignShotokuKojoGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblForeignShotokuKojoGakuNo.TabIndex = 2580
        Me.lblForeignShotokuKojoGakuNo.TabStop = False
        Me.lblForeignShotokuKojoGakuNo.Text = "10"
        Me.lblForeignShotokuKojoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.LineWidth = 2
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 375)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine20.TabIndex = 1702
        Me.JalnorexLine20.TabStop = False
        '
        'lblNofusubekiTokubetsuzeigaku
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNofusubekiTokubetsuzeigaku.Appearance = Appearance1
        Me.lblNofusubekiTokubetsuzeigaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofusubekiTokubetsuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofusubekiTokubetsuzeigaku.JustifyFull = True
        Me.lblNofusubekiTokubetsuzeigaku.Location = New System.Drawing.Point(2, 1273)
        Me.lblNofusubekiTokubetsuzeigaku.Name = "lblNofusubekiTokubetsuzeigaku"
        Me.lblNofusubekiTokubetsuzeigaku.Size = New System.Drawing.Size(104, 8)
        Me.lblNofusubekiTokubetsuzeigaku.TabIndex = 2438
        Me.lblNofusubekiTokubetsuzeigaku.Text = "この申告により納付すべき"
        '
        'lblKanpuShiharai
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKanpuShiharai.Appearance = Appearance2
        Me.lblKanpuShiharai.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanpuShiharai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanpuShiharai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuShiharai.Location = New System.Drawing.Point(508, 1608)
        Me.lblKanpuShiharai.Name = "lblKanpuShiharai"
        Me.lblKanpuShiharai.Size = New System.Drawing.Size(131, 58)
        Me.lblKanpuShiharai.TabIndex = 2119
        Me.lblKanpuShiharai.Text = "還付を受けようとする" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金融機関及び支払方法"
        '
        'lblJigyoZeiEncho
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoZeiEncho.Appearance = Appearance3
        Me.lblJigyoZeiEncho.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoZeiEncho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZeiEncho.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZeiEncho.Location = New System.Drawing.Point(710, 1436)
        Me.lblJigyoZeiEncho.Name = "lblJigyoZeiEncho"
        Me.lblJigyoZeiEncho.Size = New System.Drawing.Size(35, 34)
        Me.lblJigyoZeiEncho.TabIndex = 2031
        Me.lblJigyoZeiEncho.Text = "事業税"
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine81.Location = New System.Drawing.Point(360, 1169)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(1, 497)
        Me.JalnorexLine81.TabIndex = 2414
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLabel2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.JalnorexLabel2.Appearance = Appearance4
        Me.JalnorexLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.JalnorexLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel2.Location = New System.Drawing.Point(0, 1664)
        Me.JalnorexLabel2.Name = "JalnorexLabel2"
        Me.JalnorexLabel2.Size = New System.Drawing.Size(826, 87)
        Me.JalnorexLabel2.TabIndex = 3205
        '
        'lblKingaku42
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKingaku42.Appearance = Appearance5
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
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKingaku41.Appearance = Appearance6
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
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKingaku02.Appearance = Appearance7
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
        Me.ZeimuJimushoGuide.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.BottomRight
        Me.ZeimuJimushoGuide.GuideSize = New System.Drawing.Size(300, 336)
        Me.ZeimuJimushoGuide.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.ZeimuJimushoGuide.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.ZeimuJimushoGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.ZeimuJimushoGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'lblToDoFuKenSerect
        '
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblToDoFuKenSerect.Appearance = Appearance8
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
        Me.cboToDoFuKen.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextEditor, GrapeCity.Win.Input.KeyActions.PreviousEditor})
        Me.cboToDoFuKen.Size = New System.Drawing.Size(120, 20)
        Me.cboToDoFuKen.TabIndex = 0
        Me.cboToDoFuKen.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboToDoFuKen.Value = ""
        '
        'guiEltaxTeishutsusaki
        '
        Me.guiEltaxTeishutsusaki.GridNameWidth = 189
        Me.guiEltaxTeishutsusaki.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.BottomRight
        Me.guiEltaxTeishutsusaki.GuideSize = New System.Drawing.Size(300, 336)
        Me.guiEltaxTeishutsusaki.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiEltaxTeishutsusaki.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'frmHtsC06_Old
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblToDoFuKenSerect)
        Me.Controls.Add(Me.cboToDoFuKen)
        Me.Controls.Add(Me.pnlHtsC06)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Name = "frmHtsC06_Old"
        Me.ReportClassName = New String() {"HtsC06_OldEdit"}
        Me.Controls.SetChildIndex(Me.lblFormTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsC06, 0)
        Me.Controls.SetChildIndex(Me.cboToDoFuKen, 0)
        Me.Controls.SetChildIndex(Me.lblToDoFuKenSerect, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlHtsC06.ResumeLayout(False)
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
        CType(Me.txtZeigaku54, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtHeadAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadAddress1, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtZeigaku49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigaku35, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtYokuChukan, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtZeigaku34, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.pnlHeadNew.ResumeLayout(False)
        CType(Me.txtKimatsuShihonGassan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiChushoHojinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKaisanShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKimatsuShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
