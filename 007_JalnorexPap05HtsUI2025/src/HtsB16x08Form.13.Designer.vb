Partial Public Class frmHtsB16x08
    Inherits frmHtsTreePageBase

    '''<summary>
    '''フォームの作成で使用します。プログラムで変更する場合は 
    '''InitializeComponent プロシージャを使用します。
    '''コード エディターを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance_gpbKoteiGuide As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(144, 657)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(18, 71)
        Me.lblNo10.TabIndex = 1446
        Me.lblNo10.Text = "10"
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblNo9.Appearance = Appearance19
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(144, 585)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(18, 71)
        Me.lblNo9.TabIndex = 1445
        Me.lblNo9.Text = "9"
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = Appearance20
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(144, 513)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(18, 71)
        Me.lblNo8.TabIndex = 1444
        Me.lblNo8.Text = "8"
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = Appearance21
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(144, 441)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(18, 71)
        Me.lblNo7.TabIndex = 1443
        Me.lblNo7.Text = "7"
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblNo6.Appearance = Appearance22
        Me.lblNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(144, 369)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(18, 71)
        Me.lblNo6.TabIndex = 1442
        Me.lblNo6.Text = "6"
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = Appearance23
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(144, 297)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(18, 71)
        Me.lblNo5.TabIndex = 435
        Me.lblNo5.Text = "5"
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = Appearance24
        Me.lblNo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(144, 225)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(18, 71)
        Me.lblNo4.TabIndex = 117
        Me.lblNo4.Text = "4"
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = Appearance25
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(144, 153)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(18, 71)
        Me.lblNo3.TabIndex = 109
        Me.lblNo3.Text = "3"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance_gpbKoteiGuide.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance_gpbKoteiGuide
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 104
        '
        'lblKoteiGuide
        '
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
        '
        'pnlHasu
        '
        Me.pnlHasu.Controls.Add(Me.JalnorexLine24)
        Me.pnlHasu.Controls.Add(Me.lblHasu)
        Me.pnlHasu.Controls.Add(Me.cboHasu)
        Me.pnlHasu.Controls.Add(Me.lblhasu1)
        Me.pnlHasu.Controls.Add(Me.JalnorexLine23)
        Me.pnlHasu.Location = New System.Drawing.Point(4, 30)
        Me.pnlHasu.Name = "pnlHasu"
        Me.pnlHasu.Size = New System.Drawing.Size(174, 32)
        Me.pnlHasu.TabIndex = 0
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(66, 0)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 29)
        Me.JalnorexLine24.TabIndex = 106
        Me.JalnorexLine24.TabStop = False
        '
        'lblHasu
        '
        Me.lblHasu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHasu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHasu.Location = New System.Drawing.Point(5, 8)
        Me.lblHasu.Name = "lblHasu"
        Me.lblHasu.Size = New System.Drawing.Size(61, 13)
        Me.lblHasu.TabIndex = 0
        Me.lblHasu.Text = "端数処理"
        '
        'cboHasu
        '
        Me.cboHasu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHasu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHasu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHasu.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "切り捨て", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "切り上げ", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "四捨五入", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboHasu.Location = New System.Drawing.Point(73, 5)
        Me.cboHasu.Name = "cboHasu"
        Me.cboHasu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboHasu.Size = New System.Drawing.Size(84, 20)
        Me.cboHasu.TabIndex = 0
        Me.cboHasu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboHasu.Value = ""
        '
        'lblhasu1
        '
        Me.lblhasu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblhasu1.Location = New System.Drawing.Point(2, 2)
        Me.lblhasu1.Name = "lblhasu1"
        Me.lblhasu1.Size = New System.Drawing.Size(162, 26)
        Me.lblhasu1.TabIndex = 107
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine23.LineWidth = 2
        Me.JalnorexLine23.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(166, 30)
        Me.JalnorexLine23.TabIndex = 106
        Me.JalnorexLine23.TabStop = False
        '
        'HtsB16x08Form
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlHasu)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlHtsHojinDozokuRyuho)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB16x08"
        Me.ReportClassName = New String() {"HtsB16x08Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsHojinDozokuRyuho, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlHasu, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlHtsHojinDozokuRyuho.ResumeLayout(False)
        CType(Me.txtZenkiShokyakuGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShokyakuGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShokyakuGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShokyakuGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShokyakuGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShokyakuGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShokyakuTuki6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShokyakuTuki5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShokyakuTuki4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShokyakuTuki3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShokyakuTuki2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiShokyakuTuki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuKiKurikoshiGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuKiKurikoshiGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuKiKurikoshiGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuKiKurikoshiGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuKiKurikoshiGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuKiKurikoshiGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinNinyoGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinNinyoGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinNinyoGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinNinyoGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinNinyoGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinNinyoGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKurikoshi6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKurikoshi5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKurikoshi4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKurikoshi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKurikoshi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKurikoshi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuGendoChokaGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuGendoChokaGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuGendoChokaGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuGendoChokaGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuGendoChokaGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuGendoChokaGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuFusokuGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuFusokuGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuFusokuGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuFusokuGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuFusokuGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinSannyuFusokuGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunSonkinKeiriGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunSonkinKeiriGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunSonkinKeiriGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunSonkinKeiriGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunSonkinKeiriGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunSonkinKeiriGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunSonkinSannyuGendo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunSonkinSannyuGendo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunSonkinSannyuGendo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunSonkinSannyuGendo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunSonkinSannyuGendo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTogetsuTukisu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTogetsuTukisu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTogetsuTukisu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTogetsuTukisu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTogetsuTukisu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokibunSonkinSannyuGendo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTogetsuTukisu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuKagakuGokei6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuKagakuGokei5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuKagakuGokei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuKagakuGokei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuKagakuGokei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuKagakuGokei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlHasu.ResumeLayout(False)
        CType(Me.cboHasu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
