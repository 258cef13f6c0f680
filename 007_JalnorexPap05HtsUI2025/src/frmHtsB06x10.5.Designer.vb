Partial Class frmHtsB06x10
    Inherits frmHtsTreePageBase

    '''-----------------------------------------------------------------------------
    ''' <summary>
    ''' デザイナ サポートに必要なメソッドです。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Dim appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        txtTokiHojinzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        txtTokiHojinzeigaku.TabIndex = 1
        txtTokiHojinzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        txtTokiHojinzeigaku.Value = Nothing
        appearance51.TextVAlignAsString = "Middle"
        lblTokiHojinzeigaku1.Appearance = appearance51
        lblTokiHojinzeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTokiHojinzeigaku1.JustifyFull = True
        lblTokiHojinzeigaku1.Location = New System.Drawing.Point(10, 141)
        lblTokiHojinzeigaku1.Name = "lblTokiHojinzeigaku1"
        lblTokiHojinzeigaku1.Size = New System.Drawing.Size(226, 20)
        lblTokiHojinzeigaku1.TabIndex = 2128
        lblTokiHojinzeigaku1.Text = "調整前法人税額"
        appearance52.TextHAlignAsString = "Center"
        appearance52.TextVAlignAsString = "Middle"
        lblTokiHojinzeigaku2.Appearance = appearance52
        lblTokiHojinzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTokiHojinzeigaku2.JustifyFull = True
        lblTokiHojinzeigaku2.Location = New System.Drawing.Point(10, 164)
        lblTokiHojinzeigaku2.Name = "lblTokiHojinzeigaku2"
        lblTokiHojinzeigaku2.Size = New System.Drawing.Size(226, 20)
        lblTokiHojinzeigaku2.TabIndex = 2127
        lblTokiHojinzeigaku2.Text = "(別表一｢2｣又は別表一の二｢2｣若しくは｢13｣)"
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(21, 215)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 336)
        Me.JalnorexLine15.TabIndex = 0
        Me.JalnorexLine15.TabStop = False
        appearance53.TextHAlignAsString = "Center"
        appearance53.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenKenkyuhiZeigakuKojo.Appearance = appearance53
        Me.lblSpecialShikenKenkyuhiZeigakuKojo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSpecialShikenKenkyuhiZeigakuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenKenkyuhiZeigakuKojo.Location = New System.Drawing.Point(1, 217)
        Me.lblSpecialShikenKenkyuhiZeigakuKojo.Name = "lblSpecialShikenKenkyuhiZeigakuKojo"
        Me.lblSpecialShikenKenkyuhiZeigakuKojo.Size = New System.Drawing.Size(20, 333)
        Me.lblSpecialShikenKenkyuhiZeigakuKojo.TabIndex = 0
        Me.lblSpecialShikenKenkyuhiZeigakuKojo.Text = "当" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "基" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "準" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "算"
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(63, 317)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine7.TabIndex = 22
        Me.JalnorexLine7.TabStop = False
        appearance54.TextHAlignAsString = "Center"
        appearance54.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = appearance54
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(403, 15)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(12, 12)
        Me.lblYen2.TabIndex = 0
        Me.lblYen2.Text = "円"
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.LineWidth = 2
        Me.JalnorexLine29.Location = New System.Drawing.Point(416, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(2, 934)
        Me.JalnorexLine29.TabIndex = 0
        Me.JalnorexLine29.TabStop = False
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(275, 0)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 934)
        Me.JalnorexLine27.TabIndex = 0
        Me.JalnorexLine27.TabStop = False
        Me.JalnorexLine27.Text = "　　　　　"
        appearance55.TextHAlignAsString = "Center"
        appearance55.TextVAlignAsString = "Middle"
        Me.lblSogakuTokiKojoGakuNo.Appearance = appearance55
        Me.lblSogakuTokiKojoGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSogakuTokiKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSogakuTokiKojoGakuNo.Location = New System.Drawing.Point(253, 809)
        Me.lblSogakuTokiKojoGakuNo.Name = "lblSogakuTokiKojoGakuNo"
        Me.lblSogakuTokiKojoGakuNo.Size = New System.Drawing.Size(21, 123)
        Me.lblSogakuTokiKojoGakuNo.TabIndex = 0
        Me.lblSogakuTokiKojoGakuNo.Text = "20"
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 108)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine14.TabIndex = 0
        Me.JalnorexLine14.TabStop = False
        appearance56.TextHAlignAsString = "Center"
        appearance56.TextVAlignAsString = "Middle"
        Me.lblChushoKigyoKojoGendoGakuNo.Appearance = appearance56
        Me.lblChushoKigyoKojoGendoGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChushoKigyoKojoGendoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKigyoKojoGendoGakuNo.Location = New System.Drawing.Point(253, 3)
        Me.lblChushoKigyoKojoGendoGakuNo.Name = "lblChushoKigyoKojoGendoGakuNo"
        Me.lblChushoKigyoKojoGendoGakuNo.Size = New System.Drawing.Size(21, 104)
        Me.lblChushoKigyoKojoGendoGakuNo.TabIndex = 0
        Me.lblChushoKigyoKojoGendoGakuNo.Text = "13"
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 934)
        Me.JalnorexLine34.TabIndex = 0
        Me.JalnorexLine34.TabStop = False
        appearance57.TextHAlignAsString = "Center"
        appearance57.TextVAlignAsString = "Middle"
        Me.lblSogakuChokaKoseigakuNo.Appearance = appearance57
        Me.lblSogakuChokaKoseigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSogakuChokaKoseigakuNo.Location = New System.Drawing.Point(253, 681)
        Me.lblSogakuChokaKoseigakuNo.Name = "lblSogakuChokaKoseigakuNo"
        Me.lblSogakuChokaKoseigakuNo.Size = New System.Drawing.Size(21, 125)
        Me.lblSogakuChokaKoseigakuNo.TabIndex = 0
        Me.lblSogakuChokaKoseigakuNo.Text = "19"
        appearance58.TextHAlignAsString = "Center"
        appearance58.TextVAlignAsString = "Middle"
        Me.lblSogakuKojoKanogakuNo.Appearance = appearance58
        Me.lblSogakuKojoKanogakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSogakuKojoKanogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSogakuKojoKanogakuNo.Location = New System.Drawing.Point(253, 553)
        Me.lblSogakuKojoKanogakuNo.Name = "lblSogakuKojoKanogakuNo"
        Me.lblSogakuKojoKanogakuNo.Size = New System.Drawing.Size(21, 125)
        Me.lblSogakuKojoKanogakuNo.TabIndex = 0
        Me.lblSogakuKojoKanogakuNo.Text = "18"
        appearance59.TextHAlignAsString = "Center"
        appearance59.TextVAlignAsString = "Middle"
        Me.lblTokureiKasanRateNo.Appearance = appearance59
        Me.lblTokureiKasanRateNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKasanRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKasanRateNo.Location = New System.Drawing.Point(253, 319)
        Me.lblTokureiKasanRateNo.Name = "lblTokureiKasanRateNo"
        Me.lblTokureiKasanRateNo.Size = New System.Drawing.Size(21, 101)
        Me.lblTokureiKasanRateNo.TabIndex = 8
        Me.lblTokureiKasanRateNo.Text = "16"
        appearance60.TextHAlignAsString = "Center"
        appearance60.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRateOver5PerNo.Appearance = appearance60
        Me.lblZeigakuKojoRateOver5PerNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRateOver5PerNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateOver5PerNo.Location = New System.Drawing.Point(253, 217)
        Me.lblZeigakuKojoRateOver5PerNo.Name = "lblZeigakuKojoRateOver5PerNo"
        Me.lblZeigakuKojoRateOver5PerNo.Size = New System.Drawing.Size(21, 99)
        Me.lblZeigakuKojoRateOver5PerNo.TabIndex = 7
        Me.lblZeigakuKojoRateOver5PerNo.Text = "15"
        appearance61.TextHAlignAsString = "Center"
        appearance61.TextVAlignAsString = "Middle"
        Me.lblKenkyuhiTokiZeigakuKijungakuNo.Appearance = appearance61
        Me.lblKenkyuhiTokiZeigakuKijungakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKenkyuhiTokiZeigakuKijungakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKenkyuhiTokiZeigakuKijungakuNo.Location = New System.Drawing.Point(253, 423)
        Me.lblKenkyuhiTokiZeigakuKijungakuNo.Name = "lblKenkyuhiTokiZeigakuKijungakuNo"
        Me.lblKenkyuhiTokiZeigakuKijungakuNo.Size = New System.Drawing.Size(21, 127)
        Me.lblKenkyuhiTokiZeigakuKijungakuNo.TabIndex = 6
        Me.lblKenkyuhiTokiZeigakuKijungakuNo.Text = "17"
        appearance62.TextHAlignAsString = "Center"
        appearance62.TextVAlignAsString = "Middle"
        Me.lblTokiHojinzeigakuNo.Appearance = appearance62
        Me.lblTokiHojinzeigakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiHojinzeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeigakuNo.Location = New System.Drawing.Point(253, 110)
        Me.lblTokiHojinzeigakuNo.Name = "lblTokiHojinzeigakuNo"
        Me.lblTokiHojinzeigakuNo.Size = New System.Drawing.Size(21, 104)
        Me.lblTokiHojinzeigakuNo.TabIndex = 0
        Me.lblTokiHojinzeigakuNo.Text = "14"
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine31.Location = New System.Drawing.Point(1, 421)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(416, 1)
        Me.JalnorexLine31.TabIndex = 2157
        Me.JalnorexLine31.TabStop = False
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance64.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = appearance64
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
        appearance63.FontData.Name = "ＭＳ ゴシック"
        appearance63.FontData.SizeInPoints = 9.75!
        Me.chkSetsuritsuJigyonendoKbn.Appearance = appearance63
        Me.chkSetsuritsuJigyonendoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkSetsuritsuJigyonendoKbn.Location = New System.Drawing.Point(16, 30)
        Me.chkSetsuritsuJigyonendoKbn.Name = "chkSetsuritsuJigyonendoKbn"
        Me.chkSetsuritsuJigyonendoKbn.Size = New System.Drawing.Size(434, 20)
        Me.chkSetsuritsuJigyonendoKbn.TabIndex = 4
        Me.chkSetsuritsuJigyonendoKbn.TabStop = False
        Me.chkSetsuritsuJigyonendoKbn.Text = "当該事業年度が設立事業年度の場合はチェックをしてください。"
        '
        'frmHtsB06x10
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.chkSetsuritsuJigyonendoKbn)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB06x10"
        Me.ReportClassName = New String() {"HtsB06x10Edit"}
        Me.Size = New System.Drawing.Size(856, 595)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.chkSetsuritsuJigyonendoKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlLeft.ResumeLayout(False)
        CType(Me.txtZeigakuKojoRateOver10Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeikinUriageKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShikenKenkyuhiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuKojoRateResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuKojoRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZogenShikenKenkyuhiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZogenShikenKenkyuhi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikakuShikenKenkyuhi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoTokubetsuShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokubetsuKenkyuhiIgai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShikenKenkyuhi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        CType(Me.txtChushoKigyoKojoGendoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSogakuTokiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSogakuChokaKoseigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSogakuKojoKanogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKenkyuhiTokiZeigakuKijungaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiKasanRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiHojinzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.chkSetsuritsuJigyonendoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
