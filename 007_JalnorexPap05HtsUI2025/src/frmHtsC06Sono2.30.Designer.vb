Partial Public Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナーに必須です。このメソッドを削除しないでください。
    '''コード エディタを使用して変更することはできません。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'btnShozichiTeisei
        '
        Me.btnShozichiTeisei.Name = "btnShozichiTeisei"
        Me.btnShozichiTeisei.Size = New System.Drawing.Size(48, 40)
        Me.btnShozichiTeisei.TabIndex = 3246
        Me.btnShozichiTeisei.TabStop = False
        Me.btnShozichiTeisei.Text = "所在地訂正"
        Me.btnShozichiTeisei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHeadKaisanShihonKingaku1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHeadKaisanShihonKingaku1.Appearance = Appearance1
        Me.lblHeadKaisanShihonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKaisanShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKaisanShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKaisanShihonKingaku1.JustifyFull = True
        Me.lblHeadKaisanShihonKingaku1.Location = New System.Drawing.Point(299, 199)
        Me.lblHeadKaisanShihonKingaku1.Name = "lblHeadKaisanShihonKingaku1"
        Me.lblHeadKaisanShihonKingaku1.Size = New System.Drawing.Size(104, 13)
        Me.lblHeadKaisanShihonKingaku1.TabIndex = 3260
        Me.lblHeadKaisanShihonKingaku1.Text = "（解散日現在の額）"
        '
        'lblKaisanShihonShihonJoyokinGassanGaku1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.Appearance = Appearance6
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.JustifyFull = True
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.Location = New System.Drawing.Point(299, 245)
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.Name = "lblKaisanShihonShihonJoyokinGassanGaku1"
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.Size = New System.Drawing.Size(104, 12)
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.TabIndex = 3280
        Me.lblKaisanShihonShihonJoyokinGassanGaku1.Text = "（解散日現在の額）"
        '
        'lblKimatsuShihonto2
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonto2.Appearance = Appearance27
        Me.lblKimatsuShihonto2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuShihonto2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuShihonto2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonto2.JustifyFull = True
        Me.lblKimatsuShihonto2.Location = New System.Drawing.Point(544, 311)
        Me.lblKimatsuShihonto2.Name = "lblKimatsuShihonto2"
        Me.lblKimatsuShihonto2.Size = New System.Drawing.Size(152, 15)
        Me.lblKimatsuShihonto2.TabIndex = 3269
        Me.lblKimatsuShihonto2.Text = "資本金等の額"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.MisakiUp
        Me.JalnorexLine36.Location = New System.Drawing.Point(294, 261)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(241, 32)
        Me.JalnorexLine36.TabIndex = 3285
        Me.JalnorexLine36.TabStop = False
        '
        'guiEltaxTeishutsusaki
        '
        Me.guiEltaxTeishutsusaki.GridNameWidth = 189
        Me.guiEltaxTeishutsusaki.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.RIGHTDOWN
        Me.guiEltaxTeishutsusaki.GuideSize = New System.Drawing.Size(300, 336)
        Me.guiEltaxTeishutsusaki.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiEltaxTeishutsusaki.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'ZeimuJimushoGuide
        '
        Me.ZeimuJimushoGuide.GridNameWidth = 189
        Me.ZeimuJimushoGuide.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.RIGHTDOWN
        Me.ZeimuJimushoGuide.GuideSize = New System.Drawing.Size(300, 336)
        Me.ZeimuJimushoGuide.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.ZeimuJimushoGuide.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.ZeimuJimushoGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.ZeimuJimushoGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'frmHtsC06Sono2
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblToDoFuKenSerect)
        Me.Controls.Add(Me.cboToDoFuKen)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Controls.Add(Me.MainPanel)
        Me.Name = "frmHtsC06Sono2"
        Me.ReportClassName = New String() {"HtsC06Sono2Edit"}
        Me.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.Controls.SetChildIndex(Me.lblFormTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.cboToDoFuKen, 0)
        Me.Controls.SetChildIndex(Me.lblToDoFuKenSerect, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShinkokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojinFuri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadDaiFuri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadDaiName, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtHeadSeiri, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.DeductibleBusinessTaxAmountInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ChukanShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ChukanShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxBusinessTaxDeductionInput, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtKokugaiKanren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiToukiJigyoZeiChukanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProvisionalBusinessTaxDeductionAmountText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ChukanShunyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.pnlShihonkin.ResumeLayout(False)
        CType(Me.txtZenkiGaikeiKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGaikeiKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaisanShihonShihonJoyokinGassanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonShihonJoyokinGassanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKaisanShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonGassan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiChushoHojinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKimatsuShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeiriSekininshaFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKeiriName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShumoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboYokuChukan, System.ComponentModel.ISupportInitialize).EndInit()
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

    End Sub

End Class
