Partial Public Class frmHtsC06x05x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''フォームを初期化します。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKojinNenkinGaku
        '
        Me.txtKojinNenkinGaku.Location = New System.Drawing.Point(250, 847)
        Me.txtKojinNenkinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojinNenkinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojinNenkinGaku.Name = "txtKojinNenkinGaku"
        Me.txtKojinNenkinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1, GrapeCity.Win.Input.KeyActions),
            CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojinNenkinGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKojinNenkinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojinNenkinGaku.TabIndex = 7
        Me.txtKojinNenkinGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojinNenkinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojinNenkinGaku.Value = Nothing
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VERTICAL_LINE
        Me.JalnorexLine10.Location = New System.Drawing.Point(223, 670)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 500)
        Me.JalnorexLine10.TabIndex = 1003
        Me.JalnorexLine10.TabStop = False
        '
        'lblKojinNenkinGaku
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKojinNenkinGaku.Appearance = Appearance13
        Me.lblKojinNenkinGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojinNenkinGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinNenkinGaku.Location = New System.Drawing.Point(6, 821)
        Me.lblKojinNenkinGaku.Name = "lblKojinNenkinGaku"
        Me.lblKojinNenkinGaku.Size = New System.Drawing.Size(220, 49)
        Me.lblKojinNenkinGaku.TabIndex = 1002
        Me.lblKojinNenkinGaku.Text = "個人型年金規約に基づく掛金"
        '
        'lblKojinNenkinGakuNo
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKojinNenkinGakuNo.Appearance = Appearance14
        Me.lblKojinNenkinGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojinNenkinGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojinNenkinGakuNo.Location = New System.Drawing.Point(224, 821)
        Me.lblKojinNenkinGakuNo.Name = "lblKojinNenkinGakuNo"
        Me.lblKojinNenkinGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblKojinNenkinGakuNo.TabIndex = 1001
        Me.lblKojinNenkinGakuNo.Text = "４"
        '
        'lblJigyoYoshikiKbn
        '
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJigyoYoshikiKbn.Appearance = Appearance5
        Me.lblJigyoYoshikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoYoshikiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblJigyoYoshikiKbn.Location = New System.Drawing.Point(400, 8)
        Me.lblJigyoYoshikiKbn.Name = "lblJigyoYoshikiKbn"
        Me.lblJigyoYoshikiKbn.Size = New System.Drawing.Size(68, 20)
        Me.lblJigyoYoshikiKbn.TabIndex = 1716
        Me.lblJigyoYoshikiKbn.Text = "事業区分"
        '
        'cboJigyoYoshikiKbn
        '
        Me.cboJigyoYoshikiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboJigyoYoshikiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "所得等課税事業(第1号)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "電気供給業(第3号)", "", "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboJigyoYoshikiKbn.Location = New System.Drawing.Point(474, 8)
        Me.cboJigyoYoshikiKbn.MaxDropDownItems = 15
        Me.cboJigyoYoshikiKbn.Name = "cboJigyoYoshikiKbn"
        Me.cboJigyoYoshikiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
                "Enter",
                "Shift+Enter"},
                New GrapeCity.Win.Input.KeyActions() {
                    CType(1, GrapeCity.Win.Input.KeyActions),
                    CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboJigyoYoshikiKbn.Size = New System.Drawing.Size(154, 20)
        Me.cboJigyoYoshikiKbn.TabIndex = 0
        Me.cboJigyoYoshikiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboJigyoYoshikiKbn.Value = ""
        '
        'ExecutiveSalaryForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblJigyoYoshikiKbn)
        Me.Controls.Add(Me.cboJigyoYoshikiKbn)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsC06x05x03"
        Me.ReportClassName = New String() {"HtsC06x05x03EditControl"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.cboJigyoYoshikiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoYoshikiKbn, 0)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.txtKyuyoKagenzanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaishokuKyosaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiKyufuKigyoNenkinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKigyoNenkinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKinroKyufuShintakuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKinroKikinShintakuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiKikinSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiKikinDaikoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRodoHakensakiShiharaiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRodoHakensakiShiharaiPercentGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRodoHakenmotoShiharaiPercentGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiKikinFutanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoSubShokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiKikinHaraiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiKyufuKigyoNenkinHaraiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekikakuNenkinHaraiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiTaishokuKyosaiHaraiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekikakuNenkinRyuhoIkanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKigyoNenkinKobetsuHaraiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHaraiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakekinTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRodoHakenmotoShiharaiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRodoshaShiharaiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoshuKyuyoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdYakuinShiyoninKyuyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKigyoNenkinKakoSaimuHaraiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekikakuTaishokuNennkinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBase.ResumeLayout(False)
        CType(Me.txtKojinNenkinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJigyoYoshikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
