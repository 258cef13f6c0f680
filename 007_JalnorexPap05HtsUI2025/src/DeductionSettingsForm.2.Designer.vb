Partial Class frmHtsC06x05x06x03
    Inherits frmHtsTreePageBase

    '''<summary>
    '''フォームを初期化します
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlMiddle5
        '
        Me.pnlMiddle5.Controls.Add(Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku)
        Me.pnlMiddle5.Controls.Add(Me.txtTokuteiKikanJigyoNendoTsukisuBunshi)
        Me.pnlMiddle5.Controls.Add(Me.txtTokuteiKikanJigyoNendoTsukisuBunbo)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine75)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine77)
        Me.pnlMiddle5.Controls.Add(Me.lblTokuteiKikanJigyoNendoTsukisu2)
        Me.pnlMiddle5.Controls.Add(Me.lblTokuteiKikanJigyoNendoTsukisu1)
        Me.pnlMiddle5.Controls.Add(Me.txtTokuteiKikanJigyoNendoTo)
        Me.pnlMiddle5.Controls.Add(Me.txtZenJigyoNendoJigyoNendoTo)
        Me.pnlMiddle5.Controls.Add(Me.txtTokuteiKikanJigyoNendoFrom)
        Me.pnlMiddle5.Controls.Add(Me.txtZenJigyoNendoJigyoNendoFrom)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine78)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine80)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine81)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine82)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine83)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine84)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine86)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine92)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine103)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine105)
        Me.pnlMiddle5.Controls.Add(Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku)
        Me.pnlMiddle5.Controls.Add(Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku)
        Me.pnlMiddle5.Controls.Add(Me.txtTokuteiKyuyoTashaShiharaiGaku)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine106)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine107)
        Me.pnlMiddle5.Controls.Add(Me.txtTokuteiKoyoshaKyuyoShikyuGaku)
        Me.pnlMiddle5.Controls.Add(Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku)
        Me.pnlMiddle5.Controls.Add(Me.txtTekiyoKyuyoTashaShiharaiGaku)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine108)
        Me.pnlMiddle5.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku3)
        Me.pnlMiddle5.Controls.Add(Me.lblTekiyoNendoNo)
        Me.pnlMiddle5.Controls.Add(Me.lblZenJigyoNendoNo)
        Me.pnlMiddle5.Controls.Add(Me.lblKeizokuKoyoshaShikyu)
        Me.pnlMiddle5.Controls.Add(Me.lblKeizokuKoyoshaHikaku)
        Me.pnlMiddle5.Controls.Add(Me.lblTekiyoNendo)
        Me.pnlMiddle5.Controls.Add(Me.lblZenJigyoNendo)
        Me.pnlMiddle5.Controls.Add(Me.lblTokuteiKoyoshaKyuyoShikyuGakuYen)
        Me.pnlMiddle5.Controls.Add(Me.lblKeizokuKoyoshaKyuyoto)
        Me.pnlMiddle5.Controls.Add(Me.lblJigyoNendoRenketsu)
        Me.pnlMiddle5.Controls.Add(Me.lblKeizokuKoyoshaKingaku1)
        Me.pnlMiddle5.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku1)
        Me.pnlMiddle5.Controls.Add(Me.lblTekiyoKoyoshaKyuyoShikyuGakuYen)
        Me.pnlMiddle5.Controls.Add(Me.lblTokuteiKikan)
        Me.pnlMiddle5.Controls.Add(Me.lblTokuteiKikanNo)
        Me.pnlMiddle5.Controls.Add(Me.lblKoyoshaKyuyoShikyuGaku)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine109)
        Me.pnlMiddle5.Controls.Add(Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku2)
        Me.pnlMiddle5.Controls.Add(Me.lblZenJigyoNendoKoyoshaKyuyoShikyuGakuYen)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine110)
        Me.pnlMiddle5.Controls.Add(Me.JalnorexLine111)
        Me.pnlMiddle5.Controls.Add(Me.lblTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuYen)
        Me.pnlMiddle5.Location = New System.Drawing.Point(1, 991)
        Me.pnlMiddle5.Name = "pnlMiddle5"
        Me.pnlMiddle5.Size = New System.Drawing.Size(820, 518)
        Me.pnlMiddle5.TabIndex = 6
        '
        'lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4
        '
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4.IsEllipse = True
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4.Location = New System.Drawing.Point(71, 498)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4.Name = "lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4.TabIndex = 2475
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4.TabStop = False
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4.Text = "32"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6
        '
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6.IsEllipse = True
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6.Location = New System.Drawing.Point(157, 498)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6.Name = "lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6.Size = New System.Drawing.Size(14, 14)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6.TabIndex = 2474
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6.TabStop = False
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6.Text = "33"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5
        '
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5.IsEllipse = True
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5.Location = New System.Drawing.Point(124, 498)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5.Name = "lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5.Size = New System.Drawing.Size(14, 14)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5.TabIndex = 2473
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5.TabStop = False
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5.Text = "32"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGaku5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTokuteiKikanJigyoNendoTsukisu3
        '
        Me.lblTokuteiKikanJigyoNendoTsukisu3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKikanJigyoNendoTsukisu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblTokuteiKikanJigyoNendoTsukisu3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokuteiKikanJigyoNendoTsukisu3.IsEllipse = True
        Me.lblTokuteiKikanJigyoNendoTsukisu3.Location = New System.Drawing.Point(87, 429)
        Me.lblTokuteiKikanJigyoNendoTsukisu3.Name = "lblTokuteiKikanJigyoNendoTsukisu3"
        Me.lblTokuteiKikanJigyoNendoTsukisu3.Size = New System.Drawing.Size(14, 14)
        Me.lblTokuteiKikanJigyoNendoTsukisu3.TabIndex = 2472
        Me.lblTokuteiKikanJigyoNendoTsukisu3.TabStop = False
        Me.lblTokuteiKikanJigyoNendoTsukisu3.Text = "28"
        Me.lblTokuteiKikanJigyoNendoTsukisu3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiGaku5
        '
        Me.lblSashihikiGaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblSashihikiGaku5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiGaku5.IsEllipse = True
        Me.lblSashihikiGaku5.Location = New System.Drawing.Point(156, 369)
        Me.lblSashihikiGaku5.Name = "lblSashihikiGaku5"
        Me.lblSashihikiGaku5.Size = New System.Drawing.Size(14, 14)
        Me.lblSashihikiGaku5.TabIndex = 2471
        Me.lblSashihikiGaku5.TabStop = False
        Me.lblSashihikiGaku5.Text = "31"
        Me.lblSashihikiGaku5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiGaku4
        '
        Me.lblSashihikiGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblSashihikiGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiGaku4.IsEllipse = True
        Me.lblSashihikiGaku4.Location = New System.Drawing.Point(118, 369)
        Me.lblSashihikiGaku4.Name = "lblSashihikiGaku4"
        Me.lblSashihikiGaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblSashihikiGaku4.TabIndex = 2470
        Me.lblSashihikiGaku4.TabStop = False
        Me.lblSashihikiGaku4.Text = "30"
        Me.lblSashihikiGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiGaku3
        '
        Me.lblSashihikiGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblSashihikiGaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiGaku3.IsEllipse = True
        Me.lblSashihikiGaku3.Location = New System.Drawing.Point(84, 369)
        Me.lblSashihikiGaku3.Name = "lblSashihikiGaku3"
        Me.lblSashihikiGaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblSashihikiGaku3.TabIndex = 2469
        Me.lblSashihikiGaku3.TabStop = False
        Me.lblSashihikiGaku3.Text = "29"
        Me.lblSashihikiGaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo
        '
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.IsEllipse = True
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.Location = New System.Drawing.Point(253, 480)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.Name = "lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.TabIndex = 2468
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.TabStop = False
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.Text = "34"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKoyoshaKyuyoShikyuGakuNo
        '
        Me.lblKoyoshaKyuyoShikyuGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKoyoshaKyuyoShikyuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoyoshaKyuyoShikyuGakuNo.IsEllipse = True
        Me.lblKoyoshaKyuyoShikyuGakuNo.Location = New System.Drawing.Point(253, 171)
        Me.lblKoyoshaKyuyoShikyuGakuNo.Name = "lblKoyoshaKyuyoShikyuGakuNo"
        Me.lblKoyoshaKyuyoShikyuGakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblKoyoshaKyuyoShikyuGakuNo.TabIndex = 2467
        Me.lblKoyoshaKyuyoShikyuGakuNo.TabStop = False
        Me.lblKoyoshaKyuyoShikyuGakuNo.Text = "29"
        Me.lblKoyoshaKyuyoShikyuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTokuteiKikanJigyoNendoTsukisuNo
        '
        Me.lblTokuteiKikanJigyoNendoTsukisuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiKikanJigyoNendoTsukisuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblTokuteiKikanJigyoNendoTsukisuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokuteiKikanJigyoNendoTsukisuNo.IsEllipse = True
        Me.lblTokuteiKikanJigyoNendoTsukisuNo.Location = New System.Drawing.Point(253, 417)
        Me.lblTokuteiKikanJigyoNendoTsukisuNo.Name = "lblTokuteiKikanJigyoNendoTsukisuNo"
        Me.lblTokuteiKikanJigyoNendoTsukisuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblTokuteiKikanJigyoNendoTsukisuNo.TabIndex = 2466
        Me.lblTokuteiKikanJigyoNendoTsukisuNo.TabStop = False
        Me.lblTokuteiKikanJigyoNendoTsukisuNo.Text = "33"
        Me.lblTokuteiKikanJigyoNendoTsukisuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiGakuNo
        '
        Me.lblSashihikiGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblSashihikiGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiGakuNo.IsEllipse = True
        Me.lblSashihikiGakuNo.Location = New System.Drawing.Point(253, 357)
        Me.lblSashihikiGakuNo.Name = "lblSashihikiGakuNo"
        Me.lblSashihikiGakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblSashihikiGakuNo.TabIndex = 2465
        Me.lblSashihikiGakuNo.TabStop = False
        Me.lblSashihikiGakuNo.Text = "32"
        Me.lblSashihikiGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKoyoAnteiJoseiGakuNo
        '
        Me.lblKoyoAnteiJoseiGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiJoseiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKoyoAnteiJoseiGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoyoAnteiJoseiGakuNo.IsEllipse = True
        Me.lblKoyoAnteiJoseiGakuNo.Location = New System.Drawing.Point(253, 295)
        Me.lblKoyoAnteiJoseiGakuNo.Name = "lblKoyoAnteiJoseiGakuNo"
        Me.lblKoyoAnteiJoseiGakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblKoyoAnteiJoseiGakuNo.TabIndex = 2464
        Me.lblKoyoAnteiJoseiGakuNo.TabStop = False
        Me.lblKoyoAnteiJoseiGakuNo.Text = "31"
        Me.lblKoyoAnteiJoseiGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKeizokuKoyoshaKingakuNo
        '
        Me.lblKeizokuKoyoshaKingakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKeizokuKoyoshaKingakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeizokuKoyoshaKingakuNo.IsEllipse = True
        Me.lblKeizokuKoyoshaKingakuNo.Location = New System.Drawing.Point(253, 233)
        Me.lblKeizokuKoyoshaKingakuNo.Name = "lblKeizokuKoyoshaKingakuNo"
        Me.lblKeizokuKoyoshaKingakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblKeizokuKoyoshaKingakuNo.TabIndex = 2463
        Me.lblKeizokuKoyoshaKingakuNo.TabStop = False
        Me.lblKeizokuKoyoshaKingakuNo.Text = "30"
        Me.lblKeizokuKoyoshaKingakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoNendoRenketsuNo
        '
        Me.lblJigyoNendoRenketsuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoNendoRenketsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblJigyoNendoRenketsuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoNendoRenketsuNo.IsEllipse = True
        Me.lblJigyoNendoRenketsuNo.Location = New System.Drawing.Point(253, 109)
        Me.lblJigyoNendoRenketsuNo.Name = "lblJigyoNendoRenketsuNo"
        Me.lblJigyoNendoRenketsuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblJigyoNendoRenketsuNo.TabIndex = 2462
        Me.lblJigyoNendoRenketsuNo.TabStop = False
        Me.lblJigyoNendoRenketsuNo.Text = "28"
        Me.lblJigyoNendoRenketsuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTokuteiSashihikiGaku
        '
        Me.txtTokuteiSashihikiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiSashihikiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiSashihikiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokuteiSashihikiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiSashihikiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiSashihikiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiSashihikiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiSashihikiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiSashihikiGaku.Location = New System.Drawing.Point(672, 354)
        Me.txtTokuteiSashihikiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiSashihikiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiSashihikiGaku.Name = "txtTokuteiSashihikiGaku"
        Me.txtTokuteiSashihikiGaku.ReadOnly = True
        Me.txtTokuteiSashihikiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokuteiSashihikiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiSashihikiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiSashihikiGaku.TabIndex = 18
        Me.txtTokuteiSashihikiGaku.TabStop = False
        Me.txtTokuteiSashihikiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiSashihikiGaku.Value = Nothing
        '
        'txtZenJigyoNendoSashihikiGaku
        '
        Me.txtZenJigyoNendoSashihikiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenJigyoNendoSashihikiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoSashihikiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZenJigyoNendoSashihikiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenJigyoNendoSashihikiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoSashihikiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoSashihikiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoSashihikiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoSashihikiGaku.Location = New System.Drawing.Point(490, 354)
        Me.txtZenJigyoNendoSashihikiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoSashihikiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoSashihikiGaku.Name = "txtZenJigyoNendoSashihikiGaku"
        Me.txtZenJigyoNendoSashihikiGaku.ReadOnly = True
        Me.txtZenJigyoNendoSashihikiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenJigyoNendoSashihikiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoSashihikiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoSashihikiGaku.TabIndex = 11
        Me.txtZenJigyoNendoSashihikiGaku.TabStop = False
        Me.txtZenJigyoNendoSashihikiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenJigyoNendoSashihikiGaku.Value = Nothing
        '
        'txtTekiyoSashihikiGaku
        '
        Me.txtTekiyoSashihikiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyoSashihikiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekiyoSashihikiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTekiyoSashihikiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyoSashihikiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTekiyoSashihikiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoSashihikiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoSashihikiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTekiyoSashihikiGaku.Location = New System.Drawing.Point(302, 354)
        Me.txtTekiyoSashihikiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoSashihikiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoSashihikiGaku.Name = "txtTekiyoSashihikiGaku"
        Me.txtTekiyoSashihikiGaku.ReadOnly = True
        Me.txtTekiyoSashihikiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTekiyoSashihikiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoSashihikiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoSashihikiGaku.TabIndex = 4
        Me.txtTekiyoSashihikiGaku.TabStop = False
        Me.txtTekiyoSashihikiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekiyoSashihikiGaku.Value = Nothing
        '
        'lblKeizokuKoyoshaKingaku2
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKingaku2.Appearance = Appearance19
        Me.lblKeizokuKoyoshaKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKingaku2.JustifyFull = True
        Me.lblKeizokuKoyoshaKingaku2.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoshaKingaku2.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoshaKingaku2.Location = New System.Drawing.Point(2, 242)
        Me.lblKeizokuKoyoshaKingaku2.Name = "lblKeizokuKoyoshaKingaku2"
        Me.lblKeizokuKoyoshaKingaku2.Size = New System.Drawing.Size(82, 28)
        Me.lblKeizokuKoyoshaKingaku2.TabIndex = 2328
        Me.lblKeizokuKoyoshaKingaku2.Text = "を受ける金額"
        '
        'lblSashihikiGaku2
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblSashihikiGaku2.Appearance = Appearance20
        Me.lblSashihikiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiGaku2.JustifyFull = True
        Me.lblSashihikiGaku2.JustifyPaddingLeft = 1
        Me.lblSashihikiGaku2.JustifyPaddingRight = 1
        Me.lblSashihikiGaku2.Location = New System.Drawing.Point(82, 367)
        Me.lblSashihikiGaku2.Name = "lblSashihikiGaku2"
        Me.lblSashihikiGaku2.Size = New System.Drawing.Size(87, 20)
        Me.lblSashihikiGaku2.TabIndex = 2327
        Me.lblSashihikiGaku2.Text = "    -     +    "
        '
        'lblSashihikiGaku1
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblSashihikiGaku1.Appearance = Appearance21
        Me.lblSashihikiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiGaku1.JustifyFull = True
        Me.lblSashihikiGaku1.JustifyPaddingLeft = 1
        Me.lblSashihikiGaku1.JustifyPaddingRight = 1
        Me.lblSashihikiGaku1.Location = New System.Drawing.Point(77, 341)
        Me.lblSashihikiGaku1.Name = "lblSashihikiGaku1"
        Me.lblSashihikiGaku1.Size = New System.Drawing.Size(97, 20)
        Me.lblSashihikiGaku1.TabIndex = 2326
        Me.lblSashihikiGaku1.Text = "差引"
        '
        'lblKoyoAnteiJoseiGaku
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiJoseiGaku.Appearance = Appearance22
        Me.lblKoyoAnteiJoseiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiJoseiGaku.JustifyFull = True
        Me.lblKoyoAnteiJoseiGaku.JustifyPaddingLeft = 1
        Me.lblKoyoAnteiJoseiGaku.JustifyPaddingRight = 1
        Me.lblKoyoAnteiJoseiGaku.Location = New System.Drawing.Point(2, 271)
        Me.lblKoyoAnteiJoseiGaku.Name = "lblKoyoAnteiJoseiGaku"
        Me.lblKoyoAnteiJoseiGaku.Size = New System.Drawing.Size(246, 60)
        Me.lblKoyoAnteiJoseiGaku.TabIndex = 2325
        Me.lblKoyoAnteiJoseiGaku.Text = "同上のうち雇用安定助成金額"
        '
        'txtTokuteiKoyoAnteiJoseiGaku
        '
        Me.txtTokuteiKoyoAnteiJoseiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKoyoAnteiJoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokuteiKoyoAnteiJoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKoyoAnteiJoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKoyoAnteiJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKoyoAnteiJoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKoyoAnteiJoseiGaku.Location = New System.Drawing.Point(672, 292)
        Me.txtTokuteiKoyoAnteiJoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKoyoAnteiJoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKoyoAnteiJoseiGaku.Name = "txtTokuteiKoyoAnteiJoseiGaku"
        Me.txtTokuteiKoyoAnteiJoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokuteiKoyoAnteiJoseiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiKoyoAnteiJoseiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKoyoAnteiJoseiGaku.TabIndex = 17
        Me.txtTokuteiKoyoAnteiJoseiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokuteiKoyoAnteiJoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKoyoAnteiJoseiGaku.Value = Nothing
        '
        'txtZenJigyoNendoKoyoAnteiJoseiGaku
        '
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Location = New System.Drawing.Point(490, 292)
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Name = "txtZenJigyoNendoKoyoAnteiJoseiGaku"
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.TabIndex = 10
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Value = Nothing
        '
        'txtTekiyoKoyoAnteiJoseiGaku
        '
        Me.txtTekiyoKoyoAnteiJoseiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekiyoKoyoAnteiJoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTekiyoKoyoAnteiJoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKoyoAnteiJoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKoyoAnteiJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoKoyoAnteiJoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKoyoAnteiJoseiGaku.Location = New System.Drawing.Point(302, 292)
        Me.txtTekiyoKoyoAnteiJoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoKoyoAnteiJoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoKoyoAnteiJoseiGaku.Name = "txtTekiyoKoyoAnteiJoseiGaku"
        Me.txtTekiyoKoyoAnteiJoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTekiyoKoyoAnteiJoseiGaku.Size = New System.Drawing.Size(126, 20)

    End Sub

End Class
