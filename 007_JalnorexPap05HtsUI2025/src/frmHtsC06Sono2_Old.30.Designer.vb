Partial Public Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

    '後片付けInitializeComponent()
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart25()

#Region "IT2000 UI Designer"
        Dim UC_LABEL144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UC_LABEL145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UC_LABEL142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UC_LABEL130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UC_LABEL143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        UC_LABEL144.TextHAlignAsString = "Center"
        UC_LABEL144.TextVAlignAsString = "Middle"
        Me.lbllaw72_2_1_2c.Appearance = UC_LABEL144
        Me.lbllaw72_2_1_2c.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbllaw72_2_1_2c.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbllaw72_2_1_2c.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.7!)
        Me.lbllaw72_2_1_2c.Location = New System.Drawing.Point(23, 720)
        Me.lbllaw72_2_1_2c.Name = "lbllaw72_2_1_2c"
        Me.lbllaw72_2_1_2c.Size = New System.Drawing.Size(10, 54)
        Me.lbllaw72_2_1_2c.TabIndex = 3073
        Me.lbllaw72_2_1_2c.Text = "に掲げる事業"
        UC_LABEL145.TextHAlignAsString = "Center"
        UC_LABEL145.TextVAlignAsString = "Middle"
        Me.lbllaw72_2_1_2b.Appearance = UC_LABEL145
        Me.lbllaw72_2_1_2b.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbllaw72_2_1_2b.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbllaw72_2_1_2b.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.7!)
        Me.lbllaw72_2_1_2b.Location = New System.Drawing.Point(14, 716)
        Me.lbllaw72_2_1_2b.Name = "lbllaw72_2_1_2b"
        Me.lbllaw72_2_1_2b.Size = New System.Drawing.Size(10, 61)
        Me.lbllaw72_2_1_2b.TabIndex = 3074
        Me.lbllaw72_2_1_2b.Text = "第一項第二号"
        UC_LABEL142.TextHAlignAsString = "Center"
        UC_LABEL142.TextVAlignAsString = "Middle"
        Me.lbllaw72_2_1_2a.Appearance = UC_LABEL142
        Me.lbllaw72_2_1_2a.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbllaw72_2_1_2a.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbllaw72_2_1_2a.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.7!)
        Me.lbllaw72_2_1_2a.Location = New System.Drawing.Point(4, 723)
        Me.lbllaw72_2_1_2a.Name = "lbllaw72_2_1_2a"
        Me.lbllaw72_2_1_2a.Size = New System.Drawing.Size(10, 61)
        Me.lbllaw72_2_1_2a.TabIndex = 3072
        Me.lbllaw72_2_1_2a.Text = "法第七十二条の二"
        UC_LABEL130.TextVAlignAsString = "Middle"
        Me.lblD1Shotokuwari800Under.Appearance = UC_LABEL130
        Me.lblD1Shotokuwari800Under.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1Shotokuwari800Under.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1Shotokuwari800Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblD1Shotokuwari800Under.Location = New System.Drawing.Point(56, 468)
        Me.lblD1Shotokuwari800Under.Name = "lblD1Shotokuwari800Under"
        Me.lblD1Shotokuwari800Under.Size = New System.Drawing.Size(102, 26)
        Me.lblD1Shotokuwari800Under.TabIndex = 3080
        Me.lblD1Shotokuwari800Under.Text = "年400万円を超え年800万円以下の金額"
        UC_LABEL143.TextVAlignAsString = "Middle"
        Me.lblD1Shotokuwari800Over2.Appearance = UC_LABEL143
        Me.lblD1Shotokuwari800Over2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1Shotokuwari800Over2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1Shotokuwari800Over2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblD1Shotokuwari800Over2.Location = New System.Drawing.Point(55, 508)
        Me.lblD1Shotokuwari800Over2.Name = "lblD1Shotokuwari800Over2"
        Me.lblD1Shotokuwari800Over2.Size = New System.Drawing.Size(69, 22)
        Me.lblD1Shotokuwari800Over2.TabIndex = 3167
        Me.lblD1Shotokuwari800Over2.Text = "超える金額"
        Me.JalnorexLine111.LineType = Framework.UI.JalnorexLine.LineTypes.Others
        Me.JalnorexLine111.Location = New System.Drawing.Point(295, 849)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(94, 33)
        Me.JalnorexLine111.TabIndex = 3113
        Me.JalnorexLine111.TabStop = False
        Me.JalnorexLine112.LineType = Framework.UI.JalnorexLine.LineTypes.Others
        Me.JalnorexLine112.Location = New System.Drawing.Point(386, 849)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(118, 32)
        Me.JalnorexLine112.TabIndex = 3114
        Me.JalnorexLine112.TabStop = False
        Me.JalnorexLine202.LineType = Framework.UI.JalnorexLine.LineTypes.Others
        Me.JalnorexLine202.Location = New System.Drawing.Point(250, 1784)
        Me.JalnorexLine202.Name = "JalnorexLine202"
        Me.JalnorexLine202.Size = New System.Drawing.Size(259, 33)
        Me.JalnorexLine202.TabIndex = 3199
        Me.JalnorexLine202.TabStop = False
        Me.guiEltaxTeishutsusaki.GridNameWidth = 189
        Me.guiEltaxTeishutsusaki.GuidePosition = Framework.UI.JalnorexGuide.GuidePos.Right
        Me.guiEltaxTeishutsusaki.GuideSize = New System.Drawing.Size(300, 336)
        Me.guiEltaxTeishutsusaki.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiEltaxTeishutsusaki.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.ZeimuJimushoGuide.GridNameWidth = 189
        Me.ZeimuJimushoGuide.GuidePosition = Framework.UI.JalnorexGuide.GuidePos.Right
        Me.ZeimuJimushoGuide.GuideSize = New System.Drawing.Size(300, 336)
        Me.ZeimuJimushoGuide.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.ZeimuJimushoGuide.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.ZeimuJimushoGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.ZeimuJimushoGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblToDoFuKenSerect)
        Me.Controls.Add(Me.cboToDoFuKen)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Controls.Add(Me.pnlHtsC06)
        Me.Name = "frmHtsC06Sono2_Old"
        Me.ReportClassName = New String() {"HtsC06Sono2_OldEdit"}
        Me.Controls.SetChildIndex(Me.pnlHtsC06, 0)
        Me.Controls.SetChildIndex(Me.lblFormTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.cboToDoFuKen, 0)
        Me.Controls.SetChildIndex(Me.lblToDoFuKenSerect, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeadNew.ResumeLayout(False)
        CType(Me.txtKimatsuShihonGassan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiChushoHojinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKaisanShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKimatsuShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShinkokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShumoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojinFuri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadDaiFuri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadDaiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKeiriName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari400UnderKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari400UnderZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariSogakuKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardShitohitokuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeiwariRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintowariNenGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintowariJimushoTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokyoSpecialKazeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokyoshichosonlKazeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari800UnderKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari800OverKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariKazeiTotalGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariKeigenKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari800UnderZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari800OverZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariKeigenZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardSpecialKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardKampuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBunkatsuKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeiwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiHojinZeiwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintowariNofuKintowariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiDofukenminZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokyoSpecialKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokyoSpecialKazeiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokyoshichosonKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokyoshichosonlKazeiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMikomiNofuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintowariNenKintowariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKoban2New.ResumeLayout(False)
        CType(Me.txtHeadZeiJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuDofukenminZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusaki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusakiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoDateYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoDateMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoDateDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeiriSekininshaFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadSeiri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKifuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuwariSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuwariKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShunyuSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShunyuKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuwariZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShunyuZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTokuteiKifuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiJigyoZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ChukanShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ChukanShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeiJigyoZeiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuJigyoZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1NofuJigyoZeiShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3NofuJigyoZeiShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3NofuJigyoZeiShunyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuJigyoZeiMikomiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiJigyoZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalChihohoujin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoukeiriKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiChihohojinUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeiJoyakuKoujogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofusubekiTokubetsuzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMikomiNofuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiTokubetsuZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoshuYuyoZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYokinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuKozaNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanpuchukanNofuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKimatsuKobetsuShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaisaniDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnchoJigyoZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnchoHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinShinkokuShurui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcKikanFr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcKikanTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuChukan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokugaiKanren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiToukiJigyoZeiChukanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoKeiriJigyoZeiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ChukanShunyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHtsC06.ResumeLayout(False)
        CType(Me.txtD1ChukanShihonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChohyoSakuseiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboChohyoSakuseiAutoHandanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1FukakachiZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShihonZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShihonZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3FukakachiZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuwariZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3NofuJigyoZeiFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3NofuJigyoZeiShihonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1NofuJigyoZeiShihonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1NofuJigyoZeiFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ChukanFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ChukanShihonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ChukanFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShihonZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3FukakachiZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShihonZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1FukakachiZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3FukakachiSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3FukakachiKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShihonSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShihonKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1FukakachiSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1FukakachiKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShihonSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShihonKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShunyuZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari400UnderZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari800OverZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari800UnderZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariKeigenZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiChihohoujin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiToukiHojinZeiwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintowariKakuteiKintowariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintowariKakuteiKintowariChukanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiToukiHojinZeiwariChukanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiToukiJigyoZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuHojinZeiwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoKeiriHojinZeiwariKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignHojinKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeiHojinZeiwariKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
#End Region
    End Sub

End Class
