Partial Class frmHtsB06x24
    Inherits frmHtsTreePageBase


    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaRate1
        '
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.Location = New System.Drawing.Point(34, 753)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaRate1"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.Size = New System.Drawing.Size(212, 20)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.TabIndex = 2143
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate1.Text = "継続雇用者給与等支給増加割合"
        '
        'txtKeizokuKoyoshaKyuyoShikyuZokaRate
        '
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Location = New System.Drawing.Point(277, 778)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 327680})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147155968})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Name = "txtKeizokuKoyoshaKyuyoShikyuZokaRate"
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.ReadOnly = True
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Size = New System.Drawing.Size(126, 20)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.TabIndex = 14
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.Value = Nothing
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaRate4
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate4.Appearance = Appearance8
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate4.Location = New System.Drawing.Point(34, 807)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate4.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaRate4"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate4.Size = New System.Drawing.Size(212, 15)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate4.TabIndex = 2147
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate4.Text = "((12)＝０の場合は０)"
        '
        'SalaryAllowanceForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB06x24"
        Me.ReportClassName = New String() {"HtsB06x24Edit"}
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlMiddleRight.ResumeLayout(False)
        Me.pnlMiddleRight.PerformLayout()
        CType(Me.txtZenkiChoseimaeHojinZeigakuChokaKoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKurikoshiZeigakukojoKanoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKurikoshiZeigakuKojoGendoChokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiSashihikiTokiZeigakuKijyunZangaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiTokiKurikoshiZeigakuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai3TekiyoKyoikuKunrenhiZokaRateOver2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai3TekiyoZeigakuKojoGendoGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai3KuruminEruboshiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai3TekiyoKeizokuKyuyoZokaRateOver2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai2TekiyoZeigakuKojoGendoGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai2KuruminEruboshiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai2TekiyoKyoikuKunrenhiZokaRateOver2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai2TekiyoKeizokuKyuyoZokaRateOver2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai1TekiyoZeigakuKojoGendoGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai1KuruminEruboshiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai1TekiyoKyoikuKunrenhiZokaRateOver2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDai1TekiyoKeizokuKyuyoZokaRateOver2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai3KuruminEruboshiRateGaitoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai2KuruminEruboshiRateGaitoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai1KuruminEruboshiRateGaitoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiZeigakuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeugakuChoseimaeHojinzeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinSpecialKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeiChokaKoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTokizeiKojoKanogakuResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTokiKijungaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoshaKyuyoShikyuZokaKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTaishoKyuyoZokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoshaKyuyoShikyuZokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMiddle.ResumeLayout(False)
        Me.pnlTopRight.ResumeLayout(False)
        CType(Me.chkMultiStakeHolderKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoKahiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlTopLeft.ResumeLayout(False)
        Me.pnlTopLeft.PerformLayout()
        CType(Me.txtKimatsujugyoinSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonkinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMiddleLeft.ResumeLayout(False)
        Me.pnlMiddleLeft.PerformLayout()
        CType(Me.txtKoyoshaKyuyoHiKyoikuKunrenhiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoshaKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyoikuKunrenhiZokaRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyoikuKunrenhiZokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikakuKyoikuKunrenhiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyoikuKunrenhiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoshaKyuyoShikyuZokaRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShikyuZokaKoyoshaKyuyoZokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiHikakuKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikakuKoyoShaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
