Imports System.Runtime.InteropServices


Imports Jalnorex.Pap05.Hts

Partial Class frmHtsB06x24f1
    Inherits frmHtsTreePageBase

    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblHikakuKyoiku
        '
        Me.lblHikakuKyoiku.JustifyPaddingRight = 100
        Me.lblHikakuKyoiku.Location = New System.Drawing.Point(2, 2)
        Me.lblHikakuKyoiku.Name = "lblHikakuKyoiku"
        Me.lblHikakuKyoiku.Size = New System.Drawing.Size(816, 24)
        Me.lblHikakuKyoiku.TabIndex = 0
        Me.lblHikakuKyoiku.Text = "比較教育訓練費の額の計算"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance1
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 516)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 0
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
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'HikakuKoyoshaForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB06x24f1"
        Me.ReportClassName = New String() {"HtsB06x24f1Edit"}
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlGendoChokagakuCalc.ResumeLayout(False)
        Me.pnlGendoChokagakuCalc.PerformLayout()
        DirectCast(Me.txtTokiTokiKojoKanoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTokiZenkiKurikoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtSubtotalTokiKojoKanoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtSubtotalZenkiKurikoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKojoKanoGaku10, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGakuSoto10, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGaku10, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenkiKurikoshiGaku10, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKojoKanoGaku9, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGakuSoto9, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGaku9, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenkiKurikoshiGaku9, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKojoKanoGaku8, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGakuSoto8, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGaku8, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenkiKurikoshiGaku8, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKojoKanoGaku7, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGakuSoto7, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGaku7, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenkiKurikoshiGaku7, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKojoKanoGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGakuSoto6, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenkiKurikoshiGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKojoKanoGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGakuSoto5, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenkiKurikoshiGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKojoKanoGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGakuSoto4, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenkiKurikoshiGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKojoKanoGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGakuSoto3, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenkiKurikoshiGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTotalYokukiKurikoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTokiYokukiKurikoshiGakuSoto, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTokiYokukiKurikoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtSubtotalYokukiKurikoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKojoKanoGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGakuSoto2, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtYokukiKurikoshiGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenkiKurikoshiGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKojoKanoGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenkiKurikoshiGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMiddle.ResumeLayout(False)
        Me.pnlMiddle.PerformLayout()
        DirectCast(Me.txtTokuteiSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenJigyoNendoSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTekiyoSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTokuteiKoyoAnteiJoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenJigyoNendoKoyoAnteiJoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTekiyoKoyoAnteiJoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTekiyoKoyoshaKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtJigyoNendoTsukisuBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTokuteiKikanJigyoNendoTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTokuteiKyuyoTashaShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTokuteiKoyoshaKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtTekiyoKyuyoTashaShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop2.ResumeLayout(False)
        Me.pnlTop2.PerformLayout()
        DirectCast(Me.txtHikakuKoyoshaCalcKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKoyoshaZenJigyoTsukiBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKoyoshaZenJigyoTsukiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKoyoshaKoyoJoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKoyoshaKoyoJoseiGakuSoto, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKoyoshaShiharaiGakuSoto, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKoyoshaShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKoyoshaKokunaiKyuyoShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop1.ResumeLayout(False)
        Me.pnlTop1.PerformLayout()
        DirectCast(Me.txtKoyoshaKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKoyoshaKoyoAnteiJoseikinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKoyoshaChoseiKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKoyoshaKokunaiKyuyoShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtKoyoshaShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlBottom.PerformLayout()
        DirectCast(Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi2, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKyoikuKaiteiKyoikuKunrenhi1, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKyoikuKunrenhi, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKyoikuKaiteiKyoikuKunrenhiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKyoikuJigyoTsukisuBunshi2, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKyoikuJigyoTsukisuBunshi1, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKyoikuJigyoTsukisuBunbo2, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKyoikuJigyoTsukisuBunbo1, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKyoikuKyoikuKunrenhi2, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.txtHikakuKyoikuKyoikuKunrenhi1, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
