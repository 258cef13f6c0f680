Partial Class frmHtsB06x09
	Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart7()
		Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		'
		'lblZogenShikenKenkyuhiRateOver4No
		'
		Me.lblZogenShikenKenkyuhiRateOver4No.Text = "17"
		'
		'lblTokureiKasanRateNo
		'
		appearance1.TextHAlignAsString = "Center"
		appearance1.TextVAlignAsString = "Middle"
		Me.lblTokureiKasanRateNo.Appearance = appearance1
		Me.lblTokureiKasanRateNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblTokureiKasanRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTokureiKasanRateNo.Location = New System.Drawing.Point(252, 467)
		Me.lblTokureiKasanRateNo.Name = "lblTokureiKasanRateNo"
		Me.lblTokureiKasanRateNo.Size = New System.Drawing.Size(22, 144)
		Me.lblTokureiKasanRateNo.TabIndex = 2224
		Me.lblTokureiKasanRateNo.Text = "19"
		'
		'lblSogakuKojoKanogaku3
		'
		appearance2.TextHAlignAsString = "Center"
		appearance2.TextVAlignAsString = "Middle"
		Me.lblSogakuKojoKanogaku3.Appearance = appearance2
		Me.lblSogakuKojoKanogaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblSogakuKojoKanogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
		Me.lblSogakuKojoKanogaku3.JustifyFull = True
		Me.lblSogakuKojoKanogaku3.Location = New System.Drawing.Point(7, 824)
		Me.lblSogakuKojoKanogaku3.Name = "lblSogakuKojoKanogaku3"
		Me.lblSogakuKojoKanogaku3.Size = New System.Drawing.Size(239, 24)
		Me.lblSogakuKojoKanogaku3.TabIndex = 2341
		Me.lblSogakuKojoKanogaku3.Text = "(別表六(九)付表「26」、「29」又は「31」)"
		'
		'lblSogakuKojoKanogaku2
		'
		appearance3.TextHAlignAsString = "Center"
		appearance3.TextVAlignAsString = "Middle"
		Me.lblSogakuKojoKanogaku2.Appearance = appearance3
		Me.lblSogakuKojoKanogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblSogakuKojoKanogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSogakuKojoKanogaku2.JustifyFull = True
		Me.lblSogakuKojoKanogaku2.Location = New System.Drawing.Point(7, 805)
		Me.lblSogakuKojoKanogaku2.Name = "lblSogakuKojoKanogaku2"
		Me.lblSogakuKojoKanogaku2.Size = New System.Drawing.Size(239, 24)
		Me.lblSogakuKojoKanogaku2.TabIndex = 2159
		Me.lblSogakuKojoKanogaku2.Text = "((15)と(20)のうち少ない金額)又は"
		'
		'lblSogakuKojoKanogaku1
		'
		appearance4.TextVAlignAsString = "Middle"
		Me.lblSogakuKojoKanogaku1.Appearance = appearance4
		Me.lblSogakuKojoKanogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblSogakuKojoKanogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblSogakuKojoKanogaku1.JustifyFull = True
		Me.lblSogakuKojoKanogaku1.Location = New System.Drawing.Point(13, 786)
		Me.lblSogakuKojoKanogaku1.Name = "lblSogakuKojoKanogaku1"
		Me.lblSogakuKojoKanogaku1.Size = New System.Drawing.Size(226, 25)
		Me.lblSogakuKojoKanogaku1.TabIndex = 2158
		Me.lblSogakuKojoKanogaku1.Text = "当期税額控除可能額"
		'
		'lblZogenShikenKenkyuhiRateOver5x5
		'
		appearance5.TextHAlignAsString = "Center"
		appearance5.TextVAlignAsString = "Middle"
		Me.lblZogenShikenKenkyuhiRateOver5x5.Appearance = appearance5
		Me.lblZogenShikenKenkyuhiRateOver5x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblZogenShikenKenkyuhiRateOver5x5.Location = New System.Drawing.Point(127, 381)
		Me.lblZogenShikenKenkyuhiRateOver5x5.Name = "lblZogenShikenKenkyuhiRateOver5x5"
		Me.lblZogenShikenKenkyuhiRateOver5x5.Size = New System.Drawing.Size(35, 14)
		Me.lblZogenShikenKenkyuhiRateOver5x5.TabIndex = 2334
		Me.lblZogenShikenKenkyuhiRateOver5x5.Text = "100"
		'
		'pnlTokuteiZeigakuKojoKitei
		'
		Me.pnlTokuteiZeigakuKojoKitei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.pnlTokuteiZeigakuKojoKitei.Controls.Add(Me.lblChuiBun)
		Me.pnlTokuteiZeigakuKojoKitei.Controls.Add(Me.JalnorexLine21)
		Me.pnlTokuteiZeigakuKojoKitei.Controls.Add(Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi)
		Me.pnlTokuteiZeigakuKojoKitei.Controls.Add(Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1)
		Me.pnlTokuteiZeigakuKojoKitei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.pnlTokuteiZeigakuKojoKitei.Location = New System.Drawing.Point(0, 0)
		Me.pnlTokuteiZeigakuKojoKitei.Name = "pnlTokuteiZeigakuKojoKitei"
		Me.pnlTokuteiZeigakuKojoKitei.Size = New System.Drawing.Size(836, 67)
		Me.pnlTokuteiZeigakuKojoKitei.TabIndex = 0
		'
		'lblChuiBun
		'
		appearance6.TextVAlignAsString = "Middle"
		Me.lblChuiBun.Appearance = appearance6
		Me.lblChuiBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblChuiBun.JustifyFull = True
		Me.lblChuiBun.Location = New System.Drawing.Point(28, 14)
		Me.lblChuiBun.Name = "lblChuiBun"
		Me.lblChuiBun.Size = New System.Drawing.Size(626, 20)
		Me.lblChuiBun.TabIndex = 898
		Me.lblChuiBun.Text = "大規模法人の場合は先に別表六（七）を入力し、適用可否の判定をおこなってください。"
		'
		'JalnorexLine21
		'
		Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineHorizontalLeft
		Me.JalnorexLine21.Location = New System.Drawing.Point(0, 99)
		Me.JalnorexLine21.Name = "JalnorexLine21"
		Me.JalnorexLine21.Size = New System.Drawing.Size(835, 1)
		Me.JalnorexLine21.TabIndex = 897
		Me.JalnorexLine21.TabStop = False
		'
		'txtTokuteiZeigakuKojoKiteiTekiyoKahi
		'
		Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.Location = New System.Drawing.Point(745, 25)
		Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.Name = "txtTokuteiZeigakuKojoKiteiTekiyoKahi"
		Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.ReadOnly = True
		Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
		Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.Size = New System.Drawing.Size(40, 20)
		Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.TabIndex = 0
		Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.TabStop = False
		Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'
		'lblTokuteiZeigakuKojoKiteiTekiyoKahi1
		'
		appearance7.TextVAlignAsString = "Middle"
		Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.Appearance = appearance7
		Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.JustifyFull = True
		Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.JustifyPaddingLeft = 50
		Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.JustifyPaddingRight = 50
		Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.Location = New System.Drawing.Point(4, 35)
		Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.Name = "lblTokuteiZeigakuKojoKiteiTekiyoKahi1"
		Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.Size = New System.Drawing.Size(683, 20)
		Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.TabIndex = 0
		Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.Text = "特定税額控除規定の適用可否"
		'
		'grpKoteiGuide
		'
		Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
		Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
		appearance8.ForeColor = System.Drawing.Color.Blue
		Me.grpKoteiGuide.HeaderAppearance = appearance8
		Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
		Me.grpKoteiGuide.Name = "grpKoteiGuide"
		Me.grpKoteiGuide.Size = New System.Drawing.Size(730, 74)
		Me.grpKoteiGuide.TabIndex = 0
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
		Me.lblKoteiGuide.Size = New System.Drawing.Size(730, 74)
		Me.lblKoteiGuide.TabIndex = 0
		Me.lblKoteiGuide.TabStop = False
		Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
		'
		'chkSetsuritsuJigyonendoKbn
		'
		appearance9.FontData.Name = "ＭＳ ゴシック"
		appearance9.FontData.SizeInPoints = 9.75!
		Me.chkSetsuritsuJigyonendoKbn.Appearance = appearance9
		Me.chkSetsuritsuJigyonendoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.chkSetsuritsuJigyonendoKbn.Location = New System.Drawing.Point(16, 30)
		Me.chkSetsuritsuJigyonendoKbn.Name = "chkSetsuritsuJigyonendoKbn"
		Me.chkSetsuritsuJigyonendoKbn.Size = New System.Drawing.Size(725, 20)
		Me.chkSetsuritsuJigyonendoKbn.TabIndex = 5
		Me.chkSetsuritsuJigyonendoKbn.TabStop = False
		Me.chkSetsuritsuJigyonendoKbn.Text = "当該事業年度が設立事業年度の場合はチェックをしてください。"
		'
		'chkVentureCompanyKbn
		'
		appearance10.FontData.Name = "ＭＳ ゴシック"
		appearance10.FontData.SizeInPoints = 9.75!
		Me.chkVentureCompanyKbn.Appearance = appearance10
		Me.chkVentureCompanyKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.chkVentureCompanyKbn.Location = New System.Drawing.Point(16, 50)
		Me.chkVentureCompanyKbn.Name = "chkVentureCompanyKbn"
		Me.chkVentureCompanyKbn.Size = New System.Drawing.Size(725, 20)
		Me.chkVentureCompanyKbn.TabIndex = 6
		Me.chkVentureCompanyKbn.TabStop = False
		Me.chkVentureCompanyKbn.Text = "研究開発を行う一定のベンチャー企業の特例を受ける場合はチェックをしてください。"
		'
		'ResearchTaxCreditForm
		'
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
		Me.Controls.Add(Me.chkVentureCompanyKbn)
		Me.Controls.Add(Me.chkSetsuritsuJigyonendoKbn)
		Me.Controls.Add(Me.grpKoteiGuide)
		Me.Controls.Add(Me.pnlMain)
		Me.Controls.Add(Me.lblTitle)
		Me.Name = "frmHtsB06x09"
		Me.ReportClassName = New String() {"HtsB06x09Edit"}
		Me.Size = New System.Drawing.Size(856, 595)
		Me.Controls.SetChildIndex(Me.lblTitle, 0)
		Me.Controls.SetChildIndex(Me.pnlMain, 0)
		Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
		Me.Controls.SetChildIndex(Me.chkSetsuritsuJigyonendoKbn, 0)
		Me.Controls.SetChildIndex(Me.chkVentureCompanyKbn, 0)
		Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
		Me.pnlMain.ResumeLayout(False)
		Me.pnlLeft.ResumeLayout(False)
		CType(Me.txtZogenShikenKenkyuhiRateOver3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtZeigakuKojoRate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtZogenShikenKenkyuhiRateOver2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtZeigakuKojoRateOver10Per, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtZogenShikenKenkyuhiRate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHikakuShikenKenkyuhi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtZogenShikenKenkyuhi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtZeigakuKojoGendogaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKojoTaishoShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTokubetsuKenkyuhiIgai, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtShikenKenkyuhi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHeikinUriageKingaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtShikenKenkyuhiRate, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlRight.ResumeLayout(False)
		CType(Me.txtKenkyuhiTokiZeigakuKijungaku2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtZogenShikenKenkyuhiRateOver5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtZogenShikenKenkyuhiRateOver4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSogakuTokiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTokureiKasanRate, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSogakuChokaKoseigaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSogakuKojoKanogaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTokiHojinzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlTokuteiZeigakuKojoKitei.ResumeLayout(False)
		CType(Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpKoteiGuide.ResumeLayout(False)
		CType(Me.chkSetsuritsuJigyonendoKbn, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkVentureCompanyKbn, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
