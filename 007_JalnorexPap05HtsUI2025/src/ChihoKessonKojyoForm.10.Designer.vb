Partial Class frmHtsC06x09
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtTokiKojoGaku02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtTokiKojoGaku02.Size = New System.Drawing.Size(132, 21)
        Me.txtTokiKojoGaku02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku02.TabIndex = 14
        Me.txtTokiKojoGaku02.Value = Nothing
        Me.txtTokiKojoGaku01.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiKojoGaku01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGaku01.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtTokiKojoGaku01.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokiKojoGaku01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTokiKojoGaku01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiKojoGaku01.Location = New System.Drawing.Point(493, 124)
        Me.txtTokiKojoGaku01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGaku01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGaku01.Name = "txtTokiKojoGaku01"
        Me.txtTokiKojoGaku01.ReadOnly = True
        Me.txtTokiKojoGaku01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtTokiKojoGaku01.Size = New System.Drawing.Size(132, 21)
        Me.txtTokiKojoGaku01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGaku01.TabIndex = 8
        Me.txtTokiKojoGaku01.Value = Nothing
        appearance3.TextVAlignAsString = "Middle"
        Me.lblYen.Appearance = appearance3
        Me.lblYen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen.Location = New System.Drawing.Point(455, 111)
        Me.lblYen.Name = "lblYen"
        Me.lblYen.Size = New System.Drawing.Size(14, 16)
        Me.lblYen.TabIndex = 1829
        Me.lblYen.Text = "円"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = appearance16
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(805, 159)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(14, 16)
        Me.lblYen2.TabIndex = 1828
        Me.lblYen2.Text = "円"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = appearance17
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(631, 111)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(14, 16)
        Me.lblYen1.TabIndex = 1826
        Me.lblYen1.Text = "円"
        Me.txtKessonKingaku02.BackColor = System.Drawing.Color.White
        Me.txtKessonKingaku02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKingaku02.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKessonKingaku02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonKingaku02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKessonKingaku02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKessonKingaku02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKingaku02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKingaku02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKessonKingaku02.Location = New System.Drawing.Point(317, 172)
        Me.txtKessonKingaku02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKingaku02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKingaku02.Name = "txtKessonKingaku02"
        Me.txtKessonKingaku02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtKessonKingaku02.Size = New System.Drawing.Size(132, 20)
        Me.txtKessonKingaku02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKingaku02.TabIndex = 13
        Me.txtKessonKingaku02.Value = Nothing
        appearance18.TextVAlignAsString = "Middle"
        Me.lblBack.Appearance = appearance18
        Me.lblBack.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBack.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBack.JustifyFull = True
        Me.lblBack.Location = New System.Drawing.Point(0, 0)
        Me.lblBack.Name = "lblBack"
        Me.lblBack.Size = New System.Drawing.Size(823, 1062)
        Me.lblBack.TabIndex = 2
        Me.lblBack.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.gpbKessonkinSonkinSannyuKbn.Controls.Add(Me.optKessonkinSonkinSannyuKbn3)
        Me.gpbKessonkinSonkinSannyuKbn.Controls.Add(Me.optKessonkinSonkinSannyuKbn2)
        Me.gpbKessonkinSonkinSannyuKbn.Controls.Add(Me.optKessonkinSonkinSannyuKbn1)
        Me.gpbKessonkinSonkinSannyuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessonkinSonkinSannyuKbn.HeaderAppearance = appearance1
        Me.gpbKessonkinSonkinSannyuKbn.Location = New System.Drawing.Point(8, 32)
        Me.gpbKessonkinSonkinSannyuKbn.Name = "gpbKessonkinSonkinSannyuKbn"
        Me.gpbKessonkinSonkinSannyuKbn.Size = New System.Drawing.Size(839, 80)
        Me.gpbKessonkinSonkinSannyuKbn.TabIndex = 1
        Me.gpbKessonkinSonkinSannyuKbn.Text = "作成帳表の選択"
        Me.optKessonkinSonkinSannyuKbn3.Location = New System.Drawing.Point(16, 56)
        Me.optKessonkinSonkinSannyuKbn3.Name = "optKessonkinSonkinSannyuKbn3"
        Me.optKessonkinSonkinSannyuKbn3.Size = New System.Drawing.Size(276, 18)
        Me.optKessonkinSonkinSannyuKbn3.TabIndex = 2
        Me.optKessonkinSonkinSannyuKbn3.Text = "別表7(4)、第6号様式別表11を作成する"
        Me.optKessonkinSonkinSannyuKbn2.Location = New System.Drawing.Point(16, 36)
        Me.optKessonkinSonkinSannyuKbn2.Name = "optKessonkinSonkinSannyuKbn2"
        Me.optKessonkinSonkinSannyuKbn2.Size = New System.Drawing.Size(812, 18)
        Me.optKessonkinSonkinSannyuKbn2.TabIndex = 1
        Me.optKessonkinSonkinSannyuKbn2.Text = "別表7(3)、第6号様式別表10（※）を作成する　※e-PAPでは第6号様式別表10の作成に対応していません。" & _
            "別途作成してください。"
        Me.optKessonkinSonkinSannyuKbn1.Location = New System.Drawing.Point(16, 16)
        Me.optKessonkinSonkinSannyuKbn1.Name = "optKessonkinSonkinSannyuKbn1"
        Me.optKessonkinSonkinSannyuKbn1.Size = New System.Drawing.Size(104, 18)
        Me.optKessonkinSonkinSannyuKbn1.TabIndex = 0
        Me.optKessonkinSonkinSannyuKbn1.Text = "作成しない"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblFromTo10.Appearance = appearance2
        Me.lblFromTo10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFromTo10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFromTo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromTo10.Location = New System.Drawing.Point(153, 546)
        Me.lblFromTo10.Name = "lblFromTo10"
        Me.lblFromTo10.Size = New System.Drawing.Size(32, 41)
        Me.lblFromTo10.TabIndex = 1879
        Me.lblFromTo10.Text = "から" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "まで"
        Me.lblFromTo10.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        appearance4.TextHAlignAsString = "Left"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblJigyoYoshikiKbn.Appearance = appearance4
        Me.lblJigyoYoshikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoYoshikiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblJigyoYoshikiKbn.Location = New System.Drawing.Point(468, 8)
        Me.lblJigyoYoshikiKbn.Name = "lblJigyoYoshikiKbn"
        Me.lblJigyoYoshikiKbn.Size = New System.Drawing.Size(68, 20)
        Me.lblJigyoYoshikiKbn.TabIndex = 1716
        Me.lblJigyoYoshikiKbn.Text = "事業区分"
        Me.cboJigyoYoshikiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboJigyoYoshikiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "所得等課税事業(第1号)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "電気供給業(第3号)", "", "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboJigyoYoshikiKbn.Location = New System.Drawing.Point(542, 8)
        Me.cboJigyoYoshikiKbn.MaxDropDownItems = 15
        Me.cboJigyoYoshikiKbn.Name = "cboJigyoYoshikiKbn"
        Me.cboJigyoYoshikiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.cboJigyoYoshikiKbn.Size = New System.Drawing.Size(154, 20)
        Me.cboJigyoYoshikiKbn.TabIndex = 0
        Me.cboJigyoYoshikiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboJigyoYoshikiKbn.Value = ""
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblJigyoYoshikiKbn)
        Me.Controls.Add(Me.cboJigyoYoshikiKbn)
        Me.Controls.Add(Me.gpbKessonkinSonkinSannyuKbn)
        Me.Controls.Add(Me.pnlChihoKessonKojyo)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsC06x09"
        Me.ReportClassName = New String() {"HtsC06x09Edit"}
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlChihoKessonKojyo, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbKessonkinSonkinSannyuKbn, 0)
        Me.Controls.SetChildIndex(Me.cboJigyoYoshikiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoYoshikiKbn, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlChihoKessonKojyo.ResumeLayout(False)
        CType(Me.chkSaigaiKingaku04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSaigaiKingaku05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShotokuKojoGendoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiSoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaigaiKuriKingakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAoiroKessonKingakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaigaiKessonKingakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKessonKingaku01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKojoGendoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMaeShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKubunToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHokenKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurikoshiKojoSonshitsuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaigaiSonshitsuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSaigaiSonshitsuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaigaiStopDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriKingaku09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSaigaiKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSaigaiKingaku09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKessonKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKessonKingaku09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriKingaku08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSaigaiKingaku08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKessonKingaku08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriKingaku07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSaigaiKingaku07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKessonKingaku07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriKingaku06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSaigaiKingaku06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKessonKingaku06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriKingaku05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKessonKingaku05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriKingaku04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKessonKingaku04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriKingaku03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSaigaiKingaku03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKessonKingaku03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriKingaku02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSaigaiKingaku02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKessonKingaku02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSaigaiKingaku01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingaku01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriKingakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoKingakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriKingakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingaku09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingaku08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingaku07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingaku06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingaku05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingaku04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingaku03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonKingaku02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKessonkinSonkinSannyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessonkinSonkinSannyuKbn.ResumeLayout(False)
        CType(Me.cboJigyoYoshikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
