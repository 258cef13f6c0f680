Partial Public Class frmHtsChihoBasic
    Inherits frmHtsTreePageBase


    '''<summary>
    'デザイナー サポートに必要なメソッドです。
    'このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()

        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblShotokuGaku.Size = New System.Drawing.Size(213, 23)
        Me.lblShotokuGaku.TabIndex = 26
        Me.lblShotokuGaku.Text = "所得金額"
        Me.txtShotokuSashihikiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuSashihikiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuSashihikiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtShotokuSashihikiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuSashihikiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuSashihikiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuSashihikiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.ButtonPressed, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuSashihikiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuSashihikiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuSashihikiTotal.Location = New System.Drawing.Point(278, 137)
        Me.txtShotokuSashihikiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuSashihikiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuSashihikiTotal.Name = "txtShotokuSashihikiTotal"
        Me.txtShotokuSashihikiTotal.ReadOnly = True
        Me.txtShotokuSashihikiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuSashihikiTotal.Size = New System.Drawing.Size(128, 21)
        Me.txtShotokuSashihikiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.ButtonPressed, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuSashihikiTotal.TabIndex = 5
        Me.txtShotokuSashihikiTotal.TabStop = False
        Me.txtShotokuSashihikiTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShotokuSashihikiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuSashihikiTotal.Value = Nothing
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblShotokuGakuNo.Appearance = Appearance71
        Me.lblShotokuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGakuNo.Location = New System.Drawing.Point(245, 10)
        Me.lblShotokuGakuNo.Name = "lblShotokuGakuNo"
        Me.lblShotokuGakuNo.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuGakuNo.TabIndex = 1302
        Me.lblShotokuGakuNo.Text = "63"
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblShotokuGakuNo64.Appearance = Appearance72
        Me.lblShotokuGakuNo64.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuGakuNo64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGakuNo64.Location = New System.Drawing.Point(245, 10)
        Me.lblShotokuGakuNo64.Name = "lblShotokuGakuNo64"
        Me.lblShotokuGakuNo64.Size = New System.Drawing.Size(29, 23)
        Me.lblShotokuGakuNo64.TabIndex = 27
        Me.lblShotokuGakuNo64.Text = "64"
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.OutSide_Left_Line
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(3, 7)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(408, 179)
        Me.JalnorexLine42.TabIndex = 24
        Me.JalnorexLine42.TabStop = False
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.OutSide_Left_Line
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(420, 7)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(408, 130)
        Me.JalnorexLine45.TabIndex = 1
        Me.JalnorexLine45.TabStop = False
        '
        'PnlTitle
        '
        Me.PnlTitle.Controls.Add(Me.lblTitle)
        Me.PnlTitle.Location = New System.Drawing.Point(8, 8)
        Me.PnlTitle.Name = "PnlTitle"
        Me.PnlTitle.Size = New System.Drawing.Size(144, 25)
        Me.PnlTitle.TabIndex = 979
        '
        'frmHtsChihoBasic
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.PnlTitle)
        Me.Controls.Add(Me.pnlBase)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsChihoBasic"
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.PnlTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlBase.ResumeLayout(False)
        CType(Me.txtShotokuGaikokuHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKampuKinyuOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbShoriJiko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShoriJiko.ResumeLayout(False)
        Me.pnlShinkokuKisoKbn.ResumeLayout(False)
        CType(Me.txtKazeiStandardSpecialKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardKampuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuKozaNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKakuteiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinShotokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardShitohitokuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKasanShotokuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuToukiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuToshiKuriireGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuToshiModoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKokugaiKanrenshaKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKokugaiKanrenshaKbn.ResumeLayout(False)
        CType(Me.gpbChoshuYuyoTekiyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChoshuYuyoTekiyoKbn.ResumeLayout(False)
        CType(Me.gpbYokukiChukanShinkokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYokukiChukanShinkokuKbn.ResumeLayout(False)
        CType(Me.gpbShikokuKigenEnchouShobun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShikokuKigenEnchouShobun.ResumeLayout(False)
        CType(Me.gpbShinkokuEnchoHojinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShinkokuEnchoHojinKbn.ResumeLayout(False)
        CType(Me.gpbShinkokuEnchoJigyoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShinkokuEnchoJigyoKbn.ResumeLayout(False)
        CType(Me.txtKampuKinyuYokinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardHojinSashihikiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuSashihikiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlTitle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
