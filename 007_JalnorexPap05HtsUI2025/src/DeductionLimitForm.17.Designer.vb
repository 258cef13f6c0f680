Imports Jalnorex.Pap05.Framework.UI
Partial Class frmHtsB06x03
    Inherits frmHtsTreePageBase

    '■<Windows フォーム デザイナーで必要です。
    '■注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '■Windows フォーム デザイナーで変更するには、
    '■コード エディターを使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblJigyoNendo1.Text = "事業年度"
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.Location = New System.Drawing.Point(204, 413)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(618, 1)
        Me.JalnorexLine39.TabIndex = 812
        Me.JalnorexLine39.TabStop = False
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(2, 389)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine59.TabIndex = 472
        Me.JalnorexLine59.TabStop = False
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(2, 1488)
        Me.JalnorexLine34.TabIndex = 48
        Me.JalnorexLine34.TabStop = False
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(822, 1)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(2, 1488)
        Me.JalnorexLine33.TabIndex = 51
        Me.JalnorexLine33.TabStop = False
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(2, 1)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine12.TabIndex = 49
        Me.JalnorexLine12.TabStop = False
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(1, 1487)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine40.TabIndex = 470
        Me.JalnorexLine40.TabStop = False
        Appearance.TextHAlignAsString = "Center"
        Appearance.TextVAlignAsString = "Bottom"
        Me.lblKojoYoyuGakuShichosonZei1.Appearance = Appearance
        Me.lblKojoYoyuGakuShichosonZei1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoYoyuGakuShichosonZei1.JustifyFull = True
        Me.lblKojoYoyuGakuShichosonZei1.JustifyPaddingLeft = 5
        Me.lblKojoYoyuGakuShichosonZei1.JustifyPaddingRight = 5
        Me.lblKojoYoyuGakuShichosonZei1.Location = New System.Drawing.Point(435, 173)
        Me.lblKojoYoyuGakuShichosonZei1.Name = "lblKojoYoyuGakuShichosonZei1"
        Me.lblKojoYoyuGakuShichosonZei1.Size = New System.Drawing.Size(204, 16)
        Me.lblKojoYoyuGakuShichosonZei1.TabIndex = 985
        Me.lblKojoYoyuGakuShichosonZei1.Text = "市町村民税"
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblKojoYoyuGakuDofukenZei1.Appearance = Appearance2
        Me.lblKojoYoyuGakuDofukenZei1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoYoyuGakuDofukenZei1.JustifyFull = True
        Me.lblKojoYoyuGakuDofukenZei1.JustifyPaddingLeft = 5
        Me.lblKojoYoyuGakuDofukenZei1.JustifyPaddingRight = 5
        Me.lblKojoYoyuGakuDofukenZei1.Location = New System.Drawing.Point(435, 106)
        Me.lblKojoYoyuGakuDofukenZei1.Name = "lblKojoYoyuGakuDofukenZei1"
        Me.lblKojoYoyuGakuDofukenZei1.Size = New System.Drawing.Size(204, 16)
        Me.lblKojoYoyuGakuDofukenZei1.TabIndex = 983
        Me.lblKojoYoyuGakuDofukenZei1.Text = "道府県民税"
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblKojoYoyuGaku1.Appearance = Appearance3
        Me.lblKojoYoyuGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoYoyuGaku1.JustifyPaddingLeft = 10
        Me.lblKojoYoyuGaku1.JustifyPaddingRight = 10
        Me.lblKojoYoyuGaku1.Location = New System.Drawing.Point(434, 239)
        Me.lblKojoYoyuGaku1.Name = "lblKojoYoyuGaku1"
        Me.lblKojoYoyuGaku1.Size = New System.Drawing.Size(204, 16)
        Me.lblKojoYoyuGaku1.TabIndex = 987
        Me.lblKojoYoyuGaku1.Text = "計"
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.Frame
        Me.JalnorexLine20.Location = New System.Drawing.Point(411, 473)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(104, 38)
        Me.JalnorexLine20.TabIndex = 1018
        Me.JalnorexLine20.TabStop = False
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Frame
        Me.JalnorexLine25.Location = New System.Drawing.Point(411, 512)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(104, 38)
        Me.JalnorexLine25.TabIndex = 1019
        Me.JalnorexLine25.TabStop = False
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Frame
        Me.JalnorexLine38.Location = New System.Drawing.Point(411, 551)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(104, 38)
        Me.JalnorexLine38.TabIndex = 1024
        Me.JalnorexLine38.TabStop = False
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Frame
        Me.JalnorexLine43.Location = New System.Drawing.Point(720, 472)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(101, 117)
        Me.JalnorexLine43.TabIndex = 1027
        Me.JalnorexLine43.TabStop = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlHtsB06x03)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Name = "frmHtsB06x03"
        Me.ReportClassName = New String() {"HtsB06x03Edit"}
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsB06x03, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlHtsB06x03.ResumeLayout(False)
        Me.pnlHtsB06x03.PerformLayout()
        CType(Me.txtKojoGendogakuShichosonZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuDofukenZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuChihoHojinzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuHojinzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverTokiShiyogaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverTokiShiyogakuSoto6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverTokiShiyogaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverTokiShiyogakuSoto5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverTokiShiyogaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverTokiShiyogakuSoto4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverTokiShiyogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverTokiShiyogakuSoto3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverTokiShiyogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverTokiShiyogakuSoto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverTokiShiyogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverTokiShiyogakuSoto1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuTokiShiyogaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuTokiShiyogaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuTokiShiyogaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuTokiShiyogaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuTokiShiyogaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuTokiShiyogaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuTokiShiyogaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuTokiShiyogaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuTokiShiyogaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuTokiShiyogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuTokiShiyogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuTokiShiyogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuTokiShiyogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuTokiShiyogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuTokiShiyogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuTokiShiyogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuTokiShiyogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuTokiShiyogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuShichosonZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuDofukenZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoYoyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoYoyuGakuShichosonZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoYoyuGakuDofukenZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoForeignHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGendogakuOverTokishiyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGendogakuOverZenkikurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGendogakuOverTokishiyogakuSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSubYoyugakuYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSubYoyugakuTokiShiyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSubYoyugakuZenkikurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiShichosonYoyugakuTokiShiyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiShichosonYoyugakuZenkikurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiDofukenYoyugakuTokiShiyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiDofukenYoyugakuZenkikurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKokuzeiYoyugakuTokiShiyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalYoyugakuTokiShiyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalYoyugakuZenkikurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalYoyugakuTokiShiyogakuSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalSubYoyugakuYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalSubYoyugakuTokiShiyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalSubYoyugakuZenkikurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalShichosonYoyugakuTokiShiyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalShichosonYoyugakuZenkikurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalDofukenYoyugakuTokiShiyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalDofukenYoyugakuZenkikurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKokuzeiYoyugakuTokiShiyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalYoyugakuYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverYokukiKurikoshigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverZenkikurikoshigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuYokukiKurikoshigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuYokukiKurikoshigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuZenkikurikoshigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuZenkikurikoshigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuZenkikurikoshigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverYokukiKurikoshigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverZenkikurikoshigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuYokukiKurikoshigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuYokukiKurikoshigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuZenkikurikoshigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuZenkikurikoshigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuZenkikurikoshigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverYokukiKurikoshigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverZenkikurikoshigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuYokukiKurikoshigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuYokukiKurikoshigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuZenkikurikoshigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuZenkikurikoshigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuZenkikurikoshigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverYokukiKurikoshigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverZenkikurikoshigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuYokukiKurikoshigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuYokukiKurikoshigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuZenkikurikoshigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuZenkikurikoshigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuZenkikurikoshigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverYokukiKurikoshigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverZenkikurikoshigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuYokukiKurikoshigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuYokukiKurikoshigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuZenkikurikoshigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuZenkikurikoshigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuZenkikurikoshigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGendogakuOverZenkikurikoshigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonYoyugakuZenkikurikoshigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenYoyugakuZenkikurikoshigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoYoyuGakuKokuzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokuzeiYoyugakuZenkikurikoshigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
