Partial Public Class frmHtsB06x06f
    Inherits Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine88.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeB
        Me.JalnorexLine88.Location = New System.Drawing.Point(255, 0)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(1, 59)
        Me.JalnorexLine88.TabIndex = 0
        Me.JalnorexLine88.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TypeA
        Me.JalnorexLine17.Location = New System.Drawing.Point(546, 38)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(276, 1)
        Me.JalnorexLine17.TabIndex = 0
        Me.JalnorexLine17.TabStop = False
        '
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblGaitoGo)
        Me.pnlHeader.Controls.Add(Me.lblZenkiKurikoshiChokaKoseigaku2)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine17)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine88)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine15)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine90)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine89)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine4)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine87)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine1)
        Me.pnlHeader.Controls.Add(Me.lblZenkiKurikoshiJigyonendo)
        Me.pnlHeader.Controls.Add(Me.lblZenkiKurikoshiTokiKojoKanogaku2)
        Me.pnlHeader.Controls.Add(Me.lblZenkiKurikoshiChokaKoseigaku1)
        Me.pnlHeader.Controls.Add(Me.lblZenkiKurikoshiChokaKoseigaku3)
        Me.pnlHeader.Controls.Add(Me.lblZenkiKurikoshiTokiKojoKanogaku1)
        Me.pnlHeader.Location = New System.Drawing.Point(4, 32)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(824, 58)
        Me.pnlHeader.TabIndex = 0
        '
        'lblGaitoGo
        '
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblGaitoGo.Appearance = Appearance85
        Me.lblGaitoGo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGaitoGo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaitoGo.JustifyFull = True
        Me.lblGaitoGo.JustifyPaddingLeft = 10
        Me.lblGaitoGo.JustifyPaddingRight = 10
        Me.lblGaitoGo.Location = New System.Drawing.Point(4, 4)
        Me.lblGaitoGo.Name = "lblGaitoGo"
        Me.lblGaitoGo.Size = New System.Drawing.Size(248, 53)
        Me.lblGaitoGo.TabIndex = 2
        Me.lblGaitoGo.Text = "適用を受ける各特別控除制度"
        '
        'lblZenkiKurikoshiChokaKoseigaku2
        '
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiChokaKoseigaku2.Appearance = Appearance86
        Me.lblZenkiKurikoshiChokaKoseigaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiKurikoshiChokaKoseigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiChokaKoseigaku2.JustifyFull = True
        Me.lblZenkiKurikoshiChokaKoseigaku2.JustifyPaddingLeft = 10
        Me.lblZenkiKurikoshiChokaKoseigaku2.JustifyPaddingRight = 10
        Me.lblZenkiKurikoshiChokaKoseigaku2.Location = New System.Drawing.Point(689, 20)
        Me.lblZenkiKurikoshiChokaKoseigaku2.Name = "lblZenkiKurikoshiChokaKoseigaku2"
        Me.lblZenkiKurikoshiChokaKoseigaku2.Size = New System.Drawing.Size(132, 18)
        Me.lblZenkiKurikoshiChokaKoseigaku2.TabIndex = 1
        Me.lblZenkiKurikoshiChokaKoseigaku2.Text = "超過構成額"
        '
        'IndustrialCompetitivenessDeductionForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlMeisai)
        Me.Name = "frmHtsB06x06f"
        Me.ReportClassName = New String() {"HtsB06x06fEdit"}
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.pnlMeisai, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlMeisai.ResumeLayout(False)
        Me.pnlFukkoSangyoKikaiShutoku.ResumeLayout(False)
        CType(Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSangyoKyosoryokuTokutei.ResumeLayout(False)
        CType(Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSangyoKyosoryokuHandotai.ResumeLayout(False)
        CType(Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKyuyoUpSpecialKojogaku.ResumeLayout(False)
        CType(Me.txtKyuyoChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoKanogaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoKanogaku9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoKanogaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoKanogaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoKanogaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoKanogaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoKanogaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoKanogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoChokaKoseigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoKanogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalaryIncreaseDeductibleAmount1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoTo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoJigyonendoFrom1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaiShutokuChokaKoseigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaiShutokuTokiKojoKanogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuChokaKoseigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuTokiKojoKanogaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuChokaKoseigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuTokiKojoKanogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuChokaKoseigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuTokiKojoKanogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuChokaKoseigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuTokiKojoKanogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaiShutokuJigyonendoTo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaiShutokuJigyonendoFrom2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaiShutokuJigyonendoTo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaiShutokuJigyonendoFrom1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaiShutokuTokiKojoKanogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaiShutokuChokaKoseigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
