Imports Jalnorex.Pap05.Framework.UI
Imports Infragistics.Win
Imports Infragistics.Win.Misc

Partial Class frmHtsSaigaiEkikin
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '* 2) Private: デザイン エディタで必要。
    '*    コード エディタで変更しない。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        'WARNING!! Don't modify this code if you re not sure. May be lead to program corruption.
        Dim ap__title39 As Infragistics.Win.Appearance

        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        CType(Me.shtSaigaiEkikinMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLastTorikuzushiNendoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuSaigaiTokubetsuZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiEkikinSannyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiEkikinSannyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiKimatsuGenzaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiTorikuzushiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuzenIgaiTorikuzushiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuzenTorikuzushiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKishuGenzaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeimuKeisanTokubetsuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEkikinSannyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYoTorikuzushiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastTorikuzushiNendoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHokenkinHotenGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTorikuzushiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine28.TabIndex = 0
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(28, 420)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine20.TabIndex = 0
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(28, 360)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine19.TabIndex = 0
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(28, 300)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine18.TabIndex = 0
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(28, 240)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine17.TabIndex = 0
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 180)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(412, 1)
        Me.JalnorexLine16.TabIndex = 0
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 120)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(412, 1)
        Me.JalnorexLine15.TabIndex = 0
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 60)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(412, 1)
        Me.JalnorexLine14.TabIndex = 0
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 980)
        Me.JalnorexLine4.TabIndex = 0
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 980)
        Me.JalnorexLine3.TabIndex = 0
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 980)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine2.TabIndex = 0
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(430, 16)
        Me.lblFrmTitle.TabIndex = 0
        Me.lblFrmTitle.Text = "災害損失特別勘定の益金算入に関する明細書"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        ap__title39 = New Infragistics.Win.Appearance
        ap__title39.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = ap__title39
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 976
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right) _
            Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'frmHtsSaigaiEkikin
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "frmHtsSaigaiEkikin"
        Me.ReportClassName = New String() {"HtsSaigaiEkikinEdit"}
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.dgdSaigaiEkikinMeisai.ResumeLayout(False)
        CType(Me.shtSaigaiEkikinMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.chkLastTorikuzushiNendoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuSaigaiTokubetsuZandaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiEkikinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiEkikinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiKimatsuGenzaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiTorikuzushiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuzenIgaiTorikuzushiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuzenTorikuzushiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKishuGenzaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeimuKeisanTokubetsuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEkikinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYoTorikuzushiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastTorikuzushiNendoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHokenkinHotenGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTorikuzushiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
