Partial Public Class frmHtsB14x09
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()

        Dim Appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblRuisekiEkikinSanyuGau1_2
        '
        Me.lblRuisekiEkikinSanyuGau1_2.TabIndex = 2194
        Me.lblRuisekiEkikinSanyuGau1_2.Text = "(5)－(6)"
        '
        'lblRuisekiEkikinSanyuGau1_3
        '
        Appearance209.TextHAlignAsString = "Center"
        Appearance209.TextVAlignAsString = "Middle"
        Me.lblRuisekiEkikinSanyuGau1_3.Appearance = Appearance209
        Me.lblRuisekiEkikinSanyuGau1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRuisekiEkikinSanyuGau1_3.Location = New System.Drawing.Point(456, 188)
        Me.lblRuisekiEkikinSanyuGau1_3.Name = "lblRuisekiEkikinSanyuGau1_3"
        Me.lblRuisekiEkikinSanyuGau1_3.Size = New System.Drawing.Size(144, 14)
        Me.lblRuisekiEkikinSanyuGau1_3.TabIndex = 2193
        Me.lblRuisekiEkikinSanyuGau1_3.Text = "(マイナスの場合は０)"
        '
        'lblRuisekiEkikinSanyuGau1_1
        '
        Appearance210.TextHAlignAsString = "Center"
        Appearance210.TextVAlignAsString = "Middle"
        Me.lblRuisekiEkikinSanyuGau1_1.Appearance = Appearance210
        Me.lblRuisekiEkikinSanyuGau1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRuisekiEkikinSanyuGau1_1.JustifyFull = True
        Me.lblRuisekiEkikinSanyuGau1_1.Location = New System.Drawing.Point(428, 150)
        Me.lblRuisekiEkikinSanyuGau1_1.Name = "lblRuisekiEkikinSanyuGau1_1"
        Me.lblRuisekiEkikinSanyuGau1_1.Size = New System.Drawing.Size(198, 21)
        Me.lblRuisekiEkikinSanyuGau1_1.TabIndex = 2189
        Me.lblRuisekiEkikinSanyuGau1_1.Text = "累積所得金額の益金算入額"
        '
        'lblRuisekiSonkinSanyuGau1_1
        '
        Appearance211.TextHAlignAsString = "Center"
        Appearance211.TextVAlignAsString = "Middle"
        Me.lblRuisekiSonkinSanyuGau1_1.Appearance = Appearance211
        Me.lblRuisekiSonkinSanyuGau1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRuisekiSonkinSanyuGau1_1.JustifyFull = True
        Me.lblRuisekiSonkinSanyuGau1_1.Location = New System.Drawing.Point(428, 204)
        Me.lblRuisekiSonkinSanyuGau1_1.Name = "lblRuisekiSonkinSanyuGau1_1"
        Me.lblRuisekiSonkinSanyuGau1_1.Size = New System.Drawing.Size(198, 21)
        Me.lblRuisekiSonkinSanyuGau1_1.TabIndex = 2190
        Me.lblRuisekiSonkinSanyuGau1_1.Text = "累積欠損金額の損金算入額"
        '
        'LabelItemNumber35
        '
        Appearance214.TextHAlignAsString = "Center"
        Appearance214.TextVAlignAsString = "Middle"
        Me.LabelItemNumber35.Appearance = Appearance214
        Me.LabelItemNumber35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelItemNumber35.Location = New System.Drawing.Point(638, 996)
        Me.LabelItemNumber35.Name = "lblNo35"
        Me.LabelItemNumber35.Size = New System.Drawing.Size(22, 60)
        Me.LabelItemNumber35.TabIndex = 2306
        Me.LabelItemNumber35.Text = "35"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 1370)
        Me.JalnorexLine34.TabIndex = 516
        Me.JalnorexLine34.TabStop = False
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance213.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance213
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(730, 74)
        Me.grpKoteiGuide.TabIndex = 978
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
        Me.lblKoteiGuide.TabIndex = 128
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'AssetBalanceForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB14x09"
        Me.ReportClassName = New String() {"HtsB14x09Edit"}
        Me.Size = New System.Drawing.Size(856, 595)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlRight.ResumeLayout(False)
        Me.pnlUriageMeisai.ResumeLayout(False)
        CType(Me.txtToshoZaisanzangaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJisshiJigyoShunyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMeisai3.ResumeLayout(False)
        CType(Me.txtGyoyoMisaiCalcShisanMisaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBokaShisanGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMisaiCalcBokaShisanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMisaiCalcShutokuMisaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGyoyoMisaiCalcKimatsuShutokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMisaiCalcShutokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGyoyoMisaiCalcTokiEkikinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGyoyoMisaiCalcTokiShisanShutokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRuisekiSonkinSanyuGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFusaiChoboKagaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShisanChoboKagaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRuisekiEkikinSanyuGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkiFusannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiEkikinFusannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuZaisanzangaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEkikiFusannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKasanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiJisshiJigyoShunyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiMokutekiShishutsuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkiFusannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiYoninGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiShishutsuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZaisanzangaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBokaJunshisanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToshoTyoseiZaisanzangaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRuisekiEkikinSanyuGau2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRuisekiSonkinSanyuGau2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJikaHyokasonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnValuationGainAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShushiChokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuZaisanZanGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBokaShisanGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFusaiChoboKagaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShisanChoboKagaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRuisekiSonkinSanyuGau1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRuisekiEkikinSanyuGau1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFusaiChoboKagaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuZaisanZanGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShisanChoboKagaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBokaShisanGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
