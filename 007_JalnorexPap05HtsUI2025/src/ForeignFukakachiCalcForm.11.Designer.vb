Imports Jalnorex.Pap05.Framework.UI
Partial Class frmHtsC06x05x02x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim appBtnSaveLock As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appLblHdrMidTanshin As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.Size = New System.Drawing.Size(810, 90)
        Me.JalnorexLine1.TabIndex = 11
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = JalnorexLine.LineTypes.BottomLine
        Me.JalnorexLine47.Location = New System.Drawing.Point(412, 561)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(399, 117)
        Me.JalnorexLine47.TabIndex = 998
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.JalnorexLine28.LineType = JalnorexLine.LineTypes.GrayFillStyle
        Me.JalnorexLine28.LineWidth = 2
        Me.JalnorexLine28.Location = New System.Drawing.Point(3, 320)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(810, 360)
        Me.JalnorexLine28.TabIndex = 91
        Me.JalnorexLine28.TabStop = False
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appLblHdrMidTanshin.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = appLblHdrMidTanshin
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 976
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
        Me.lblKoteiGuide.TabIndex = 981
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFukachiCalc
        '
        Me.lblFukachiCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukachiCalc.Location = New System.Drawing.Point(8, 8)
        Me.lblFukachiCalc.Name = "lblFukachiCalc"
        Me.lblFukachiCalc.Size = New System.Drawing.Size(552, 17)
        Me.lblFukachiCalc.TabIndex = 978
        Me.lblFukachiCalc.Text = "第六号様式別表五の二の二" & Global.Microsoft.VisualBasic.ChrW(12288) & "付加価値額に関する計算書"
        '
        'lblJigyoYoshikiKbn
        '
        appBtnSaveLock.TextHAlignAsString = "Left"
        appBtnSaveLock.TextVAlignAsString = "Middle"
        Me.lblJigyoYoshikiKbn.Appearance = appBtnSaveLock
        Me.lblJigyoYoshikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoYoshikiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblJigyoYoshikiKbn.Location = New System.Drawing.Point(425, 8)
        Me.lblJigyoYoshikiKbn.Name = "lblJigyoYoshikiKbn"
        Me.lblJigyoYoshikiKbn.Size = New System.Drawing.Size(68, 20)
        Me.lblJigyoYoshikiKbn.TabIndex = 1718
        Me.lblJigyoYoshikiKbn.Text = "事業区分"
        '
        'cboJigyoYoshikiKbn
        '
        Me.cboJigyoYoshikiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboJigyoYoshikiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "所得等課税事業(第1号)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "電気供給業(第3号)", "", "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboJigyoYoshikiKbn.Location = New System.Drawing.Point(499, 8)
        Me.cboJigyoYoshikiKbn.MaxDropDownItems = 15
        Me.cboJigyoYoshikiKbn.Name = "cboJigyoYoshikiKbn"
        Me.cboJigyoYoshikiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboJigyoYoshikiKbn.Size = New System.Drawing.Size(154, 20)
        Me.cboJigyoYoshikiKbn.TabIndex = 0
        Me.cboJigyoYoshikiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboJigyoYoshikiKbn.Value = ""
        '
        'ForeignFukakachiCalcForm
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblJigyoYoshikiKbn)
        Me.Controls.Add(Me.cboJigyoYoshikiKbn)
        Me.Controls.Add(Me.lblFukachiCalc)
        Me.Controls.Add(Me.RegionalLoadPanel)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsC06x05x02x02"
        Me.ReportClassName = New String() {"HtsC06x05x02x02Edit"}

        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.RegionalLoadPanel, 0)
        Me.Controls.SetChildIndex(Me.lblFukachiCalc, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.cboJigyoYoshikiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoYoshikiKbn, 0)
        Me.RegionalLoadPanel.ResumeLayout(False)
        CType(Me.txtJunShiharaiRishiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbnAnbun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignJunShiharaiChinshakuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignJunShiharaiRishiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignHoshuKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardKobutsuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeisanShunyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSanteiJunShiharaiChinshakuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSanteiJunShiharaiRishiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSanteiHoshuKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiNogyoJunShiharaiChinshakuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiNogyoJunShiharaiRishiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiNogyoHoshuKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiKobutsuJunShiharaiChinshakuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiKobutsujunShiharaiRishiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiKobutsuHoshuKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiRingyoShiharaiChinshakuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiRingyoJunShiharaiRishiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiRingyoHoshuKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSanteiJunShiharaiChinshakuPercentGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSanteiJunShiharaiRishiPercentGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSanteiHoshuKyuyoPercentGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiJunShiharaiChinshakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiJunShiharaiRishiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiHoshuKyuyoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJunShiharaiChinshakuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoshuKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignKimatsuJugyoshaTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignKimatsuJugyosha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbGaiFukaKeisanHou, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGaiFukaKeisanHou.ResumeLayout(False)
        CType(Me.txtForeignTannendoSonekiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukachiJunShiharaiChinshakuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukachiTannendoSonekiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukachiJunShiharaiRishiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukachiHoushuKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.cboJigyoYoshikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
