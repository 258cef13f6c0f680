Partial Class frmHtsB06x23
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Dim SheetToolTipDataCollection3 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB06x23))
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.TabStop = False
        '
        'dgdMeisai
        '
        Me.dgdMeisai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdMeisai.Controls.Add(Me.shtMeisai)
        Me.dgdMeisai.KeepHighlighted = False
        Me.dgdMeisai.Location = New System.Drawing.Point(2, 0)
        Me.dgdMeisai.Name = "dgdMeisai"
        Me.dgdMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdMeisai.ScrollOnThumbTrack = GrapeCity.Win.ElTabelle.ScrollOnThumbTrack.Both
        Me.dgdMeisai.ShowTabs = False
        Me.dgdMeisai.Size = New System.Drawing.Size(824, 329)
        Me.dgdMeisai.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdMeisai.TabIndex = 0
        '
        'shtMeisai
        '
        Me.shtMeisai.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtMeisai.AutoScroll = True
        Me.shtMeisai.CustomToolTipInfo = SheetToolTipDataCollection3
        Me.shtMeisai.Data = CType(resources.GetObject("shtMeisai.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtMeisai.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Type1
        Me.shtMeisai.HoldBackColor = System.Drawing.Color.Empty
        Me.shtMeisai.HoldForeColor = System.Drawing.Color.Empty
        Me.shtMeisai.Location = New System.Drawing.Point(0, 0)
        Me.shtMeisai.Name = "shtMeisai"
        Me.shtMeisai.Size = New System.Drawing.Size(824, 312)
        Me.shtMeisai.TabIndex = 0
        Me.shtMeisai.ToolTipDisplayPositionLowerRate = 0D
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.DotCHA
        Me.JalnorexLine50.Location = New System.Drawing.Point(412, 1221)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(204, 59)
        Me.JalnorexLine50.TabIndex = 188
        Me.JalnorexLine50.TabStop = False
        '
        'lblHojinTokuteiChushoKigyoshaNo
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblHojinTokuteiChushoKigyoshaNo.Appearance = Appearance39
        Me.lblHojinTokuteiChushoKigyoshaNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokuteiChushoKigyoshaNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokuteiChushoKigyoshaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokuteiChushoKigyoshaNo.Location = New System.Drawing.Point(273, 521)
        Me.lblHojinTokuteiChushoKigyoshaNo.Name = "lblHojinTokuteiChushoKigyoshaNo"
        Me.lblHojinTokuteiChushoKigyoshaNo.Size = New System.Drawing.Size(20, 32)
        Me.lblHojinTokuteiChushoKigyoshaNo.TabIndex = 1891
        Me.lblHojinTokuteiChushoKigyoshaNo.Text = "14"
        '
        'lblHojinTokiTatemonoGaku
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblHojinTokiTatemonoGaku.Appearance = Appearance40
        Me.lblHojinTokiTatemonoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiTatemonoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiTatemonoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiTatemonoGaku.JustifyFull = True
        Me.lblHojinTokiTatemonoGaku.Location = New System.Drawing.Point(28, 418)
        Me.lblHojinTokiTatemonoGaku.Name = "lblHojinTokiTatemonoGaku"
        Me.lblHojinTokiTatemonoGaku.Size = New System.Drawing.Size(244, 18)
        Me.lblHojinTokiTatemonoGaku.TabIndex = 1893
        Me.lblHojinTokiTatemonoGaku.Text = "同上のうち建物及びその附属設備に係る額"
        '
        'lblHojinTokiKojoLimit8
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblHojinTokiKojoLimit8.Appearance = Appearance41
        Me.lblHojinTokiKojoLimit8.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiKojoLimit8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiKojoLimit8.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKojoLimit8.Location = New System.Drawing.Point(28, 597)
        Me.lblHojinTokiKojoLimit8.Name = "lblHojinTokiKojoLimit8"
        Me.lblHojinTokiKojoLimit8.Size = New System.Drawing.Size(40, 24)
        Me.lblHojinTokiKojoLimit8.TabIndex = 1904
        Me.lblHojinTokiKojoLimit8.Text = "(12)×"
        '
        'guiShurui
        '
        Me.guiShurui.GuidePosition = Framework.UI.JalnorexGuide.GuidePos.Left
        Me.guiShurui.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiShurui.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShurui.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'lblKuriGokei1824
        '
        Me.lblKuriGokei1824.Location = New System.Drawing.Point(0, 0)
        Me.lblKuriGokei1824.Name = "lblKuriGokei1824"
        Me.lblKuriGokei1824.Size = New System.Drawing.Size(100, 23)
        Me.lblKuriGokei1824.TabIndex = 0
        Me.lblKuriGokei1824.Text = "(18)＋(24)"
        '
        'CorporateLossCarryoverForm
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsB06x23"
        Me.ReportClassName = New String() {"HtsB06x23Edit"}
        Me.Size = New System.Drawing.Size(850, 544)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtHojinTokiKojoLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboHojinTokiKojoLimitBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTokiTatemonoIgaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTokiTatemonoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZenkiSashihikiKijunzangaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTokuteiChushoKigyosha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZenkiSpecialKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZenkiZeiChokaKoseigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTokiZeiChokaKoseigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTokizeiKojoKanogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuki2YokukiKurikoshigakuSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTokiYokukiKurikoshigakuSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTokiShotokuHojinzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTotalYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTokiYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTokiTokiKojoKanogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiTokiZenkiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiSubTotaYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiSubTotalTokiKojoKanogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiSubTotalZenkiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuki2YokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuki2TokiKojoKanogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuki1TokiKojoKanogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuki2ZenkiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuki1ZenkiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinSpecialKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZenkiTokikurikoshiKojoKanogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZenkiKurikoshiKojoLimitgaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTokiSpecialKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTokiKijungaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTokiShutokugakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdMeisai.ResumeLayout(False)
        CType(Me.shtMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
