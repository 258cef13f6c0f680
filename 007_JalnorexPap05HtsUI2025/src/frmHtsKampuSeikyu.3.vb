#Region "Usings"
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow

#End Region

#Region "フォーム クラス"
Partial Public Class frmHtsKampuSeikyu
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtKurimodoshiKessonKingaku 
        '
        Me.txtKurimodoshiKessonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKurimodoshiKessonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurimodoshiKessonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtKurimodoshiKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurimodoshiKessonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurimodoshiKessonKingaku.Location = New System.Drawing.Point(441, 474)
        Me.txtKurimodoshiKessonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurimodoshiKessonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurimodoshiKessonKingaku.Name = "txtKurimodoshiKessonKingaku"
        Me.txtKurimodoshiKessonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtKurimodoshiKessonKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKurimodoshiKessonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtKurimodoshiKessonKingaku.TabIndex = 16
        Me.txtKurimodoshiKessonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurimodoshiKessonKingaku.Value = Nothing
        '
        'pnlZeirishi
        '
        Me.pnlZeirishi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlZeirishi.Controls.Add(Me.txtJimushoName)
        Me.pnlZeirishi.Controls.Add(Me.JalnorexLine49)
        Me.pnlZeirishi.Controls.Add(Me.JalnorexLine47)
        Me.pnlZeirishi.Controls.Add(Me.lblZeirishiName)
        Me.pnlZeirishi.Controls.Add(Me.txtZeirishiName)
        Me.pnlZeirishi.Location = New System.Drawing.Point(0, 1168)
        Me.pnlZeirishi.Name = "pnlZeirishi"
        Me.pnlZeirishi.Size = New System.Drawing.Size(808, 56)
        Me.pnlZeirishi.TabIndex = 0
        '
        'txtJimushoName
        '
        Me.txtJimushoName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(256, 8)
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtJimushoName.Size = New System.Drawing.Size(328, 20)
        Me.txtJimushoName.TabIndex = 37
        Me.txtJimushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(168, 0)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine49.TabIndex = 0
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.LineWidth = 2
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(808, 2)
        Me.JalnorexLine47.TabIndex = 0
        Me.JalnorexLine47.TabStop = False
        '
        'lblZeirishiName
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblZeirishiName.Appearance = Appearance3
        Me.lblZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiName.JustifyFull = True
        Me.lblZeirishiName.Location = New System.Drawing.Point(8, 21)
        Me.lblZeirishiName.Name = "lblZeirishiName"
        Me.lblZeirishiName.Size = New System.Drawing.Size(152, 14)
        Me.lblZeirishiName.TabIndex = 0
        Me.lblZeirishiName.Text = "税理士署名押印"
        '
        'txtZeirishiName
        '
        Me.txtZeirishiName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Near, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(256, 29)
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtZeirishiName.Size = New System.Drawing.Size(328, 20)
        Me.txtZeirishiName.TabIndex = 38
        Me.txtZeirishiName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeirishiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance1
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 0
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
        'frmHtsKampuSeikyu
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Name = "frmHtsKampuSeikyu"
        Me.Controls.SetChildIndex(Me.lblFormTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlBase.ResumeLayout(False)
        Me.pnlHead.ResumeLayout(False)
        CType(Me.txtSeiriNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHtsKampuSeikyu.ResumeLayout(False)
        CType(Me.txtKampuKinyuYubinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYuchoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYuchoSign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYokinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuKozaNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKampuKinyuShitenKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKampuKinyuBankKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKiKampuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeaseTorimodoshiZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTochiJotoZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiHojinZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoKeiriKojoZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShitoHitokuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKiKurimodoshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoShumokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoshaFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeichiZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurimodoshiKessonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZeirishi.ResumeLayout(False)
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
#End Region
