Imports Jalnorex.Pap05.Framework.UI

Imports Jalnorex.Pap05.Framework.UI.Forms
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Grapecity.Win.Input
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway
Imports Grapecity.Win.MultiRow


Partial Public Class frmHtsWB09x02
    Inherits frmHtsTreePageBase3

    '<summary>
    'Required method for Designer support - do not modify
    'the contents of this method with the code editor.
    '</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.txtNo23_Kubun.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtNo23_Kubun.Size = New System.Drawing.Size(75, 25)
        Me.txtNo23_Kubun.TabIndex = 30
        Me.txtNo23_Kubun.TipInfo = New Grapecity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Grapecity.Win.Input.IconType.Representative, 5000, False)
        Me.txtNo24_Kubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtNo24_Kubun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo24_Kubun.HighlightText = True
        Me.txtNo24_Kubun.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo24_Kubun.ImeSentenceMode = Grapecity.Win.Input.ImeSentenceMode.PhraseKnown
        Me.txtNo24_Kubun.IsScaleChanging = False
        Me.txtNo24_Kubun.Location = New System.Drawing.Point(413, 276)
        Me.txtNo24_Kubun.MaxLength = 14
        Me.txtNo24_Kubun.MaxRow = 2
        Me.txtNo24_Kubun.Name = "txtNo24_Kubun"
        Me.txtNo24_Kubun.Shortcuts = New Grapecity.Win.Input.ShortcutCollection()
        Me.txtNo24_Kubun.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtNo24_Kubun.Size = New System.Drawing.Size(75, 25)
        Me.txtNo24_Kubun.TabIndex = 33
        Me.txtNo24_Kubun.TipInfo = New Grapecity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Grapecity.Win.Input.IconType.Representative, 5000, False)
        Me.txtNo28_Kubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtNo28_Kubun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo28_Kubun.HighlightText = True
        Me.txtNo28_Kubun.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo28_Kubun.ImeSentenceMode = Grapecity.Win.Input.ImeSentenceMode.PhraseKnown
        Me.txtNo28_Kubun.IsScaleChanging = False
        Me.txtNo28_Kubun.Location = New System.Drawing.Point(413, 370)
        Me.txtNo28_Kubun.MaxLength = 14
        Me.txtNo28_Kubun.MaxRow = 2
        Me.txtNo28_Kubun.Name = "txtNo28_Kubun"
        Me.txtNo28_Kubun.Shortcuts = New Grapecity.Win.Input.ShortcutCollection()
        Me.txtNo28_Kubun.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtNo28_Kubun.Size = New System.Drawing.Size(75, 25)
        Me.txtNo28_Kubun.TabIndex = 41
        Me.txtNo28_Kubun.TipInfo = New Grapecity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Grapecity.Win.Input.IconType.Representative, 5000, False)
        Me.txtNo29_Kubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtNo29_Kubun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo29_Kubun.HighlightText = True
        Me.txtNo29_Kubun.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo29_Kubun.ImeSentenceMode = Grapecity.Win.Input.ImeSentenceMode.PhraseKnown
        Me.txtNo29_Kubun.IsScaleChanging = False
        Me.txtNo29_Kubun.Location = New System.Drawing.Point(413, 397)
        Me.txtNo29_Kubun.MaxLength = 14
        Me.txtNo29_Kubun.MaxRow = 2
        Me.txtNo29_Kubun.Name = "txtNo29_Kubun"
        Me.txtNo29_Kubun.Shortcuts = New Grapecity.Win.Input.ShortcutCollection()
        Me.txtNo29_Kubun.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtNo29_Kubun.Size = New System.Drawing.Size(75, 25)
        Me.txtNo29_Kubun.TabIndex = 44
        Me.txtNo29_Kubun.TipInfo = New Grapecity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Grapecity.Win.Input.IconType.Representative, 5000, False)
        Me.txtNo30_Kubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtNo30_Kubun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo30_Kubun.HighlightText = True
        Me.txtNo30_Kubun.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo30_Kubun.ImeSentenceMode = Grapecity.Win.Input.ImeSentenceMode.PhraseKnown
        Me.txtNo30_Kubun.IsScaleChanging = False
        Me.txtNo30_Kubun.Location = New System.Drawing.Point(413, 424)
        Me.txtNo30_Kubun.MaxLength = 14
        Me.txtNo30_Kubun.MaxRow = 2
        Me.txtNo30_Kubun.Name = "txtNo30_Kubun"
        Me.txtNo30_Kubun.Shortcuts = New Grapecity.Win.Input.ShortcutCollection()
        Me.txtNo30_Kubun.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtNo30_Kubun.Size = New System.Drawing.Size(75, 25)
        Me.txtNo30_Kubun.TabIndex = 47
        Me.txtNo30_Kubun.TipInfo = New Grapecity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Grapecity.Win.Input.IconType.Representative, 5000, False)
        Me.txtNo39_Kubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtNo39_Kubun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo39_Kubun.HighlightText = True
        Me.txtNo39_Kubun.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo39_Kubun.ImeSentenceMode = Grapecity.Win.Input.ImeSentenceMode.PhraseKnown
        Me.txtNo39_Kubun.IsScaleChanging = False
        Me.txtNo39_Kubun.Location = New System.Drawing.Point(103, 779)
        Me.txtNo39_Kubun.MaxLength = 30
        Me.txtNo39_Kubun.MaxRow = 2
        Me.txtNo39_Kubun.Name = "txtNo39_Kubun"
        Me.txtNo39_Kubun.Shortcuts = New Grapecity.Win.Input.ShortcutCollection()
        Me.txtNo39_Kubun.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtNo39_Kubun.Size = New System.Drawing.Size(125, 20)
        Me.txtNo39_Kubun.TabIndex = 74
        Me.txtNo39_Kubun.TipInfo = New Grapecity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Grapecity.Win.Input.IconType.Representative, 5000, False)
        Me.txtNo40_Kubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtNo40_Kubun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo40_Kubun.HighlightText = True
        Me.txtNo40_Kubun.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo40_Kubun.ImeSentenceMode = Grapecity.Win.Input.ImeSentenceMode.PhraseKnown
        Me.txtNo40_Kubun.IsScaleChanging = False
        Me.txtNo40_Kubun.Location = New System.Drawing.Point(103, 800)
        Me.txtNo40_Kubun.MaxLength = 30
        Me.txtNo40_Kubun.MaxRow = 2
        Me.txtNo40_Kubun.Name = "txtNo40_Kubun"
        Me.txtNo40_Kubun.Shortcuts = New Grapecity.Win.Input.ShortcutCollection()
        Me.txtNo40_Kubun.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtNo40_Kubun.Size = New System.Drawing.Size(125, 20)
        Me.txtNo40_Kubun.TabIndex = 79
        Me.txtNo40_Kubun.TipInfo = New Grapecity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Grapecity.Win.Input.IconType.Representative, 5000, False)
        Me.txtNo41_Kubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtNo41_Kubun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo41_Kubun.HighlightText = True
        Me.txtNo41_Kubun.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo41_Kubun.ImeSentenceMode = Grapecity.Win.Input.ImeSentenceMode.PhraseKnown
        Me.txtNo41_Kubun.IsScaleChanging = False
        Me.txtNo41_Kubun.Location = New System.Drawing.Point(103, 821)
        Me.txtNo41_Kubun.MaxLength = 30
        Me.txtNo41_Kubun.MaxRow = 2
        Me.txtNo41_Kubun.Name = "txtNo41_Kubun"
        Me.txtNo41_Kubun.Shortcuts = New Grapecity.Win.Input.ShortcutCollection()
        Me.txtNo41_Kubun.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtNo41_Kubun.Size = New System.Drawing.Size(125, 20)
        Me.txtNo41_Kubun.TabIndex = 84
        Me.txtNo41_Kubun.TipInfo = New Grapecity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Grapecity.Win.Input.IconType.Representative, 5000, False)
        Me.txtNo42_Kubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 5.25!)
        Me.txtNo42_Kubun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo42_Kubun.HighlightText = True
        Me.txtNo42_Kubun.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo42_Kubun.ImeSentenceMode = Grapecity.Win.Input.ImeSentenceMode.PhraseKnown
        Me.txtNo42_Kubun.IsScaleChanging = False
        Me.txtNo42_Kubun.Location = New System.Drawing.Point(103, 842)
        Me.txtNo42_Kubun.MaxLength = 30
        Me.txtNo42_Kubun.MaxRow = 2
        Me.txtNo42_Kubun.Name = "txtNo42_Kubun"
        Me.txtNo42_Kubun.Shortcuts = New Grapecity.Win.Input.ShortcutCollection()
        Me.txtNo42_Kubun.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtNo42_Kubun.Size = New System.Drawing.Size(125, 20)
        Me.txtNo42_Kubun.TabIndex = 89
        Me.txtNo42_Kubun.TipInfo = New Grapecity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Grapecity.Win.Input.IconType.Representative, 5000, False)
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.Name = "frmHtsWB09x02"
        Me.PageTypeDataSetID = "HtsWB09x02Data"
        Me.ReportClassName = "HtsWB09x02Edit"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNo06_Kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo18_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo18_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo19_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo19_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo20_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo21_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo21_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo22_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo22_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo23_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo23_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo24_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo24_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo25_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo25_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo26_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo26_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo27_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo28_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo28_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo29_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo29_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo30_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo30_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo31_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo31_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo32_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo32_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo33_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo33_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo34_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo34_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo35_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo35_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo35_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo35_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo36_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo36_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo36_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo36_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo37_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo37_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo37_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo37_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo38_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo38_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo38_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo38_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo39_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo39_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo39_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo39_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo40_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo40_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo40_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo40_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo41_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo41_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo41_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo41_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo42_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo42_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo42_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo42_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo43_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo43_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo43_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo43_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo44_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo44_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo44_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo45_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo45_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo45_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo45_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo46_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo46_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo46_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo46_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo47_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo47_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo47_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo47_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo48_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo48_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo48_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo48_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo49_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo49_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo49_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo49_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo50_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo50_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo50_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo50_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo51_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo51_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
