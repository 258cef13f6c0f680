Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB06x02
    Inherits frmHtsTreePageBase

    Friend WithEvents txtUnionLossExcessSonkinSannyugaku As JalnorexNumericEditor
    Friend WithEvents lblUnionLossExcessSonkinSannyugaku2 As JalnorexLabel
    Friend WithEvents lblNo20 As JalnorexLabel
    Friend WithEvents lblHojinzeiKojoGendogaku4 As JalnorexLabel
    Friend WithEvents gpbKoteiGuide As JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As JalnorexTransparentLabel
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As JalnorexLabel
    Friend WithEvents txtSenpakuSonkinSannyugaku As JalnorexNumericEditor
    Friend WithEvents txtSenpakuEkikinSannyugaku As JalnorexNumericEditor
    Friend WithEvents txtHojinToshoShinkokuKojoGaku As JalnorexNumericEditor
    Friend WithEvents txtChihoKojoGaku As JalnorexNumericEditor
    Friend WithEvents txtChihoToshoShinkokuKojoGaku As JalnorexNumericEditor
    Friend WithEvents txtKojoGendoCalcChoseiForeignHiKazeiShotoku As JalnorexNumericEditor
    Friend WithEvents txtKojoForeignHojinZeiForeign As JalnorexNumericEditor
    Friend WithEvents txtKojoGendoCalcChoseiForeignShotokuTotal As JalnorexNumericEditor
    Friend WithEvents txtKojoGendoCalcChoseiForeignGensenShotoku As JalnorexNumericEditor
    Friend WithEvents txtKojoGendoCalcChoseiForeignJigyoshoShotoku As JalnorexNumericEditor
    Friend WithEvents txtTokiHojinzeigaku As JalnorexNumericEditor
    Friend WithEvents dgdGenzan As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtGensan As JalnorexSheetEx
    Friend WithEvents dgdKasan As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtKasan As JalnorexSheetEx
    Friend WithEvents txtChihoSashihikiKojoForeignHojinZei As JalnorexNumericEditor
    Friend WithEvents txtChihoHojinzeiKojoGendogaku As JalnorexNumericEditor
    Friend WithEvents txtTokiKojoKingaku As JalnorexNumericEditor
    Friend WithEvents txtHo69jyo3KoKojoKingaku As JalnorexNumericEditor
    Friend WithEvents txtHo69jyo2KoKojoKingaku As JalnorexNumericEditor
    Friend WithEvents txtHo69jyo1KoKojoKingaku As JalnorexNumericEditor
    Friend WithEvents txtChihoTokiKojoForeignHojinZei As JalnorexNumericEditor
    Friend WithEvents txtChihoForeignZeiKojogaku As JalnorexNumericEditor
    Friend WithEvents txtChihoChihoHojinzeiKojoGendogaku As JalnorexNumericEditor
    Friend WithEvents txtChihoChihoHojinZei As JalnorexNumericEditor
    Friend WithEvents LocalTaxableCorpTaxEditor As JalnorexNumericEditor
    Friend WithEvents txtHojinzeiKojoGendogaku As JalnorexNumericEditor
    Friend WithEvents txtKojoGendoCalcHikakuForeignShotoku As JalnorexNumericEditor
    Friend WithEvents txtKojoGendoCalcShotokuGendogaku As JalnorexNumericEditor
    Friend WithEvents txtKojoGendoCalcChoseiForeignSashihikiShotoku As JalnorexNumericEditor
    Friend WithEvents txtTokiShotoku As JalnorexNumericEditor
    Friend WithEvents txtUnionLossSonkinFusannyugaku As JalnorexNumericEditor
    Friend WithEvents txtKessonKinTokiKojogaku As JalnorexNumericEditor
    Friend WithEvents txtShotokuKingaku As JalnorexNumericEditor
    Friend WithEvents txtHikazeiShotoku As JalnorexNumericEditor
    Friend WithEvents txtForeignShotoku As JalnorexNumericEditor
    Friend WithEvents txtGenzanSubHikazeiShotoku As JalnorexNumericEditor
    Friend WithEvents txtGenzanSubForeignShotoku As JalnorexNumericEditor
    Friend WithEvents txtKashidaoreKuriireForeign As JalnorexNumericEditor
    Friend WithEvents txtKashidaoreKuriireHikazei As JalnorexNumericEditor
    Friend WithEvents txtKasanSubHikazeiShotoku As JalnorexNumericEditor
    Friend WithEvents txtKasanSubForeignShotoku As JalnorexNumericEditor
    Friend WithEvents txtKashidaoreModoshiireForeign As JalnorexNumericEditor
    Friend WithEvents txtKashidaoreModoshiireHikazei As JalnorexNumericEditor
    Friend WithEvents txtKousaihiSonkinFusannyuForeign As JalnorexNumericEditor
    Friend WithEvents txtKousaihiSonkinFusannyuHikazei As JalnorexNumericEditor
    Friend WithEvents txtForeignTokiRiekiForeign As JalnorexNumericEditor
    Friend WithEvents txtForeignTokiRiekiHikazei As JalnorexNumericEditor
    Friend WithEvents txtTokiKojoForeignHojinZei As JalnorexNumericEditor

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim LookAndFeel91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtUnionLossExcessSonkinSannyugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUnionLossExcessSonkinSannyugaku.Size = New System.Drawing.Size(124, 21)
        Me.txtUnionLossExcessSonkinSannyugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUnionLossExcessSonkinSannyugaku.TabIndex = 4
        Me.txtUnionLossExcessSonkinSannyugaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtUnionLossExcessSonkinSannyugaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtUnionLossExcessSonkinSannyugaku.Value = Nothing
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Bottom"
        Me.lblUnionLossExcessSonkinSannyugaku2.Appearance = Appearance21
        Me.lblUnionLossExcessSonkinSannyugaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnionLossExcessSonkinSannyugaku2.JustifyFull = True
        Me.lblUnionLossExcessSonkinSannyugaku2.JustifyPaddingLeft = 1
        Me.lblUnionLossExcessSonkinSannyugaku2.Location = New System.Drawing.Point(44, 387)
        Me.lblUnionLossExcessSonkinSannyugaku2.Name = "lblUnionLossExcessSonkinSannyugaku2"
        Me.lblUnionLossExcessSonkinSannyugaku2.Size = New System.Drawing.Size(163, 16)
        Me.lblUnionLossExcessSonkinSannyugaku2.TabIndex = 838
        Me.lblUnionLossExcessSonkinSannyugaku2.Text = "の損金算入額"
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblNo20.Appearance = Appearance25
        Me.lblNo20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo20.Location = New System.Drawing.Point(209, 1094)
        Me.lblNo20.Name = "lblNo20"
        Me.lblNo20.Size = New System.Drawing.Size(18, 44)
        Me.lblNo20.TabIndex = 1015
        Me.lblNo20.Text = "23"
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblHojinzeiKojoGendogaku4.Appearance = Appearance45
        Me.lblHojinzeiKojoGendogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiKojoGendogaku4.JustifyPaddingLeft = 1
        Me.lblHojinzeiKojoGendogaku4.JustifyPaddingRight = 1
        Me.lblHojinzeiKojoGendogaku4.Location = New System.Drawing.Point(121, 839)
        Me.lblHojinzeiKojoGendogaku4.Name = "lblHojinzeiKojoGendogaku4"
        Me.lblHojinzeiKojoGendogaku4.Size = New System.Drawing.Size(36, 14)
        Me.lblHojinzeiKojoGendogaku4.TabIndex = 858
        Me.lblHojinzeiKojoGendogaku4.Text = "(9)"
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        LookAndFeel91.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = LookAndFeel91
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(6, 521)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 112
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 84
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB06x02"
        Me.ReportClassName = New String() {"HtsB06x02Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.MainPanel.ResumeLayout(False)
        Me.MainPanel.PerformLayout()
        CType(Me.txtSenpakuSonkinSannyugaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSenpakuEkikinSannyugaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinToshoShinkokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoToshoShinkokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendoCalcChoseiForeignHiKazeiShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoForeignHojinZeiForeign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendoCalcChoseiForeignShotokuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendoCalcChoseiForeignGensenShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendoCalcChoseiForeignJigyoshoShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiHojinzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdGenzan.ResumeLayout(False)
        CType(Me.shtGensan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKasan.ResumeLayout(False)
        CType(Me.shtKasan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoSashihikiKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoHojinzeiKojoGendogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHo69jyo3KoKojoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHo69jyo2KoKojoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHo69jyo1KoKojoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoTokiKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoForeignZeiKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoChihoHojinzeiKojoGendogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoChihoHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocalTaxableCorpTaxEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeiKojoGendogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendoCalcHikakuForeignShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendoCalcShotokuGendogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnionLossSonkinFusannyugaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKinTokiKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenzanSubHikazeiShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenzanSubForeignShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashidaoreKuriireForeign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashidaoreKuriireHikazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasanSubHikazeiShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasanSubForeignShotoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashidaoreModoshiireForeign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashidaoreModoshiireHikazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKousaihiSonkinFusannyuForeign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKousaihiSonkinFusannyuHikazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignTokiRiekiForeign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignTokiRiekiHikazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnionLossExcessSonkinSannyugaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
