Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06x05x02
    Inherits frmHtsTreePageBase

#Region "コンポーネント イニシャライズ"
    '''<summary>
    '''InitializeComponent
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim SpreadAppearance21 As New Infragistics.Win.Appearance
        Dim SpreadAppearance22 As New Infragistics.Win.Appearance
        Me.lblBack2.Location = New System.Drawing.Point(2, 584)
        Me.lblBack2.Name = "lblBack2"
        Me.lblBack2.Size = New System.Drawing.Size(824, 284)
        Me.lblBack2.TabIndex = 1952
        Me.lblBack2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.txtTannendoSoneki.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTannendoSoneki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTannendoSoneki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTannendoSoneki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTannendoSoneki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTannendoSoneki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTannendoSoneki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtTannendoSoneki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTannendoSoneki.Location = New System.Drawing.Point(272, 202)
        Me.txtTannendoSoneki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTannendoSoneki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTannendoSoneki.Name = "txtTannendoSoneki"
        Me.txtTannendoSoneki.ReadOnly = True
        Me.txtTannendoSoneki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextCombo, GrapeCity.Win.Input.KeyActions.NextCombo, GrapeCity.Win.Input.KeyActions.NextCombo, GrapeCity.Win.Input.KeyActions.NextCombo, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtTannendoSoneki.Size = New System.Drawing.Size(136, 22)
        Me.txtTannendoSoneki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTannendoSoneki.TabIndex = 1
        Me.txtTannendoSoneki.Value = Nothing
        SpreadAppearance21.TextVAlignAsString = "Middle"
        Me.lblBack1.Appearance = SpreadAppearance21
        Me.lblBack1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBack1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBack1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBack1.Location = New System.Drawing.Point(3, 35)
        Me.lblBack1.Name = "lblBack1"
        Me.lblBack1.Size = New System.Drawing.Size(820, 505)
        Me.lblBack1.TabIndex = 1951
        Me.lblBack1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        SpreadAppearance22.TextHAlignAsString = "Left"
        SpreadAppearance22.TextVAlignAsString = "Middle"
        Me.lblJigyoYoshikiKbn.Appearance = SpreadAppearance22
        Me.lblJigyoYoshikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoYoshikiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblJigyoYoshikiKbn.Location = New System.Drawing.Point(470, 8)
        Me.lblJigyoYoshikiKbn.Name = "lblJigyoYoshikiKbn"
        Me.lblJigyoYoshikiKbn.Size = New System.Drawing.Size(68, 20)
        Me.lblJigyoYoshikiKbn.TabIndex = 1716
        Me.lblJigyoYoshikiKbn.Text = "事業区分"
        Me.cboJigyoYoshikiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboJigyoYoshikiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "所得等課税事業(第1号)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "電気供給業(第3号)", "", "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboJigyoYoshikiKbn.Location = New System.Drawing.Point(544, 8)
        Me.cboJigyoYoshikiKbn.MaxDropDownItems = 15
        Me.cboJigyoYoshikiKbn.Name = "cboJigyoYoshikiKbn"
        Me.cboJigyoYoshikiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.cboJigyoYoshikiKbn.Size = New System.Drawing.Size(154, 20)
        Me.cboJigyoYoshikiKbn.TabIndex = 0
        Me.cboJigyoYoshikiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboJigyoYoshikiKbn.Value = ""
        '
        'CapitalAdjustmentForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblJigyoYoshikiKbn)
        Me.Controls.Add(Me.cboJigyoYoshikiKbn)
        Me.Controls.Add(Me.pnlFukaShihon)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsC06x05x02"
        'REPORT
        Me.ReportClassName = {"HtsC06x05x02Edit"}
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlFukaShihon, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.cboJigyoYoshikiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoYoshikiKbn, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlFukaShihon.ResumeLayout(False)
        Me.pnlFukaShihon.PerformLayout()
        CType(Me.txtKokunaiJugyoshaSuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokunaiShunyuJugyoshaSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokunaiShotokuJugyoshaSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonGassanZokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonGassanGenshoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonGassanKimatsuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonGassanKishuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoShiKyuZokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuShihonZoka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuShihonGensho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKingakuZoka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKingakuGensho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTougaiJigyoNendoTsukisuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUchiHoshukyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoAnteiKojoKeisan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKingakuSashihiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuShihonSashihiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRenketsuShihonKishu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonKingakuKishu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUchiUnder5000Oku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojunShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUchiUnder1Cho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUchiUnder1000Oku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihontouKeisan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoGakuKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihontouKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoAnteiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojunFukakachi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJunShiharaiRishi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJunShiharaiChintaiRyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuekiHaibunrui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoshuKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTannendoSoneki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJigyoYoshikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
