Partial Class frmHtsC06x05x06x03
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKimatsuShihonkinGaku
        '
        Me.txtKimatsuShihonkinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonkinGaku.TabIndex = 1
        Me.txtKimatsuShihonkinGaku.TabStop = False
        Me.txtKimatsuShihonkinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsuShihonkinGaku.Value = Nothing
        '
        'lblKimatsuShihonkinGaku
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonkinGaku.Appearance = Appearance40
        Me.lblKimatsuShihonkinGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKimatsuShihonkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonkinGaku.JustifyFull = True
        Me.lblKimatsuShihonkinGaku.Location = New System.Drawing.Point(2, 12)
        Me.lblKimatsuShihonkinGaku.Name = "lblKimatsuShihonkinGaku"
        Me.lblKimatsuShihonkinGaku.Size = New System.Drawing.Size(246, 16)
        Me.lblKimatsuShihonkinGaku.TabIndex = 2416
        Me.lblKimatsuShihonkinGaku.Text = "期末現在の資本金の額又は出資金の額"
        '
        'lblTekiyoKahiKbn
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblTekiyoKahiKbn.Appearance = Appearance41
        Me.lblTekiyoKahiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekiyoKahiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKahiKbn.JustifyFull = True
        Me.lblTekiyoKahiKbn.Location = New System.Drawing.Point(412, 28)
        Me.lblTekiyoKahiKbn.Name = "lblTekiyoKahiKbn"
        Me.lblTekiyoKahiKbn.Size = New System.Drawing.Size(246, 22)
        Me.lblTekiyoKahiKbn.TabIndex = 2413
        Me.lblTekiyoKahiKbn.Text = "適用可否"
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.Location = New System.Drawing.Point(0, 78)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine63.TabIndex = 2257
        Me.JalnorexLine63.TabStop = False
        '
        'lblKimatsuJughoinSu
        '
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblKimatsuJughoinSu.Appearance = Appearance42
        Me.lblKimatsuJughoinSu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKimatsuJughoinSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuJughoinSu.JustifyFull = True
        Me.lblKimatsuJughoinSu.Location = New System.Drawing.Point(2, 50)
        Me.lblKimatsuJughoinSu.Name = "lblKimatsuJughoinSu"
        Me.lblKimatsuJughoinSu.Size = New System.Drawing.Size(246, 16)
        Me.lblKimatsuJughoinSu.TabIndex = 1322
        Me.lblKimatsuJughoinSu.Text = "期末現在の常時使用する従業員の数"
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine87.Location = New System.Drawing.Point(680, 0)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine87.TabIndex = 1319
        Me.JalnorexLine87.TabStop = False
        '
        'lblTekiyoKahiKbnNo
        '
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblTekiyoKahiKbnNo.Appearance = Appearance43
        Me.lblTekiyoKahiKbnNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKahiKbnNo.Location = New System.Drawing.Point(660, 1)
        Me.lblTekiyoKahiKbnNo.Name = "lblTekiyoKahiKbnNo"
        Me.lblTekiyoKahiKbnNo.Size = New System.Drawing.Size(20, 76)
        Me.lblTekiyoKahiKbnNo.TabIndex = 1317
        Me.lblTekiyoKahiKbnNo.Text = "③"
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine88.Location = New System.Drawing.Point(658, 0)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine88.TabIndex = 1313
        Me.JalnorexLine88.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine89.Location = New System.Drawing.Point(410, 0)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine89.TabIndex = 1310
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine90.Location = New System.Drawing.Point(270, 0)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine90.TabIndex = 1237
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine91.Location = New System.Drawing.Point(0, 39)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine91.TabIndex = 1246
        Me.JalnorexLine91.TabStop = False
        '
        'lblKimatsuShihonkinGakuYen
        '
        Me.lblKimatsuShihonkinGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonkinGakuYen.Appearance = Appearance44
        Me.lblKimatsuShihonkinGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonkinGakuYen.Location = New System.Drawing.Point(393, 3)
        Me.lblKimatsuShihonkinGakuYen.Name = "lblKimatsuShihonkinGakuYen"
        Me.lblKimatsuShihonkinGakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblKimatsuShihonkinGakuYen.TabIndex = 0
        Me.lblKimatsuShihonkinGakuYen.Text = "円"
        '
        'lblKimatsuJughoinSuNo
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblKimatsuJughoinSuNo.Appearance = Appearance24
        Me.lblKimatsuJughoinSuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuJughoinSuNo.Location = New System.Drawing.Point(250, 40)
        Me.lblKimatsuJughoinSuNo.Name = "lblKimatsuJughoinSuNo"
        Me.lblKimatsuJughoinSuNo.Size = New System.Drawing.Size(20, 36)
        Me.lblKimatsuJughoinSuNo.TabIndex = 0
        Me.lblKimatsuJughoinSuNo.Text = "②"
        '
        'lblKimatsuShihonkinGakuNo
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonkinGakuNo.Appearance = Appearance25
        Me.lblKimatsuShihonkinGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonkinGakuNo.Location = New System.Drawing.Point(250, 2)
        Me.lblKimatsuShihonkinGakuNo.Name = "lblKimatsuShihonkinGakuNo"
        Me.lblKimatsuShihonkinGakuNo.Size = New System.Drawing.Size(20, 36)
        Me.lblKimatsuShihonkinGakuNo.TabIndex = 0
        Me.lblKimatsuShihonkinGakuNo.Text = "①"
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine94.Location = New System.Drawing.Point(248, 0)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(1, 80)
        Me.JalnorexLine94.TabIndex = 1238
        Me.JalnorexLine94.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 2155)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(822, 2)
        Me.JalnorexLine11.TabIndex = 1282
        Me.JalnorexLine11.TabStop = False
        '
        'pnlBottom
        '
        Me.pnlBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlBottom.Controls.Add(Me.lblFukakachiKojogaku4)
        Me.pnlBottom.Controls.Add(Me.lblFukakachigaku)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine47)
        Me.pnlBottom.Controls.Add(Me.lblHoshuKyuyoGakuYen)
        Me.pnlBottom.Controls.Add(Me.lblFukakachiKojogaku6)
        Me.pnlBottom.Controls.Add(Me.lblFukakachiKojogaku7)
        Me.pnlBottom.Controls.Add(Me.lblFukakachiKojogaku5)
        Me.pnlBottom.Controls.Add(Me.lblFukakachiKojogaku3)
        Me.pnlBottom.Controls.Add(Me.lblFukakachiKojogaku2)
        Me.pnlBottom.Controls.Add(Me.lblFukakachiKojogaku1)
        Me.pnlBottom.Controls.Add(Me.lblKoyoAnteiKojogakuChoseiRate5)
        Me.pnlBottom.Controls.Add(Me.lblKoyoAnteiKojogakuChoseiRate4)
        Me.pnlBottom.Controls.Add(Me.lblKoyoAnteiKojogakuChoseiRate3)
        Me.pnlBottom.Controls.Add(Me.lblKoyoAnteiKojogakuChoseiRate2)
        Me.pnlBottom.Controls.Add(Me.lblKoyoAnteiKojogakuChoseiRate1)
        Me.pnlBottom.Controls.Add(Me.txtFukakachiKojogaku)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine48)
        Me.pnlBottom.Controls.Add(Me.txtKoyoAnteiKojogakuChoseiRateBunbo)
        Me.pnlBottom.Controls.Add(Me.txtKoyoAnteiKojogakuChoseiRateBunshi)
        Me.pnlBottom.Controls.Add(Me.txtKoyoAnteiKoyoAnteiKojogaku)
        Me.pnlBottom.Controls.Add(Me.txtHoshuKyuyoGaku)
        Me.pnlBottom.Controls.Add(Me.lblFukakachiKojogakuNo)
        Me.pnlBottom.Controls.Add(Me.lblKoyoAnteiKojogakuChoseiRateNo)
        Me.pnlBottom.Controls.Add(Me.lblKoyoAnteiKoyoAnteiKojogakuNo)
        Me.pnlBottom.Controls.Add(Me.lblHoshuKyuyoGakuNo)
        Me.pnlBottom.Controls.Add(Me.lblKoyoAnteiKoyoAnteiKojogaku2)
        Me.pnlBottom.Controls.Add(Me.lblKoyoAnteiKoyoAnteiKojogaku1)
        Me.pnlBottom.Controls.Add(Me.lblHoshuKyuyoGaku2)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine43)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine44)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine41)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine34)
        Me.pnlBottom.Controls.Add(Me.lblFukakachiKojogakuYen)
        Me.pnlBottom.Controls.Add(Me.lblHoshuKyuyoGaku1)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine56)
        Me.pnlBottom.Controls.Add(Me.JalnorexLine85)
        Me.pnlBottom.Location = New System.Drawing.Point(1, 2005)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(820, 150)
        Me.pnlBottom.TabIndex = 8
        '
        'lblFukakachiKojogaku4
        '
        Me.lblFukakachiKojogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukakachiKojogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblFukakachiKojogaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukakachiKojogaku4.IsEllipse = True
        Me.lblFukakachiKojogaku4.Location = New System.Drawing.Point(510, 120)
        Me.lblFukakachiKojogaku4.Name = "lblFukakachiKojogaku4"
        Me.lblFukakachiKojogaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblFukakachiKojogaku4.TabIndex = 2441
        Me.lblFukakachiKojogaku4.TabStop = False
        Me.lblFukakachiKojogaku4.Text = "39"
        Me.lblFukakachiKojogaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFukakachigaku
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblFukakachigaku.Appearance = Appearance26
        Me.lblFukakachigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukakachigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukakachigaku.JustifyFull = True
        Me.lblFukakachigaku.Location = New System.Drawing.Point(115, 2)
        Me.lblFukakachigaku.Name = "lblFukakachigaku"
        Me.lblFukakachigaku.Size = New System.Drawing.Size(591, 26)
        Me.lblFukakachigaku.TabIndex = 2440
        Me.lblFukakachigaku.Text = "付加価値額から控除する額の計算"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(1, 28)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine47.TabIndex = 2439
        Me.JalnorexLine47.TabStop = False
        '
        'lblHoshuKyuyoGakuYen
        '
        Me.lblHoshuKyuyoGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblHoshuKyuyoGakuYen.Appearance = Appearance27
        Me.lblHoshuKyuyoGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoshuKyuyoGakuYen.Location = New System.Drawing.Point(391, 32)
        Me.lblHoshuKyuyoGakuYen.Name = "lblHoshuKyuyoGakuYen"
        Me.lblHoshuKyuyoGakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblHoshuKyuyoGakuYen.TabIndex = 2438
        Me.lblHoshuKyuyoGakuYen.Text = "円"
        '
        'lblFukakachiKojogaku6
        '
        Me.lblFukakachiKojogaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukakachiKojogaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblFukakachiKojogaku6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukakachiKojogaku6.IsEllipse = True
        Me.lblFukakachiKojogaku6.Location = New System.Drawing.Point(588, 120)
        Me.lblFukakachiKojogaku6.Name = "lblFukakachiKojogaku6"
        Me.lblFukakachiKojogaku6.Size = New System.Drawing.Size(14, 14)
        Me.lblFukakachiKojogaku6.TabIndex = 2437
        Me.lblFukakachiKojogaku6.TabStop = False
        Me.lblFukakachiKojogaku6.Text = "43"
        Me.lblFukakachiKojogaku6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFukakachiKojogaku7
        '
        Me.lblFukakachiKojogaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukakachiKojogaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblFukakachiKojogaku7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukakachiKojogaku7.IsEllipse = True
        Me.lblFukakachiKojogaku7.Location = New System.Drawing.Point(621, 120)
        Me.lblFukakachiKojogaku7.Name = "lblFukakachiKojogaku7"
        Me.lblFukakachiKojogaku7.Size = New System.Drawing.Size(14, 14)
        Me.lblFukakachiKojogaku7.TabIndex = 2436
        Me.lblFukakachiKojogaku7.TabStop = False
        Me.lblFukakachiKojogaku7.Text = "50"
        Me.lblFukakachiKojogaku7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFukakachiKojogaku5
        '
        Me.lblFukakachiKojogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukakachiKojogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblFukakachiKojogaku5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukakachiKojogaku5.IsEllipse = True
        Me.lblFukakachiKojogaku5.Location = New System.Drawing.Point(541, 120)
        Me.lblFukakachiKojogaku5.Name = "lblFukakachiKojogaku5"
        Me.lblFukakachiKojogaku5.Size = New System.Drawing.Size(14, 14)
        Me.lblFukakachiKojogaku5.TabIndex = 2435
        Me.lblFukakachiKojogaku5.TabStop = False
        Me.lblFukakachiKojogaku5.Text = "50"
        Me.lblFukakachiKojogaku5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFukakachiKojogaku3
        '
        Me.lblFukakachiKojogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukakachiKojogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblFukakachiKojogaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukakachiKojogaku3.IsEllipse = True
        Me.lblFukakachiKojogaku3.Location = New System.Drawing.Point(481, 120)
        Me.lblFukakachiKojogaku3.Name = "lblFukakachiKojogaku3"
        Me.lblFukakachiKojogaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblFukakachiKojogaku3.TabIndex = 2434
        Me.lblFukakachiKojogaku3.TabStop = False
        Me.lblFukakachiKojogaku3.Text = "50"
        Me.lblFukakachiKojogaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFukakachiKojogaku2
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblFukakachiKojogaku2.Appearance = Appearance28
        Me.lblFukakachiKojogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukakachiKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukakachiKojogaku2.Location = New System.Drawing.Point(412, 119)
        Me.lblFukakachiKojogaku2.Name = "lblFukakachiKojogaku2"
        Me.lblFukakachiKojogaku2.Size = New System.Drawing.Size(246, 16)
        Me.lblFukakachiKojogaku2.TabIndex = 2433
        Me.lblFukakachiKojogaku2.Text = "⑮×   、　×   又は   ×"
        '
        'lblFukakachiKojogaku1
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblFukakachiKojogaku1.Appearance = Appearance29
        Me.lblFukakachiKojogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukakachiKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukakachiKojogaku1.JustifyFull = True
        Me.lblFukakachiKojogaku1.Location = New System.Drawing.Point(412, 101)
        Me.lblFukakachiKojogaku1.Name = "lblFukakachiKojogaku1"
        Me.lblFukakachiKojogaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblFukakachiKojogaku1.TabIndex = 2432
        Me.lblFukakachiKojogaku1.Text = "付加価値額からの控除額"
        '
        'lblKoyoAnteiKojogakuChoseiRate5
        '
        Me.lblKoyoAnteiKojogakuChoseiRate5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKojogakuChoseiRate5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKoyoAnteiKojogakuChoseiRate5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoyoAnteiKojogakuChoseiRate5.IsEllipse = True
        Me.lblKoyoAnteiKojogakuChoseiRate5.Location = New System.Drawing.Point(579, 62)
        Me.lblKoyoAnteiKojogakuChoseiRate5.Name = "lblKoyoAnteiKojogakuChoseiRate5"
        Me.lblKoyoAnteiKojogakuChoseiRate5.Size = New System.Drawing.Size(14, 14)
        Me.lblKoyoAnteiKojogakuChoseiRate5.TabIndex = 2431
        Me.lblKoyoAnteiKojogakuChoseiRate5.TabStop = False
        Me.lblKoyoAnteiKojogakuChoseiRate5.Text = "48"
        Me.lblKoyoAnteiKojogakuChoseiRate5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKoyoAnteiKojogakuChoseiRate4
        '
        Me.lblKoyoAnteiKojogakuChoseiRate4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKojogakuChoseiRate4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKoyoAnteiKojogakuChoseiRate4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoyoAnteiKojogakuChoseiRate4.IsEllipse = True
        Me.lblKoyoAnteiKojogakuChoseiRate4.Location = New System.Drawing.Point(539, 62)
        Me.lblKoyoAnteiKojogakuChoseiRate4.Name = "lblKoyoAnteiKojogakuChoseiRate4"
        Me.lblKoyoAnteiKojogakuChoseiRate4.Size = New System.Drawing.Size(14, 14)
        Me.lblKoyoAnteiKojogakuChoseiRate4.TabIndex = 2430
        Me.lblKoyoAnteiKojogakuChoseiRate4.TabStop = False
        Me.lblKoyoAnteiKojogakuChoseiRate4.Text = "49"
        Me.lblKoyoAnteiKojogakuChoseiRate4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKoyoAnteiKojogakuChoseiRate3
        '
        Me.lblKoyoAnteiKojogakuChoseiRate3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKojogakuChoseiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKoyoAnteiKojogakuChoseiRate3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoyoAnteiKojogakuChoseiRate3.IsEllipse = True
        Me.lblKoyoAnteiKojogakuChoseiRate3.Location = New System.Drawing.Point(504, 62)
        Me.lblKoyoAnteiKojogakuChoseiRate3.Name = "lblKoyoAnteiKojogakuChoseiRate3"
        Me.lblKoyoAnteiKojogakuChoseiRate3.Size = New System.Drawing.Size(14, 14)
        Me.lblKoyoAnteiKojogakuChoseiRate3.TabIndex = 2429
        Me.lblKoyoAnteiKojogakuChoseiRate3.TabStop = False
        Me.lblKoyoAnteiKojogakuChoseiRate3.Text = "48"
        Me.lblKoyoAnteiKojogakuChoseiRate3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKoyoAnteiKojogakuChoseiRate2
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiKojogakuChoseiRate2.Appearance = Appearance30
        Me.lblKoyoAnteiKojogakuChoseiRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKojogakuChoseiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiKojogakuChoseiRate2.JustifyPaddingLeft = 1
        Me.lblKoyoAnteiKojogakuChoseiRate2.JustifyPaddingRight = 1
        Me.lblKoyoAnteiKojogakuChoseiRate2.Location = New System.Drawing.Point(412, 61)
        Me.lblKoyoAnteiKojogakuChoseiRate2.Name = "lblKoyoAnteiKojogakuChoseiRate2"
        Me.lblKoyoAnteiKojogakuChoseiRate2.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoAnteiKojogakuChoseiRate2.TabIndex = 2428
        Me.lblKoyoAnteiKojogakuChoseiRate2.Text = "(   －   )／"
        '
        'lblKoyoAnteiKojogakuChoseiRate1
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiKojogakuChoseiRate1.Appearance = Appearance31
        Me.lblKoyoAnteiKojogakuChoseiRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKojogakuChoseiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiKojogakuChoseiRate1.JustifyFull = True
        Me.lblKoyoAnteiKojogakuChoseiRate1.Location = New System.Drawing.Point(412, 41)
        Me.lblKoyoAnteiKojogakuChoseiRate1.Name = "lblKoyoAnteiKojogakuChoseiRate1"
        Me.lblKoyoAnteiKojogakuChoseiRate1.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoAnteiKojogakuChoseiRate1.TabIndex = 2427
        Me.lblKoyoAnteiKojogakuChoseiRate1.Text = "雇用安定控除調整率"
        '
        'txtFukakachiKojogaku
        '
        Me.txtFukakachiKojogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFukakachiKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukakachiKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoText
        Me.txtFukakachiKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukakachiKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukakachiKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukakachiKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukakachiKojogaku.Location = New System.Drawing.Point(686, 106)
        Me.txtFukakachiKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukakachiKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukakachiKojogaku.Name = "txtFukakachiKojogaku"
        Me.txtFukakachiKojogaku.ReadOnly = True
        Me.txtFukakachiKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtFukakachiKojogaku.Size = New System.Drawing.Size(126, 20)
        Me.txtFukakachiKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukakachiKojogaku.TabIndex = 5
        Me.txtFukakachiKojogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtFukakachiKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFukakachiKojogaku.Value = Nothing
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(684, 59)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(130, 1)
        Me.JalnorexLine48.TabIndex = 2426
        Me.JalnorexLine48.TabStop = False
        '
        'txtKoyoAnteiKojogakuChoseiRateBunbo
        '
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.ClearAction = GrapeCity.Win.Input.ClearAction.UndoText
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.Location = New System.Drawing.Point(686, 63)
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.Name = "txtKoyoAnteiKojogakuChoseiRateBunbo"
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.ReadOnly = True
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.TabIndex = 4
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.TabStop = False
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoyoAnteiKojogakuChoseiRateBunbo.Value = Nothing
        '
        'txtKoyoAnteiKojogakuChoseiRateBunshi
        '
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.ClearAction = GrapeCity.Win.Input.ClearAction.UndoText
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.Location = New System.Drawing.Point(686, 36)
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.Name = "txtKoyoAnteiKojogakuChoseiRateBunshi"
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.ReadOnly = True
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.TabIndex = 3
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.TabStop = False
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoyoAnteiKojogakuChoseiRateBunshi.Value = Nothing
        '
        'txtKoyoAnteiKoyoAnteiKojogaku
        '
        Me.txtKoyoAnteiKoyoAnteiKojogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoAnteiKoyoAnteiKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoAnteiKoyoAnteiKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoText
        Me.txtKoyoAnteiKoyoAnteiKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoAnteiKoyoAnteiKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoAnteiKoyoAnteiKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoAnteiKoyoAnteiKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoAnteiKoyoAnteiKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoAnteiKoyoAnteiKojogaku.Location = New System.Drawing.Point(278, 106)
    End Sub

End Class
