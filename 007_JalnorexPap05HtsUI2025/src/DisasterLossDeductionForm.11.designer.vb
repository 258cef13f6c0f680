Partial Public Class frmHtsB07x01
    Inherits Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.JalnorexLine23.TabStop = False
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblShotokuKojoGendoGaku1.Appearance = Appearance60
        Me.lblShotokuKojoGendoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojoGendoGaku1.JustifyFull = True
        Me.lblShotokuKojoGendoGaku1.Location = New System.Drawing.Point(416, 6)
        Me.lblShotokuKojoGendoGaku1.Name = "lblShotokuKojoGendoGaku1"
        Me.lblShotokuKojoGendoGaku1.Size = New System.Drawing.Size(208, 16)
        Me.lblShotokuKojoGendoGaku1.TabIndex = 170
        Me.lblShotokuKojoGendoGaku1.Text = "損金算入限度額"
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblShotokuKojoGendoGakuNo.Appearance = Appearance75
        Me.lblShotokuKojoGendoGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKojoGendoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojoGendoGakuNo.Location = New System.Drawing.Point(632, 18)
        Me.lblShotokuKojoGendoGakuNo.Name = "lblShotokuKojoGendoGakuNo"
        Me.lblShotokuKojoGendoGakuNo.Size = New System.Drawing.Size(18, 24)
        Me.lblShotokuKojoGendoGakuNo.TabIndex = 171
        Me.lblShotokuKojoGendoGakuNo.Text = "2"
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblHasseiKakudaiBoshiNo.Appearance = Appearance61
        Me.lblHasseiKakudaiBoshiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHasseiKakudaiBoshiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHasseiKakudaiBoshiNo.Location = New System.Drawing.Point(305, 982)
        Me.lblHasseiKakudaiBoshiNo.Name = "lblHasseiKakudaiBoshiNo"
        Me.lblHasseiKakudaiBoshiNo.Size = New System.Drawing.Size(18, 24)
        Me.lblHasseiKakudaiBoshiNo.TabIndex = 1470
        Me.lblHasseiKakudaiBoshiNo.Text = "9"
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.VertLeft
        Me.JalnorexLine56.Location = New System.Drawing.Point(321, 1173)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(168, 40)
        Me.JalnorexLine56.TabIndex = 1477
        Me.JalnorexLine56.TabStop = False
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.VertLeft
        Me.JalnorexLine57.Location = New System.Drawing.Point(321, 1213)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(168, 40)
        Me.JalnorexLine57.TabIndex = 1478
        Me.JalnorexLine57.TabStop = False
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.VertLeft
        Me.JalnorexLine58.Location = New System.Drawing.Point(489, 1173)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(168, 40)
        Me.JalnorexLine58.TabIndex = 1479
        Me.JalnorexLine58.TabStop = False
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.VertLeft
        Me.JalnorexLine59.Location = New System.Drawing.Point(489, 1213)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(168, 40)
        Me.JalnorexLine59.TabIndex = 1480
        Me.JalnorexLine59.TabStop = False
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblKampuSaigaiSonshitsuNo.Appearance = Appearance62
        Me.lblKampuSaigaiSonshitsuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKampuSaigaiSonshitsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuSaigaiSonshitsuNo.Location = New System.Drawing.Point(305, 1142)
        Me.lblKampuSaigaiSonshitsuNo.Name = "lblKampuSaigaiSonshitsuNo"
        Me.lblKampuSaigaiSonshitsuNo.Size = New System.Drawing.Size(18, 24)
        Me.lblKampuSaigaiSonshitsuNo.TabIndex = 1491
        Me.lblKampuSaigaiSonshitsuNo.Text = "13"
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblChukanSaigaiSonshitsuKurimodoshiNo.Appearance = Appearance63
        Me.lblChukanSaigaiSonshitsuKurimodoshiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChukanSaigaiSonshitsuKurimodoshiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanSaigaiSonshitsuKurimodoshiNo.Location = New System.Drawing.Point(305, 1182)
        Me.lblChukanSaigaiSonshitsuKurimodoshiNo.Name = "lblChukanSaigaiSonshitsuKurimodoshiNo"
        Me.lblChukanSaigaiSonshitsuKurimodoshiNo.Size = New System.Drawing.Size(18, 24)
        Me.lblChukanSaigaiSonshitsuKurimodoshiNo.TabIndex = 1492
        Me.lblChukanSaigaiSonshitsuKurimodoshiNo.Text = "14"
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblKurimodoshiSaigaiSonshitsuNo.Appearance = Appearance64
        Me.lblKurimodoshiSaigaiSonshitsuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKurimodoshiSaigaiSonshitsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurimodoshiSaigaiSonshitsuNo.Location = New System.Drawing.Point(305, 1222)
        Me.lblKurimodoshiSaigaiSonshitsuNo.Name = "lblKurimodoshiSaigaiSonshitsuNo"
        Me.lblKurimodoshiSaigaiSonshitsuNo.Size = New System.Drawing.Size(18, 24)
        Me.lblKurimodoshiSaigaiSonshitsuNo.TabIndex = 1493
        Me.lblKurimodoshiSaigaiSonshitsuNo.Text = "15"
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance68.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance68
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 503)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(736, 74)
        Me.gpbKoteiGuide.TabIndex = 2
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(736, 74)
        Me.lblKoteiGuide.TabIndex = 1000
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        Me.gpbKessonkinSonkinSannyuKbn.Controls.Add(Me.optKessonkinSonkinSannyuKbn3)
        Me.gpbKessonkinSonkinSannyuKbn.Controls.Add(Me.optKessonkinSonkinSannyuKbn2)
        Me.gpbKessonkinSonkinSannyuKbn.Controls.Add(Me.optKessonkinSonkinSannyuKbn1)
        Me.gpbKessonkinSonkinSannyuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessonkinSonkinSannyuKbn.HeaderAppearance = Appearance5
        Me.gpbKessonkinSonkinSannyuKbn.Location = New System.Drawing.Point(8, 32)
        Me.gpbKessonkinSonkinSannyuKbn.Name = "gpbKessonkinSonkinSannyuKbn"
        Me.gpbKessonkinSonkinSannyuKbn.Size = New System.Drawing.Size(839, 80)
        Me.gpbKessonkinSonkinSannyuKbn.TabIndex = 0
        Me.gpbKessonkinSonkinSannyuKbn.Text = "作成帳表の選択"
        Me.optKessonkinSonkinSannyuKbn3.Location = New System.Drawing.Point(16, 56)
        Me.optKessonkinSonkinSannyuKbn3.Name = "optKessonkinSonkinSannyuKbn3"
        Me.optKessonkinSonkinSannyuKbn3.Size = New System.Drawing.Size(276, 18)
        Me.optKessonkinSonkinSannyuKbn3.TabIndex = 2
        Me.optKessonkinSonkinSannyuKbn3.Text = "別表7(4)、第6号様式別表11を作成する"
        Me.optKessonkinSonkinSannyuKbn2.Location = New System.Drawing.Point(16, 36)
        Me.optKessonkinSonkinSannyuKbn2.Name = "optKessonkinSonkinSannyuKbn2"
        Me.optKessonkinSonkinSannyuKbn2.Size = New System.Drawing.Size(812, 18)
        Me.optKessonkinSonkinSannyuKbn2.TabIndex = 1
        Me.optKessonkinSonkinSannyuKbn2.Text = "別表7(3)、第6号様式別表10（※）を作成する　※e-PAPでは第6号様式別表10の作成に対応していません。別途作成してください。"
        Me.optKessonkinSonkinSannyuKbn1.Location = New System.Drawing.Point(16, 16)
        Me.optKessonkinSonkinSannyuKbn1.Name = "optKessonkinSonkinSannyuKbn1"
        Me.optKessonkinSonkinSannyuKbn1.Size = New System.Drawing.Size(104, 18)
        Me.optKessonkinSonkinSannyuKbn1.TabIndex = 0
        Me.optKessonkinSonkinSannyuKbn1.Text = "作成しない"
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.gpbKessonkinSonkinSannyuKbn)
        Me.Controls.Add(Me.pnlKesson)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB07x01"
        Me.ReportClassName = New String() {"HtsB07x01Edit"}
        Me.Size = New System.Drawing.Size(850, 578)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlKesson, 0)
        Me.Controls.SetChildIndex(Me.gpbKessonkinSonkinSannyuKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlKesson.ResumeLayout(False)
        Me.pnlKesson.PerformLayout()
        CType(Me.txtTokiSaigaiKojoMisumiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiAoiroKojoMisumiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurimodoshiSaigaiSonshitsuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChukanSaigaiSonshitsuKurimodoshiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuSaigaiSonshitsuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuSaigaiSonshitsuTanaoroshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuSaigaiSonshitsuKoteiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShotokuKojoGendoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasseiKakudaiBoshiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasseiKakudaiBoshiKoteiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaifukuKoteiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMesshitsuKoteiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasseiKakudaiBoshiTanaoroshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaifukuTanaoroshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMesshitsuTanaoroshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurikoshiKojoSonshitsuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSaigaiKurimodoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiAoiroKurimodoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSaigaiYokukiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiKoteiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHokenTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaigaiSonshitsuSoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaigaiSonshitsuSubTotalKoteiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaifukuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMesshitsuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKessonTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiTanaoroshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHokenTanaoroshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHokenKoteiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiSoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiAoiroYokukiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKojoGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMisumiKessonGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdGenkaShokyaku.ResumeLayout(False)
        CType(Me.shtSonkinSannyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMaeShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKojoGendoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.gpbKessonkinSonkinSannyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessonkinSonkinSannyuKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
