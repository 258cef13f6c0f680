Partial Class frmHtsB01Jiyo
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '各種コントロールの初期化
        'txtChihoGaikokuKojoGaku
        Me.txtChihoGaikokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtChihoGaikokuKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtChihoGaikokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoGaikokuKojoGaku.TabIndex = 2
        Me.txtChihoGaikokuKojoGaku.TabStop = False
        Me.txtChihoGaikokuKojoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoGaikokuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoGaikokuKojoGaku.Value = Nothing
        'txtChihoGaikokuZeiGaku
        Me.txtChihoGaikokuZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoGaikokuZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoGaikokuZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.All
        Me.txtChihoGaikokuZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoGaikokuZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoGaikokuZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoGaikokuZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoGaikokuZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoGaikokuZeiGaku.Location = New System.Drawing.Point(269, 52)
        Me.txtChihoGaikokuZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoGaikokuZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoGaikokuZeiGaku.Name = "txtChihoGaikokuZeiGaku"
        Me.txtChihoGaikokuZeiGaku.ReadOnly = True
        Me.txtChihoGaikokuZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtChihoGaikokuZeiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtChihoGaikokuZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoGaikokuZeiGaku.TabIndex = 1
        Me.txtChihoGaikokuZeiGaku.TabStop = False
        Me.txtChihoGaikokuZeiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoGaikokuZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoGaikokuZeiGaku.Value = Nothing
        'lblChihoGaikokuZeiGaku1
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblChihoGaikokuZeiGaku1.Appearance = Appearance1
        Me.lblChihoGaikokuZeiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoGaikokuZeiGaku1.JustifyFull = True
        Me.lblChihoGaikokuZeiGaku1.Location = New System.Drawing.Point(26, 43)
        Me.lblChihoGaikokuZeiGaku1.Name = "lblChihoGaikokuZeiGaku1"
        Me.lblChihoGaikokuZeiGaku1.Size = New System.Drawing.Size(200, 17)
        Me.lblChihoGaikokuZeiGaku1.TabIndex = 474
        Me.lblChihoGaikokuZeiGaku1.Text = "外 国 税 額"
        'JalnorexLine52
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine52.Location = New System.Drawing.Point(1, 152)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine52.TabIndex = 1018
        Me.JalnorexLine52.TabStop = False
        'JalnorexLine53
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine53.Location = New System.Drawing.Point(262, 31)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine53.TabIndex = 1019
        Me.JalnorexLine53.TabStop = False
        'JalnorexLine54
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine54.Location = New System.Drawing.Point(0, 30)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine54.TabIndex = 473
        Me.JalnorexLine54.TabStop = False
        'JalnorexLine55
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine55.Location = New System.Drawing.Point(-2, 91)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(413, 1)
        Me.JalnorexLine55.TabIndex = 476
        Me.JalnorexLine55.TabStop = False
        'lblChihoGaikokuZeiGaku2
        Me.lblChihoGaikokuZeiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoGaikokuZeiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoGaikokuZeiGaku2.Location = New System.Drawing.Point(53, 66)
        Me.lblChihoGaikokuZeiGaku2.Name = "lblChihoGaikokuZeiGaku2"
        Me.lblChihoGaikokuZeiGaku2.Size = New System.Drawing.Size(169, 16)
        Me.lblChihoGaikokuZeiGaku2.TabIndex = 475
        Me.lblChihoGaikokuZeiGaku2.Text = "(別表六(二) 「56」)"
        'JalnorexLine56
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine56.Location = New System.Drawing.Point(243, 30)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine56.TabIndex = 1017
        Me.JalnorexLine56.TabStop = False
        'lblNoChihoGaikokuKojoGaku
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNoChihoGaikokuKojoGaku.Appearance = Appearance2
        Me.lblNoChihoGaikokuKojoGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoChihoGaikokuKojoGaku.Location = New System.Drawing.Point(243, 112)
        Me.lblNoChihoGaikokuKojoGaku.Name = "lblNoChihoGaikokuKojoGaku"
        Me.lblNoChihoGaikokuKojoGaku.Size = New System.Drawing.Size(21, 21)
        Me.lblNoChihoGaikokuKojoGaku.TabIndex = 1021
        Me.lblNoChihoGaikokuKojoGaku.Text = "66"
        'lblChihoGaikokuKojoGaku2
        Me.lblChihoGaikokuKojoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoGaikokuKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoGaikokuKojoGaku2.Location = New System.Drawing.Point(107, 129)
        Me.lblChihoGaikokuKojoGaku2.Name = "lblChihoGaikokuKojoGaku2"
        Me.lblChihoGaikokuKojoGaku2.Size = New System.Drawing.Size(40, 17)
        Me.lblChihoGaikokuKojoGaku2.TabIndex = 478
        Me.lblChihoGaikokuKojoGaku2.Text = "(37)"
        'lblChihoGaikokuKojoGaku1
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblChihoGaikokuKojoGaku1.Appearance = Appearance3
        Me.lblChihoGaikokuKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoGaikokuKojoGaku1.JustifyFull = True
        Me.lblChihoGaikokuKojoGaku1.Location = New System.Drawing.Point(26, 106)
        Me.lblChihoGaikokuKojoGaku1.Name = "lblChihoGaikokuKojoGaku1"
        Me.lblChihoGaikokuKojoGaku1.Size = New System.Drawing.Size(200, 17)
        Me.lblChihoGaikokuKojoGaku1.TabIndex = 477
        Me.lblChihoGaikokuKojoGaku1.Text = "控 除 し た 金 額"
        'lblNoChihoGaikokuZeiGaku
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNoChihoGaikokuZeiGaku.Appearance = Appearance4
        Me.lblNoChihoGaikokuZeiGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoChihoGaikokuZeiGaku.Location = New System.Drawing.Point(243, 52)
        Me.lblNoChihoGaikokuZeiGaku.Name = "lblNoChihoGaikokuZeiGaku"
        Me.lblNoChihoGaikokuZeiGaku.Size = New System.Drawing.Size(21, 21)
        Me.lblNoChihoGaikokuZeiGaku.TabIndex = 1020
        Me.lblNoChihoGaikokuZeiGaku.Text = "65"
        'lblNoChihoKojoRemainderKingaku
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNoChihoKojoRemainderKingaku.Appearance = Appearance5
        Me.lblNoChihoKojoRemainderKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoChihoKojoRemainderKingaku.Location = New System.Drawing.Point(653, 79)
        Me.lblNoChihoKojoRemainderKingaku.Name = "lblNoChihoKojoRemainderKingaku"
        Me.lblNoChihoKojoRemainderKingaku.Size = New System.Drawing.Size(21, 21)
        Me.lblNoChihoKojoRemainderKingaku.TabIndex = 1029
        Me.lblNoChihoKojoRemainderKingaku.Text = "67"
        'lblSub5Title
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSub5Title.Appearance = Appearance6
        Me.lblSub5Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub5Title.Location = New System.Drawing.Point(0, 3)
        Me.lblSub5Title.Name = "lblSub5Title"
        Me.lblSub5Title.Size = New System.Drawing.Size(818, 26)
        Me.lblSub5Title.TabIndex = 471
        Me.lblSub5Title.Text = "地 方 法 人 税 額 に 係 る 外 国 税 額 の 控 除 額 の 計 算"
        'gpbKoteiGuide
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance7
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 3
        'lblKoteiGuide
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 10
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        'lblTitle
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(512, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "別表一　各事業年度の所得に係る申告書－内国法人の分（次葉）"
        'btnReCalc
        Me.btnReCalc.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnReCalc.ExecuteEnterClick = False
        Me.btnReCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReCalc.Location = New System.Drawing.Point(696, 34)
        Me.btnReCalc.MoveShiftEnter = True
        Me.btnReCalc.Name = "btnReCalc"
        Me.btnReCalc.Size = New System.Drawing.Size(150, 26)
        Me.btnReCalc.TabIndex = 0
        Me.btnReCalc.TabStop = False
        Me.btnReCalc.Text = "再計算・再表示"
        Me.btnReCalc.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        'ShuseiShinkokuTreePage
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.btnReCalc)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB01Jiyo"
        Me.ReportClassName = New String() {"HtsB01JiyoEdit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.btnReCalc, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlSub1.ResumeLayout(False)
        CType(Me.txtTokureiOverBillionJigyoNendoTsukiRoundUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoUnderGakuJigyoNendoTsukiRoundUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShotokuRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiOverBillionRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoUnderRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherShotokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiOverBillionGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoUnderPercentGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiOverBillion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoUnderGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSub2.ResumeLayout(False)
        CType(Me.txtChihoRyuhoHojinRateJiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShotokuHojinRateJiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoRyuhoHojinSotogakuJiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShotokuHojinSotogakuJiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoRyuhoHojinZeiJiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShotokuHojinZeiJiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSub4.ResumeLayout(False)
        CType(Me.txtTochiJotoZei33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTochiJotoZei322, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTochiJotoZei32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSub3.ResumeLayout(False)
        Me.pnlSub3x2.ResumeLayout(False)
        CType(Me.txtChihoShuseiNofuZeiJiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShuseiKampuJiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShuseiChukanKampuJiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoShuseiKakuteiHojinZeiJiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuseiNofuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuseiNofuZeiSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuseiKampuGakuSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuseiKampuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuseiHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSub5.ResumeLayout(False)
        CType(Me.txtChihoKojoRemainderKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoGaikokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoGaikokuZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
