Partial Class frmHtsB06x02x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblYen2.Size = New System.Drawing.Size(17, 14)
        Me.lblYen2.TabIndex = 800
        Me.lblYen2.Text = "円"
        Appearance152.TextVAlignAsString = "Middle"
        Me.lblTokiGengakuNofuGengaku1.Appearance = Appearance152
        Me.lblTokiGengakuNofuGengaku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiGengakuNofuGengaku1.JustifyFull = (True)
        Me.lblTokiGengakuNofuGengaku1.JustifyPaddingLeft = (1)
        Me.lblTokiGengakuNofuGengaku1.JustifyPaddingRight = (1)
        Me.lblTokiGengakuNofuGengaku1.Location = New System.Drawing.Point(460, 18)
        Me.lblTokiGengakuNofuGengaku1.Name = "lblTokiGengakuNofuGengaku1"
        Me.lblTokiGengakuNofuGengaku1.Size = New System.Drawing.Size(185, 15)
        Me.lblTokiGengakuNofuGengaku1.TabIndex = 798
        Me.lblTokiGengakuNofuGengaku1.Text = "納付分に係る減額分"
        Me.lblTokiGengaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiGengaku1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokiGengaku1.IsVertical = (True)
        Me.lblTokiGengaku1.Location = New System.Drawing.Point(415, 8)
        Me.lblTokiGengaku1.Name = "lblTokiGengaku1"
        Me.lblTokiGengaku1.Size = New System.Drawing.Size(39, 289)
        Me.lblTokiGengaku1.TabIndex = 796
        Me.lblTokiGengaku1.TabStop = (False)
        Me.lblTokiGengaku1.Text = "当期に減額された控除対象外国法人税額"
        Me.lblTokiGengaku1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance154.TextVAlignAsString = "Middle"
        Me.lblNofuKojoForeignHojinZei1.Appearance = Appearance154
        Me.lblNofuKojoForeignHojinZei1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKojoForeignHojinZei1.JustifyFull = (True)
        Me.lblNofuKojoForeignHojinZei1.JustifyPaddingLeft = (1)
        Me.lblNofuKojoForeignHojinZei1.JustifyPaddingRight = (1)
        Me.lblNofuKojoForeignHojinZei1.Location = New System.Drawing.Point(52, 38)
        Me.lblNofuKojoForeignHojinZei1.Name = "lblNofuKojoForeignHojinZei1"
        Me.lblNofuKojoForeignHojinZei1.Size = New System.Drawing.Size(187, 16)
        Me.lblNofuKojoForeignHojinZei1.TabIndex = 793
        Me.lblNofuKojoForeignHojinZei1.Text = "控除対象外国法人税額"
        Me.lblNofu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofu.IsVertical = (True)
        Me.lblNofu.Location = New System.Drawing.Point(24, 34)
        Me.lblNofu.Name = "lblNofu"
        Me.lblNofu.Size = New System.Drawing.Size(25, 117)
        Me.lblNofu.TabIndex = 792
        Me.lblNofu.TabStop = (False)
        Me.lblNofu.Text = "納　　付　　分"
        Me.lblNofu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.lltSolid
        Me.JalnorexLine32.Location = New System.Drawing.Point(1, 760)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine32.TabIndex = 752
        Me.JalnorexLine32.TabStop = (False)
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.lltDotted
        Me.JalnorexLine10.Location = New System.Drawing.Point(26, 2)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 758)
        Me.JalnorexLine10.TabIndex = 726
        Me.JalnorexLine10.TabStop = (False)
        Me.lblTokiNofuKojoForeignHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiNofuKojoForeignHojinZei.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokiNofuKojoForeignHojinZei.IsVertical = (True)
        Me.lblTokiNofuKojoForeignHojinZei.Location = New System.Drawing.Point(4, 6)
        Me.lblTokiNofuKojoForeignHojinZei.Name = "lblTokiNofuKojoForeignHojinZei"
        Me.lblTokiNofuKojoForeignHojinZei.Size = New System.Drawing.Size(17, 748)
        Me.lblTokiNofuKojoForeignHojinZei.TabIndex = 725
        Me.lblTokiNofuKojoForeignHojinZei.TabStop = (False)
        Me.lblTokiNofuKojoForeignHojinZei.Text = "当期に納付する控除対象外国法人税額の計算"
        Me.lblTokiNofuKojoForeignHojinZei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance94
        Me.lblYen1.AutoSize = (True)
        Me.lblYen1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(394, 6)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(17, 14)
        Me.lblYen1.TabIndex = 607
        Me.lblYen1.Text = "円"
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.lltDotted
        Me.JalnorexLine2.Location = New System.Drawing.Point(242, 2)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 758)
        Me.JalnorexLine2.TabIndex = 605
        Me.JalnorexLine2.TabStop = (False)
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.lltDotted
        Me.JalnorexLine28.Location = New System.Drawing.Point(48, 2)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 339)
        Me.JalnorexLine28.TabIndex = 604
        Me.JalnorexLine28.TabStop = (False)
        '枠
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.lltDotted
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(2, 903)
        Me.JalnorexLine34.TabIndex = 48
        Me.JalnorexLine34.TabStop = (False)
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.lltDotted
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(822, 1)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(2, 903)
        Me.JalnorexLine33.TabIndex = 51
        Me.JalnorexLine33.TabStop = (False)
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.lltSolid
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(2, 1)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine12.TabIndex = 49
        Me.JalnorexLine12.TabStop = (False)
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.lltSolid
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(2, 902)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine40.TabIndex = 470
        Me.JalnorexLine40.TabStop = (False)
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance157.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance157
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 111
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 84
        Me.lblKoteiGuide.TabStop = (False)
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        'frmHtsB06x02x02
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlHtsB06x02x02)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB06x02x02"
        Me.ReportClassName = New String() {"HtsB06x02x02Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsB06x02x02, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(MyBase.btnAffirmation, 0)
        Me.pnlHtsB06x02x02.ResumeLayout(False)
        Me.pnlHtsB06x02x02.PerformLayout()
        CType(Me.txtMinashiKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoForeignHojinZeigakuCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGengakuForeignHojinZeigakuCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiNofu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinashiKojoForeignHojinZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuKojoForeignHojinZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiNofu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinashiRishiKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuRishiKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiZenkiGengakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiGengakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiGengaku4Ki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiGengaku3Ki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiGengaku2Ki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiGengaku1Ki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiGengakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiGengakuSpecialGengaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiGengakuMinashiGengaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiGengakuNofuGengaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
