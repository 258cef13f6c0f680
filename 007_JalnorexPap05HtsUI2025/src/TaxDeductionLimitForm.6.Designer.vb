Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsB06x12
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim KoteiGuide As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance264 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance278 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim shortcutList1 As String() = New String(1) {}
        Dim keyActionList1 As GrapeCity.Win.Input.KeyActions() = New GrapeCity.Win.Input.KeyActions(1) {}
        Me.pnlTokuteiZeigakuKojoKitei.Controls.Add(Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1)
        Me.pnlTokuteiZeigakuKojoKitei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlTokuteiZeigakuKojoKitei.Location = New System.Drawing.Point(0, 0)
        Me.pnlTokuteiZeigakuKojoKitei.Name = "pnlTokuteiZeigakuKojoKitei"
        Me.pnlTokuteiZeigakuKojoKitei.Size = New System.Drawing.Size(836, 100)
        Me.pnlTokuteiZeigakuKojoKitei.TabIndex = 0
        '
        'lblChuiBun
        '
        appearance264.TextVAlignAsString = "Middle"
        Me.lblChuiBun.Appearance = appearance264
        Me.lblChuiBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChuiBun.JustifyFull = True
        Me.lblChuiBun.Location = New System.Drawing.Point(28, 11)
        Me.lblChuiBun.Name = "lblChuiBun"
        Me.lblChuiBun.Size = New System.Drawing.Size(626, 20)
        Me.lblChuiBun.TabIndex = 901
        Me.lblChuiBun.Text = "大規模法人の場合は先に別表六（七）を入力し、適用可否の判定をおこなってください。"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine6.Location = New System.Drawing.Point(697, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 100)
        Me.JalnorexLine6.TabIndex = 900
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(834, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(2, 100)
        Me.JalnorexLine5.TabIndex = 899
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 100)
        Me.JalnorexLine4.TabIndex = 898
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 65)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(835, 1)
        Me.JalnorexLine3.TabIndex = 897
        Me.JalnorexLine3.TabStop = False
        '
        'txtTokuteiZeigakuKojoKiteiTekiyoKahi
        '
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.Location = New System.Drawing.Point(748, 25)
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.Name = "txtTokuteiZeigakuKojoKiteiTekiyoKahi"
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.ReadOnly = True
        shortcutList1(0) = "Enter"
        shortcutList1(1) = "Shift+Enter"
        keyActionList1(0) = GrapeCity.Win.Input.KeyActions.NextControl
        keyActionList1(1) = GrapeCity.Win.Input.KeyActions.PreviousControl
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(shortcutList1, keyActionList1)
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.Size = New System.Drawing.Size(40, 20)
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.TabIndex = 0
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.TabStop = False
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblTokuteiZeigakuKojoKiteiTekiyoKahi1
        '
        appearance278.TextVAlignAsString = "Middle"
        Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.Appearance = appearance278
        Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.JustifyFull = True
        Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.JustifyPaddingLeft = 50
        Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.JustifyPaddingRight = 50
        Me.lblTokuteiZeigakuKojoKiteiTekiyoKahi1.Location = New System.Drawing.Point(2, 34)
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
        KoteiGuide.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = KoteiGuide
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
        'TaxDeductionLimitForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB06x12"
        Me.ReportClassName = New String() {"HtsB06x12Edit"}
        Me.Size = New System.Drawing.Size(856, 595)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMiddle.ResumeLayout(False)
        Me.pnlMiddle.PerformLayout()
        Me.dgdMeisai2.ResumeLayout(False)
        CType(Me.shtMeisai2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialShikenKenkyuhiGakuTotal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialShikenKenkyuhiGakuDai2GoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialShikenKenkyuhiGakuDai1GoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLeft.ResumeLayout(False)
        CType(Me.txtKojoRateSpecialShikenKenkyuhiGaku25Per, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialKenkyuGakuGendoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoRateSpecialShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSpecialShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialKenkyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        CType(Me.txtTokiHojinzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeiGakuSpecialKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialHojinzeiChokaKoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialTokiKojoKanoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialTokiZeigakuKijunGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTokuteiZeigakuKojoKitei.ResumeLayout(False)
        CType(Me.txtTokuteiZeigakuKojoKiteiTekiyoKahi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
