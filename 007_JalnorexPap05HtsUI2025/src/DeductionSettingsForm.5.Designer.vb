Partial Public Class frmHtsC06x05x06x03
    Inherits frmHtsTreePageBase


    '''<summary>
    '''Designer 変更時に変更が必要なメソッドです。
    '''コード エディターを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim AppearanceBase3 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase21 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase10 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase26 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase2 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase1 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase5 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase6 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase4 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase9 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase7 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase8 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase11 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase14 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Dim AppearanceBase12 As Infragistics.Win.AppearanceBase = New Infragistics.Win.Appearance
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKoyoshaKyuyoGakuYen)
        Me.pnlMiddle4.Controls.Add(Me.lblHikakuKyuyo)
        Me.pnlMiddle4.Location = New System.Drawing.Point(1, 679)
        Me.pnlMiddle4.Name = "pnlMiddle4"
        Me.pnlMiddle4.Size = New System.Drawing.Size(820, 313)
        Me.pnlMiddle4.TabIndex = 5
        '
        'lblHikakuJigyoTsukisu4
        '
        Me.lblHikakuJigyoTsukisu4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuJigyoTsukisu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuJigyoTsukisu4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuJigyoTsukisu4.IsEllipse = True
        Me.lblHikakuJigyoTsukisu4.Location = New System.Drawing.Point(671, 66)
        Me.lblHikakuJigyoTsukisu4.Name = "lblHikakuJigyoTsukisu4"
        Me.lblHikakuJigyoTsukisu4.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuJigyoTsukisu4.TabIndex = 2435
        Me.lblHikakuJigyoTsukisu4.TabStop = False
        Me.lblHikakuJigyoTsukisu4.Text = "21"
        Me.lblHikakuJigyoTsukisu4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuJigyoNendoNo
        '
        Me.lblHikakuJigyoNendoNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuJigyoNendoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuJigyoNendoNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuJigyoNendoNo.IsEllipse = True
        Me.lblHikakuJigyoNendoNo.Location = New System.Drawing.Point(72, 100)
        Me.lblHikakuJigyoNendoNo.Name = "lblHikakuJigyoNendoNo"
        Me.lblHikakuJigyoNendoNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuJigyoNendoNo.TabIndex = 2434
        Me.lblHikakuJigyoNendoNo.TabStop = False
        Me.lblHikakuJigyoNendoNo.Text = "21"
        Me.lblHikakuJigyoNendoNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKeizokuKoyoshaHikakuKyuyoGaku5
        '
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku5.IsEllipse = True
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku5.Location = New System.Drawing.Point(343, 272)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku5.Name = "lblKeizokuKoyoshaHikakuKyuyoGaku5"
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku5.Size = New System.Drawing.Size(14, 14)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku5.TabIndex = 2433
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku5.TabStop = False
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku5.Text = "25"
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKeizokuKoyoshaHikakuKyuyoGaku4
        '
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku4.IsEllipse = True
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku4.Location = New System.Drawing.Point(302, 272)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku4.Name = "lblKeizokuKoyoshaHikakuKyuyoGaku4"
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku4.TabIndex = 2432
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku4.TabStop = False
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku4.Text = "23"
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKeizokuKoyoshaHikakuKyuyoGaku3
        '
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku3.IsEllipse = True
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku3.Location = New System.Drawing.Point(268, 272)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku3.Name = "lblKeizokuKoyoshaHikakuKyuyoGaku3"
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku3.TabIndex = 2431
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku3.TabStop = False
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku3.Text = "22"
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKeizokuKoyoshaHikakuKyuyoGakuNo
        '
        Me.lblKeizokuKoyoshaHikakuKyuyoGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblKeizokuKoyoshaHikakuKyuyoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKeizokuKoyoshaHikakuKyuyoGakuNo.IsEllipse = True
        Me.lblKeizokuKoyoshaHikakuKyuyoGakuNo.Location = New System.Drawing.Point(623, 272)
        Me.lblKeizokuKoyoshaHikakuKyuyoGakuNo.Name = "lblKeizokuKoyoshaHikakuKyuyoGakuNo"
        Me.lblKeizokuKoyoshaHikakuKyuyoGakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblKeizokuKoyoshaHikakuKyuyoGakuNo.TabIndex = 2430
        Me.lblKeizokuKoyoshaHikakuKyuyoGakuNo.TabStop = False
        Me.lblKeizokuKoyoshaHikakuKyuyoGakuNo.Text = "27"
        Me.lblKeizokuKoyoshaHikakuKyuyoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuKoyoshaKyuyoGaku6
        '
        Me.lblHikakuKoyoshaKyuyoGaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKyuyoGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuKoyoshaKyuyoGaku6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuKoyoshaKyuyoGaku6.IsEllipse = True
        Me.lblHikakuKoyoshaKyuyoGaku6.Location = New System.Drawing.Point(361, 205)
        Me.lblHikakuKoyoshaKyuyoGaku6.Name = "lblHikakuKoyoshaKyuyoGaku6"
        Me.lblHikakuKoyoshaKyuyoGaku6.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuKoyoshaKyuyoGaku6.TabIndex = 2429
        Me.lblHikakuKoyoshaKyuyoGaku6.TabStop = False
        Me.lblHikakuKoyoshaKyuyoGaku6.Text = "25"
        Me.lblHikakuKoyoshaKyuyoGaku6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuKoyoshaKyuyoGaku5
        '
        Me.lblHikakuKoyoshaKyuyoGaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKyuyoGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuKoyoshaKyuyoGaku5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuKoyoshaKyuyoGaku5.IsEllipse = True
        Me.lblHikakuKoyoshaKyuyoGaku5.Location = New System.Drawing.Point(319, 205)
        Me.lblHikakuKoyoshaKyuyoGaku5.Name = "lblHikakuKoyoshaKyuyoGaku5"
        Me.lblHikakuKoyoshaKyuyoGaku5.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuKoyoshaKyuyoGaku5.TabIndex = 2428
        Me.lblHikakuKoyoshaKyuyoGaku5.TabStop = False
        Me.lblHikakuKoyoshaKyuyoGaku5.Text = "24"
        Me.lblHikakuKoyoshaKyuyoGaku5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuKoyoshaKyuyoGaku4
        '
        Me.lblHikakuKoyoshaKyuyoGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKyuyoGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuKoyoshaKyuyoGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuKoyoshaKyuyoGaku4.IsEllipse = True
        Me.lblHikakuKoyoshaKyuyoGaku4.Location = New System.Drawing.Point(286, 205)
        Me.lblHikakuKoyoshaKyuyoGaku4.Name = "lblHikakuKoyoshaKyuyoGaku4"
        Me.lblHikakuKoyoshaKyuyoGaku4.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuKoyoshaKyuyoGaku4.TabIndex = 2427
        Me.lblHikakuKoyoshaKyuyoGaku4.TabStop = False
        Me.lblHikakuKoyoshaKyuyoGaku4.Text = "23"
        Me.lblHikakuKoyoshaKyuyoGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuKoyoshaKyuyoGaku3
        '
        Me.lblHikakuKoyoshaKyuyoGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKyuyoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuKoyoshaKyuyoGaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuKoyoshaKyuyoGaku3.IsEllipse = True
        Me.lblHikakuKoyoshaKyuyoGaku3.Location = New System.Drawing.Point(253, 205)
        Me.lblHikakuKoyoshaKyuyoGaku3.Name = "lblHikakuKoyoshaKyuyoGaku3"
        Me.lblHikakuKoyoshaKyuyoGaku3.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuKoyoshaKyuyoGaku3.TabIndex = 2426
        Me.lblHikakuKoyoshaKyuyoGaku3.TabStop = False
        Me.lblHikakuKoyoshaKyuyoGaku3.Text = "22"
        Me.lblHikakuKoyoshaKyuyoGaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuKoyoshaKyuyoGakuNo
        '
        Me.lblHikakuKoyoshaKyuyoGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuKoyoshaKyuyoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuKoyoshaKyuyoGakuNo.IsEllipse = True
        Me.lblHikakuKoyoshaKyuyoGakuNo.Location = New System.Drawing.Point(623, 205)
        Me.lblHikakuKoyoshaKyuyoGakuNo.Name = "lblHikakuKoyoshaKyuyoGakuNo"
        Me.lblHikakuKoyoshaKyuyoGakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuKoyoshaKyuyoGakuNo.TabIndex = 2425
        Me.lblHikakuKoyoshaKyuyoGakuNo.TabStop = False
        Me.lblHikakuKoyoshaKyuyoGakuNo.Text = "26"
        Me.lblHikakuKoyoshaKyuyoGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuKoyoAnteiJoseiKingaku2
        '
        Me.lblHikakuKoyoAnteiJoseiKingaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoAnteiJoseiKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuKoyoAnteiJoseiKingaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuKoyoAnteiJoseiKingaku2.IsEllipse = True
        Me.lblHikakuKoyoAnteiJoseiKingaku2.Location = New System.Drawing.Point(499, 53)
        Me.lblHikakuKoyoAnteiJoseiKingaku2.Name = "lblHikakuKoyoAnteiJoseiKingaku2"
        Me.lblHikakuKoyoAnteiJoseiKingaku2.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuKoyoAnteiJoseiKingaku2.TabIndex = 2423
        Me.lblHikakuKoyoAnteiJoseiKingaku2.TabStop = False
        Me.lblHikakuKoyoAnteiJoseiKingaku2.Text = "23"
        Me.lblHikakuKoyoAnteiJoseiKingaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuKokunaiKyuyoShikyuGakuNo
        '
        Me.lblHikakuKokunaiKyuyoShikyuGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKokunaiKyuyoShikyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuKokunaiKyuyoShikyuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuKokunaiKyuyoShikyuGakuNo.IsEllipse = True
        Me.lblHikakuKokunaiKyuyoShikyuGakuNo.Location = New System.Drawing.Point(236, 100)
        Me.lblHikakuKokunaiKyuyoShikyuGakuNo.Name = "lblHikakuKokunaiKyuyoShikyuGakuNo"
        Me.lblHikakuKokunaiKyuyoShikyuGakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuKokunaiKyuyoShikyuGakuNo.TabIndex = 2422
        Me.lblHikakuKokunaiKyuyoShikyuGakuNo.TabStop = False
        Me.lblHikakuKokunaiKyuyoShikyuGakuNo.Text = "22"
        Me.lblHikakuKokunaiKyuyoShikyuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuJigyoTsukisuNo
        '
        Me.lblHikakuJigyoTsukisuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuJigyoTsukisuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuJigyoTsukisuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuJigyoTsukisuNo.IsEllipse = True
        Me.lblHikakuJigyoTsukisuNo.Location = New System.Drawing.Point(731, 100)
        Me.lblHikakuJigyoTsukisuNo.Name = "lblHikakuJigyoTsukisuNo"
        Me.lblHikakuJigyoTsukisuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuJigyoTsukisuNo.TabIndex = 2421
        Me.lblHikakuJigyoTsukisuNo.TabStop = False
        Me.lblHikakuJigyoTsukisuNo.Text = "25"
        Me.lblHikakuJigyoTsukisuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuKoyoAnteiJoseiKingakuNo
        '
        Me.lblHikakuKoyoAnteiJoseiKingakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoAnteiJoseiKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuKoyoAnteiJoseiKingakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuKoyoAnteiJoseiKingakuNo.IsEllipse = True
        Me.lblHikakuKoyoAnteiJoseiKingakuNo.Location = New System.Drawing.Point(564, 100)
        Me.lblHikakuKoyoAnteiJoseiKingakuNo.Name = "lblHikakuKoyoAnteiJoseiKingakuNo"
        Me.lblHikakuKoyoAnteiJoseiKingakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuKoyoAnteiJoseiKingakuNo.TabIndex = 2420
        Me.lblHikakuKoyoAnteiJoseiKingakuNo.TabStop = False
        Me.lblHikakuKoyoAnteiJoseiKingakuNo.Text = "24"
        Me.lblHikakuKoyoAnteiJoseiKingakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuKyuyoShiharaiKinGakuNo
        '
        Me.lblHikakuKyuyoShiharaiKinGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyuyoShiharaiKinGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuKyuyoShiharaiKinGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuKyuyoShiharaiKinGakuNo.IsEllipse = True
        Me.lblHikakuKyuyoShiharaiKinGakuNo.Location = New System.Drawing.Point(400, 100)
        Me.lblHikakuKyuyoShiharaiKinGakuNo.Name = "lblHikakuKyuyoShiharaiKinGakuNo"
        Me.lblHikakuKyuyoShiharaiKinGakuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuKyuyoShiharaiKinGakuNo.TabIndex = 2419
        Me.lblHikakuKyuyoShiharaiKinGakuNo.TabStop = False
        Me.lblHikakuKyuyoShiharaiKinGakuNo.Text = "23"
        Me.lblHikakuKyuyoShiharaiKinGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuKyuyoShiharaiKinGaku2
        '
        Me.lblHikakuKyuyoShiharaiKinGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyuyoShiharaiKinGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblHikakuKyuyoShiharaiKinGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHikakuKyuyoShiharaiKinGaku2.IsEllipse = True
        Me.lblHikakuKyuyoShiharaiKinGaku2.Location = New System.Drawing.Point(336, 43)
        Me.lblHikakuKyuyoShiharaiKinGaku2.Name = "lblHikakuKyuyoShiharaiKinGaku2"
        Me.lblHikakuKyuyoShiharaiKinGaku2.Size = New System.Drawing.Size(14, 14)
        Me.lblHikakuKyuyoShiharaiKinGaku2.TabIndex = 2417
        Me.lblHikakuKyuyoShiharaiKinGaku2.TabStop = False
        Me.lblHikakuKyuyoShiharaiKinGaku2.Text = "22"
        Me.lblHikakuKyuyoShiharaiKinGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHikakuKoyoshaKyuyoGaku1
        '
        AppearanceBase3.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaKyuyoGaku1.Appearance = AppearanceBase3
        Me.lblHikakuKoyoshaKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaKyuyoGaku1.JustifyFull = True
        Me.lblHikakuKoyoshaKyuyoGaku1.Location = New System.Drawing.Point(28, 183)
        Me.lblHikakuKoyoshaKyuyoGaku1.Name = "lblHikakuKoyoshaKyuyoGaku1"
        Me.lblHikakuKoyoshaKyuyoGaku1.Size = New System.Drawing.Size(564, 20)
        Me.lblHikakuKoyoshaKyuyoGaku1.TabIndex = 2364
        Me.lblHikakuKoyoshaKyuyoGaku1.Text = "比較雇用者給与等支給額"
        '
        'lblKeizokuKoyoshaHikakuKyuyoGaku1
        '
        AppearanceBase21.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku1.Appearance = AppearanceBase21
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku1.JustifyFull = True
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku1.Location = New System.Drawing.Point(28, 250)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku1.Name = "lblKeizokuKoyoshaHikakuKyuyoGaku1"
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku1.Size = New System.Drawing.Size(564, 20)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku1.TabIndex = 2363
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku1.Text = "調整比較雇用者給与等支給額"
        '
        'lblKeizokuKoyoshaHikakuKyuyoGaku2
        '
        AppearanceBase10.TextHAlignAsString = "Center"
        AppearanceBase10.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku2.Appearance = AppearanceBase10
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku2.Location = New System.Drawing.Point(254, 269)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku2.Name = "lblKeizokuKoyoshaHikakuKyuyoGaku2"
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku2.Size = New System.Drawing.Size(89, 20)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku2.TabIndex = 2362
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku2.Text = "(   －   )×"
        '
        'lblHikakuKoyoshaKyuyoGaku2
        '
        AppearanceBase26.TextHAlignAsString = "Center"
        AppearanceBase26.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaKyuyoGaku2.Appearance = AppearanceBase26
        Me.lblHikakuKoyoshaKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaKyuyoGaku2.Location = New System.Drawing.Point(238, 203)
        Me.lblHikakuKoyoshaKyuyoGaku2.Name = "lblHikakuKoyoshaKyuyoGaku2"
        Me.lblHikakuKoyoshaKyuyoGaku2.Size = New System.Drawing.Size(125, 20)
        Me.lblHikakuKoyoshaKyuyoGaku2.TabIndex = 2361
        Me.lblHikakuKoyoshaKyuyoGaku2.Text = "(   －   ＋   )×"
        '
        'lblKeizokuKoyoshaHikakuKyuyoGaku6
        '
        AppearanceBase2.TextHAlignAsString = "Center"
        AppearanceBase2.TextVAlignAsString = "Top"
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku6.Appearance = AppearanceBase2
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku6.JustifyFull = True
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku6.Location = New System.Drawing.Point(232, 290)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku6.Name = "lblKeizokuKoyoshaHikakuKyuyoGaku6"
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku6.Size = New System.Drawing.Size(157, 18)
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku6.TabIndex = 2360
        Me.lblKeizokuKoyoshaHikakuKyuyoGaku6.Text = "(マイナスの場合は０)"
        '
        'lblHikakuKoyoshaKyuyoGaku7
        '
        AppearanceBase1.TextHAlignAsString = "Center"
        AppearanceBase1.TextVAlignAsString = "Top"
        Me.lblHikakuKoyoshaKyuyoGaku7.Appearance = AppearanceBase1
        Me.lblHikakuKoyoshaKyuyoGaku7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKyuyoGaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaKyuyoGaku7.Location = New System.Drawing.Point(232, 223)
        Me.lblHikakuKoyoshaKyuyoGaku7.Name = "lblHikakuKoyoshaKyuyoGaku7"
        Me.lblHikakuKoyoshaKyuyoGaku7.Size = New System.Drawing.Size(157, 18)
        Me.lblHikakuKoyoshaKyuyoGaku7.TabIndex = 2359
        Me.lblHikakuKoyoshaKyuyoGaku7.Text = "(マイナスの場合は０)"
        '
        'txtHikakuKoyoshaKyuyoGaku
        '
        Me.txtHikakuKoyoshaKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHikakuKoyoshaKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaKyuyoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHikakuKoyoshaKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaKyuyoGaku.Location = New System.Drawing.Point(667, 202)
        Me.txtHikakuKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKoyoshaKyuyoGaku.Name = "txtHikakuKoyoshaKyuyoGaku"
        Me.txtHikakuKoyoshaKyuyoGaku.ReadOnly = True
        Me.txtHikakuKoyoshaKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(5) {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHikakuKoyoshaKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKoyoshaKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaKyuyoGaku.TabIndex = 11
        Me.txtHikakuKoyoshaKyuyoGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHikakuKoyoshaKyuyoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHikakuKoyoshaKyuyoGaku.Value = Nothing
        '
        'txtKeizokuKoyoshaHikakuKyuyoGaku
        '
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.Location = New System.Drawing.Point(667, 269)
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.Name = "txtKeizokuKoyoshaHikakuKyuyoGaku"
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.ReadOnly = True
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(5) {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.TabIndex = 12
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKeizokuKoyoshaHikakuKyuyoGaku.Value = Nothing
        '
        'lblHikakuKokunaiKyuyoShiharaiGakuYen
        '
        Me.lblHikakuKokunaiKyuyoShiharaiGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        AppearanceBase5.TextHAlignAsString = "Center"
        AppearanceBase5.TextVAlignAsString = "Middle"
        Me.lblHikakuKokunaiKyuyoShiharaiGakuYen.Appearance = AppearanceBase5
        Me.lblHikakuKokunaiKyuyoShiharaiGakuYen.AutoSize = True
        Me.lblHikakuKokunaiKyuyoShiharaiGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKokunaiKyuyoShiharaiGakuYen.Location = New System.Drawing.Point(306, 118)
        Me.lblHikakuKokunaiKyuyoShiharaiGakuYen.Name = "lblHikakuKokunaiKyuyoShiharaiGakuYen"
        Me.lblHikakuKokunaiKyuyoShiharaiGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblHikakuKokunaiKyuyoShiharaiGakuYen.TabIndex = 2356
        Me.lblHikakuKokunaiKyuyoShiharaiGakuYen.Text = "円"
        '
        'lblHikakuKyuyoShiharaiKinGakuYen
        '
        Me.lblHikakuKyuyoShiharaiKinGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        AppearanceBase6.TextHAlignAsString = "Center"
        AppearanceBase6.TextVAlignAsString = "Middle"
        Me.lblHikakuKyuyoShiharaiKinGakuYen.Appearance = AppearanceBase6
        Me.lblHikakuKyuyoShiharaiKinGakuYen.AutoSize = True
        Me.lblHikakuKyuyoShiharaiKinGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyuyoShiharaiKinGakuYen.Location = New System.Drawing.Point(470, 118)
        Me.lblHikakuKyuyoShiharaiKinGakuYen.Name = "lblHikakuKyuyoShiharaiKinGakuYen"
        Me.lblHikakuKyuyoShiharaiKinGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblHikakuKyuyoShiharaiKinGakuYen.TabIndex = 2355
        Me.lblHikakuKyuyoShiharaiKinGakuYen.Text = "円"
        '
        'lblHikakuKoyoAnteiJoseiKingakuYen
        '
        Me.lblHikakuKoyoAnteiJoseiKingakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        AppearanceBase4.TextHAlignAsString = "Center"
        AppearanceBase4.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoAnteiJoseiKingakuYen.Appearance = AppearanceBase4
        Me.lblHikakuKoyoAnteiJoseiKingakuYen.AutoSize = True
        Me.lblHikakuKoyoAnteiJoseiKingakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoAnteiJoseiKingakuYen.Location = New System.Drawing.Point(634, 118)
        Me.lblHikakuKoyoAnteiJoseiKingakuYen.Name = "lblHikakuKoyoAnteiJoseiKingakuYen"
        Me.lblHikakuKoyoAnteiJoseiKingakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblHikakuKoyoAnteiJoseiKingakuYen.TabIndex = 2354
        Me.lblHikakuKoyoAnteiJoseiKingakuYen.Text = "円"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(663, 60)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine19.TabIndex = 2353
        Me.JalnorexLine19.TabStop = False
        '
        'lblHikakuJigyoTsukisu2
        '
        AppearanceBase9.TextHAlignAsString = "Center"
        AppearanceBase9.TextVAlignAsString = "Middle"
        Me.lblHikakuJigyoTsukisu2.Appearance = AppearanceBase9
        Me.lblHikakuJigyoTsukisu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuJigyoTsukisu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuJigyoTsukisu2.Location = New System.Drawing.Point(672, 64)
        Me.lblHikakuJigyoTsukisu2.Name = "lblHikakuJigyoTsukisu2"
        Me.lblHikakuJigyoTsukisu2.Size = New System.Drawing.Size(153, 20)
        Me.lblHikakuJigyoTsukisu2.TabIndex = 2351
        Me.lblHikakuJigyoTsukisu2.Text = "の前事業年度の月数"
        '
        'lblHikakuJigyoTsukisu1
        '
        AppearanceBase7.TextHAlignAsString = "Center"
        AppearanceBase7.TextVAlignAsString = "Middle"
        Me.lblHikakuJigyoTsukisu1.Appearance = AppearanceBase7
        Me.lblHikakuJigyoTsukisu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuJigyoTsukisu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuJigyoTsukisu1.Location = New System.Drawing.Point(666, 40)
        Me.lblHikakuJigyoTsukisu1.Name = "lblHikakuJigyoTsukisu1"
        Me.lblHikakuJigyoTsukisu1.Size = New System.Drawing.Size(145, 20)
        Me.lblHikakuJigyoTsukisu1.TabIndex = 2350
        Me.lblHikakuJigyoTsukisu1.Text = "適用年度の月数"
        '
        'lblHikakuKoyoAnteiJoseiKingaku1
        '
        AppearanceBase8.TextHAlignAsString = "Center"
        AppearanceBase8.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoAnteiJoseiKingaku1.Appearance = AppearanceBase8
        Me.lblHikakuKoyoAnteiJoseiKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoAnteiJoseiKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoAnteiJoseiKingaku1.JustifyFull = True
        Me.lblHikakuKoyoAnteiJoseiKingaku1.Location = New System.Drawing.Point(514, 52)
        Me.lblHikakuKoyoAnteiJoseiKingaku1.Name = "lblHikakuKoyoAnteiJoseiKingaku1"
        Me.lblHikakuKoyoAnteiJoseiKingaku1.Size = New System.Drawing.Size(140, 18)
        Me.lblHikakuKoyoAnteiJoseiKingaku1.TabIndex = 2349
        Me.lblHikakuKoyoAnteiJoseiKingaku1.Text = "のうち雇用安定助成金額"
        '
        'lblHikakuKyuyoShiharaiKinGaku1
        '
        AppearanceBase11.TextHAlignAsString = "Center"
        AppearanceBase11.TextVAlignAsString = "Middle"
        Me.lblHikakuKyuyoShiharaiKinGaku1.Appearance = AppearanceBase11
        Me.lblHikakuKyuyoShiharaiKinGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyuyoShiharaiKinGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyuyoShiharaiKinGaku1.JustifyFull = True
        Me.lblHikakuKyuyoShiharaiKinGaku1.Location = New System.Drawing.Point(350, 42)
        Me.lblHikakuKyuyoShiharaiKinGaku1.Name = "lblHikakuKyuyoShiharaiKinGaku1"
        Me.lblHikakuKyuyoShiharaiKinGaku1.Size = New System.Drawing.Size(139, 18)
        Me.lblHikakuKyuyoShiharaiKinGaku1.TabIndex = 2348
        Me.lblHikakuKyuyoShiharaiKinGaku1.Text = "　の給与等に充てるため"
        '
        'lblHikakuKyuyoShiharaiKinGaku3
        '
        AppearanceBase14.TextHAlignAsString = "Center"
        AppearanceBase14.TextVAlignAsString = "Middle"
        Me.lblHikakuKyuyoShiharaiKinGaku3.Appearance = AppearanceBase14
        Me.lblHikakuKyuyoShiharaiKinGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKyuyoShiharaiKinGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKyuyoShiharaiKinGaku3.JustifyFull = True
        Me.lblHikakuKyuyoShiharaiKinGaku3.Location = New System.Drawing.Point(332, 62)
        Me.lblHikakuKyuyoShiharaiKinGaku3.Name = "lblHikakuKyuyoShiharaiKinGaku3"
        Me.lblHikakuKyuyoShiharaiKinGaku3.Size = New System.Drawing.Size(157, 18)
        Me.lblHikakuKyuyoShiharaiKinGaku3.TabIndex = 2347
        Me.lblHikakuKyuyoShiharaiKinGaku3.Text = "他の者から支払を受ける金額"
        '
        'lblHikakuKokunaiKyuyoShikyuGaku1
        '
        AppearanceBase12.TextHAlignAsString = "Center"
        AppearanceBase12.TextVAlignAsString = "Middle"
        Me.lblHikakuKokunaiKyuyoShikyuGaku1.Appearance = AppearanceBase12
        Me.lblHikakuKokunaiKyuyoShikyuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKokunaiKyuyoShikyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKokunaiKyuyoShikyuGaku1.JustifyFull = True
        Me.lblHikakuKokunaiKyuyoShikyuGaku1.Location = New System.Drawing.Point(168, 42)
        Me.lblHikakuKokunaiKyuyoShikyuGaku1.Name = "lblHikakuKokunaiKyuyoShikyuGaku1"
        Me.lblHikakuKokunaiKyuyoShikyuGaku1.Size = New System.Drawing.Size(157, 18)
        Me.lblHikakuKokunaiKyuyoShikyuGaku1.TabIndex = 2346
        Me.lblHikakuKokunaiKyuyoShikyuGaku1.Text = "国内雇用者に対する"
    End Sub

End Class
