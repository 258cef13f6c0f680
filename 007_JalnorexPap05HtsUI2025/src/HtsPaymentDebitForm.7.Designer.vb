Partial Class frmHtsC06x05x04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance289 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance291 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblEn4
        '
        Me.lblEn4.Location = New System.Drawing.Point(682, 601)
        Me.lblEn4.Name = "lblEn4"
        Me.lblEn4.Size = New System.Drawing.Size(20, 26)
        Me.lblEn4.TabIndex = 2311
        Me.lblEn4.Text = "円"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine20.Location = New System.Drawing.Point(560, 497)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(256, 31)
        Me.JalnorexLine20.TabIndex = 2193
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine39.Location = New System.Drawing.Point(561, 1025)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(255, 35)
        Me.JalnorexLine39.TabIndex = 2289
        Me.JalnorexLine39.TabStop = False
        '
        'pnlCalcRishi
        '
        Me.pnlCalcRishi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCalcRishi.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlCalcRishi.Controls.Add(Me.JalnorexLine44)
        Me.pnlCalcRishi.Controls.Add(Me.JalnorexLine51)
        Me.pnlCalcRishi.Controls.Add(Me.JalnorexLine50)
        Me.pnlCalcRishi.Controls.Add(Me.JalnorexLine33)
        Me.pnlCalcRishi.Controls.Add(Me.lblCalcRishi)
        Me.pnlCalcRishi.Controls.Add(Me.lblCalcRishi3)
        Me.pnlCalcRishi.Controls.Add(Me.JalnorexLine48)
        Me.pnlCalcRishi.Controls.Add(Me.txtCalcRishi)
        Me.pnlCalcRishi.Controls.Add(Me.JalnorexLine49)
        Me.pnlCalcRishi.Controls.Add(Me.JalnorexLine41)
        Me.pnlCalcRishi.Controls.Add(Me.JalnorexLine47)
        Me.pnlCalcRishi.Location = New System.Drawing.Point(4, 444)
        Me.pnlCalcRishi.Name = "pnlCalcRishi"
        Me.pnlCalcRishi.Size = New System.Drawing.Size(432, 35)
        Me.pnlCalcRishi.TabIndex = 123
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Flat
        Me.JalnorexLine44.LineWidth = 2
        Me.JalnorexLine44.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(428, 2)
        Me.JalnorexLine44.TabIndex = 2308
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Flat
        Me.JalnorexLine51.LineWidth = 2
        Me.JalnorexLine51.Location = New System.Drawing.Point(0, 33)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(428, 2)
        Me.JalnorexLine51.TabIndex = 2307
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine50.LineWidth = 2
        Me.JalnorexLine50.Location = New System.Drawing.Point(428, 0)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(2, 35)
        Me.JalnorexLine50.TabIndex = 2306
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(2, 34)
        Me.JalnorexLine33.TabIndex = 2304
        Me.JalnorexLine33.TabStop = False
        '
        'lblCalcRishi
        '
        Appearance289.TextHAlignAsString = "Center"
        Appearance289.TextVAlignAsString = "Middle"
        Me.lblCalcRishi.Appearance = Appearance289
        Me.lblCalcRishi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblCalcRishi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblCalcRishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCalcRishi.Location = New System.Drawing.Point(8, 4)
        Me.lblCalcRishi.Name = "lblCalcRishi"
        Me.lblCalcRishi.Size = New System.Drawing.Size(256, 26)
        Me.lblCalcRishi.TabIndex = 2303
        Me.lblCalcRishi.Text = "純支払利子額の計算 ( ①－② )"
        '
        'lblCalcRishi3
        '
        Appearance290.TextHAlignAsString = "Center"
        Appearance290.TextVAlignAsString = "Middle"
        Me.lblCalcRishi3.Appearance = Appearance290
        Me.lblCalcRishi3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblCalcRishi3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblCalcRishi3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCalcRishi3.Location = New System.Drawing.Point(268, 4)
        Me.lblCalcRishi3.Name = "lblCalcRishi3"
        Me.lblCalcRishi3.Size = New System.Drawing.Size(20, 26)
        Me.lblCalcRishi3.TabIndex = 2302
        Me.lblCalcRishi3.Text = "③"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine48.Location = New System.Drawing.Point(292, 0)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine48.TabIndex = 2301
        Me.JalnorexLine48.TabStop = False
        '
        'txtCalcRishi
        '
        Me.txtCalcRishi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCalcRishi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCalcRishi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtCalcRishi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalcRishi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtCalcRishi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtCalcRishi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtCalcRishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCalcRishi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtCalcRishi.Location = New System.Drawing.Point(296, 6)
        Me.txtCalcRishi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtCalcRishi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtCalcRishi.Name = "txtCalcRishi"
        Me.txtCalcRishi.ReadOnly = True
        Me.txtCalcRishi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ExitNextControl, GrapeCity.Win.Input.KeyActions.ExitPreviousControl})
        Me.txtCalcRishi.Size = New System.Drawing.Size(128, 20)
        Me.txtCalcRishi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtCalcRishi.TabIndex = 0
        Me.txtCalcRishi.TabStop = False
        Me.txtCalcRishi.Value = Nothing
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Flat
        Me.JalnorexLine49.Location = New System.Drawing.Point(0, -1)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(428, 1)
        Me.JalnorexLine49.TabIndex = 2297
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Flat
        Me.JalnorexLine41.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(427, 1)
        Me.JalnorexLine41.TabIndex = 2307
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineColor = System.Drawing.Color.Transparent
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Down_Right_Lost_Space
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(430, 34)
        Me.JalnorexLine47.TabIndex = 975
        Me.JalnorexLine47.TabStop = False
        '
        'lblFukaKagakuKeisan
        '
        Me.lblFukaKagakuKeisan.Location = New System.Drawing.Point(12, 4)
        Me.lblFukaKagakuKeisan.Name = "lblFukaKagakuKeisan"
        Me.lblFukaKagakuKeisan.Size = New System.Drawing.Size(796, 22)
        Me.lblFukaKagakuKeisan.TabIndex = 0
        '
        'lblJigyoYoshikiKbn
        '
        Appearance291.TextHAlignAsString = "Left"
        Appearance291.TextVAlignAsString = "Middle"
        Me.lblJigyoYoshikiKbn.Appearance = Appearance291
        Me.lblJigyoYoshikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoYoshikiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblJigyoYoshikiKbn.Location = New System.Drawing.Point(385, 8)
        Me.lblJigyoYoshikiKbn.Name = "lblJigyoYoshikiKbn"
        Me.lblJigyoYoshikiKbn.Size = New System.Drawing.Size(68, 20)
        Me.lblJigyoYoshikiKbn.TabIndex = 1720
        Me.lblJigyoYoshikiKbn.Text = "事業区分"
        '
        'cboJigyoYoshikiKbn
        '
        Me.cboJigyoYoshikiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboJigyoYoshikiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, CType("所得等課税事業(第1号)", Object), Nothing, CType("0", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, CType("電気供給業(第3号)", Object), CType("", Object), CType("1", Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboJigyoYoshikiKbn.Location = New System.Drawing.Point(459, 8)
        Me.cboJigyoYoshikiKbn.MaxDropDownItems = 15
        Me.cboJigyoYoshikiKbn.Name = "cboJigyoYoshikiKbn"
        Me.cboJigyoYoshikiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ExitNextControl, GrapeCity.Win.Input.KeyActions.ExitPreviousControl})
        Me.cboJigyoYoshikiKbn.Size = New System.Drawing.Size(154, 20)
        Me.cboJigyoYoshikiKbn.TabIndex = 0
        Me.cboJigyoYoshikiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboJigyoYoshikiKbn.Value = ""
        '
        'HtsPaymentDebitForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblJigyoYoshikiKbn)
        Me.Controls.Add(Me.cboJigyoYoshikiKbn)
        Me.Controls.Add(Me.DetailPanel)
        Me.Controls.Add(Me.pnlCalcRishi)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsC06x05x04"
        Me.ReportClassName = New String() {"HtsC06x05x04Edit"}
        Me.Size = New System.Drawing.Size(856, 595)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlCalcRishi, 0)
        Me.Controls.SetChildIndex(Me.DetailPanel, 0)
        Me.Controls.SetChildIndex(Me.cboJigyoYoshikiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoYoshikiKbn, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.DetailPanel.ResumeLayout(False)
        CType(Me.txtUkeRishiTatol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKin10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeRishi10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeKbn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKin09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeRishi09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeKbn09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKin08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeRishi08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeKbn08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKin07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeRishi07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeKbn07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKin06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeRishi06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeKbn06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKin05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeRishi05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeKbn05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKin04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeRishi04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeKbn04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKin03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeRishi03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeKbn03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKin02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeRishi02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeKbn02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKin01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeRishi01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUkeKbn01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiRishiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariireKin10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiRishi10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiKbn10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariireKin09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiRishi09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiKbn09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariireKin08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiRishi08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiKbn08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariireKin07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiRishi07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiKbn07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariireKin06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiRishi06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiKbn06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariireKin05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiRishi05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiKbn05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariireKin04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiRishi04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiKbn04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariireKin03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiRishi03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiKbn03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariireKin02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiRishi02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiKbn02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariireKin01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiRishi01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiKbn01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCalcRishi.ResumeLayout(False)
        CType(Me.txtCalcRishi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJigyoYoshikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
