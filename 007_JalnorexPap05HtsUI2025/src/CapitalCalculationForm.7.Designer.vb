Partial Public Class frmHtsC06x05x02x03
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance574 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(426, 889)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine35.TabIndex = 704
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(426, 848)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine27.TabIndex = 702
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(426, 808)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine25.TabIndex = 701
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(426, 768)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine19.TabIndex = 700
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(426, 728)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine18.TabIndex = 699
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(426, 687)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine17.TabIndex = 698
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(426, 608)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine16.TabIndex = 697
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(426, 648)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine15.TabIndex = 696
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(421, 192)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(5, 322)
        Me.JalnorexLine6.TabIndex = 293
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(421, 563)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(5, 528)
        Me.JalnorexLine29.TabIndex = 374
        Me.JalnorexLine29.TabStop = False
        '
        'lblTokureiShihonkinGakuNo
        '
        Me.lblTokureiShihonkinGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiShihonkinGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiShihonkinGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiShihonkinGakuNo.IsEllipse = True
        Me.lblTokureiShihonkinGakuNo.Location = New System.Drawing.Point(270, 783)
        Me.lblTokureiShihonkinGakuNo.Name = "lblTokureiShihonkinGakuNo"
        Me.lblTokureiShihonkinGakuNo.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiShihonkinGakuNo.TabIndex = 694
        Me.lblTokureiShihonkinGakuNo.TabStop = False
        Me.lblTokureiShihonkinGakuNo.Text = "20"
        Me.lblTokureiShihonkinGakuNo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblMaru23
        '
        Me.lblMaru23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru23.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaru23.Location = New System.Drawing.Point(136, 89)
        Me.lblMaru23.Name = "lblMaru23"
        Me.lblMaru23.Size = New System.Drawing.Size(24, 16)
        Me.lblMaru23.TabIndex = 653
        Me.lblMaru23.TabStop = False
        Me.lblMaru23.Text = "○"
        Me.lblMaru23.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblTokureiShihonkintoGaku3
        '
        Me.lblTokureiShihonkintoGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiShihonkintoGaku3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiShihonkintoGaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiShihonkintoGaku3.IsEllipse = True
        Me.lblTokureiShihonkintoGaku3.Location = New System.Drawing.Point(36, 901)
        Me.lblTokureiShihonkintoGaku3.Name = "lblTokureiShihonkintoGaku3"
        Me.lblTokureiShihonkintoGaku3.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiShihonkintoGaku3.TabIndex = 693
        Me.lblTokureiShihonkintoGaku3.TabStop = False
        Me.lblTokureiShihonkintoGaku3.Text = "22"
        Me.lblTokureiShihonkintoGaku3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokureiShihonkintoGaku1
        '
        Me.lblTokureiShihonkintoGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiShihonkintoGaku1.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiShihonkintoGaku1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiShihonkintoGaku1.IsEllipse = True
        Me.lblTokureiShihonkintoGaku1.Location = New System.Drawing.Point(7, 901)
        Me.lblTokureiShihonkintoGaku1.Name = "lblTokureiShihonkintoGaku1"
        Me.lblTokureiShihonkintoGaku1.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiShihonkintoGaku1.TabIndex = 691
        Me.lblTokureiShihonkintoGaku1.TabStop = False
        Me.lblTokureiShihonkintoGaku1.Text = "19"
        Me.lblTokureiShihonkintoGaku1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokureiShihonkintoGaku2
        '
        Me.lblTokureiShihonkintoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiShihonkintoGaku2.Location = New System.Drawing.Point(23, 902)
        Me.lblTokureiShihonkintoGaku2.Name = "lblTokureiShihonkintoGaku2"
        Me.lblTokureiShihonkintoGaku2.Size = New System.Drawing.Size(13, 15)
        Me.lblTokureiShihonkintoGaku2.TabIndex = 690
        Me.lblTokureiShihonkintoGaku2.Text = "と"
        '
        'lblTokureiKariTotal3
        '
        Me.lblTokureiKariTotal3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKariTotal3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKariTotal3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiKariTotal3.Location = New System.Drawing.Point(229, 869)
        Me.lblTokureiKariTotal3.Name = "lblTokureiKariTotal3"
        Me.lblTokureiKariTotal3.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiKariTotal3.TabIndex = 685
        Me.lblTokureiKariTotal3.TabStop = False
        Me.lblTokureiKariTotal3.Text = "+"
        Me.lblTokureiKariTotal3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokureiKariTotal4
        '
        Me.lblTokureiKariTotal4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKariTotal4.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKariTotal4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiKariTotal4.IsEllipse = True
        Me.lblTokureiKariTotal4.Location = New System.Drawing.Point(244, 869)
        Me.lblTokureiKariTotal4.Name = "lblTokureiKariTotal4"
        Me.lblTokureiKariTotal4.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiKariTotal4.TabIndex = 684
        Me.lblTokureiKariTotal4.TabStop = False
        Me.lblTokureiKariTotal4.Text = "21"
        Me.lblTokureiKariTotal4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokureiKariTotal2
        '
        Me.lblTokureiKariTotal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKariTotal2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKariTotal2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiKariTotal2.IsEllipse = True
        Me.lblTokureiKariTotal2.Location = New System.Drawing.Point(216, 869)
        Me.lblTokureiKariTotal2.Name = "lblTokureiKariTotal2"
        Me.lblTokureiKariTotal2.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiKariTotal2.TabIndex = 683
        Me.lblTokureiKariTotal2.TabStop = False
        Me.lblTokureiKariTotal2.Text = "20"
        Me.lblTokureiKariTotal2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokureiShihonkinGaku3
        '
        Me.lblTokureiShihonkinGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiShihonkinGaku3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiShihonkinGaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiShihonkinGaku3.IsEllipse = True
        Me.lblTokureiShihonkinGaku3.Location = New System.Drawing.Point(244, 790)
        Me.lblTokureiShihonkinGaku3.Name = "lblTokureiShihonkinGaku3"
        Me.lblTokureiShihonkinGaku3.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiShihonkinGaku3.TabIndex = 682
        Me.lblTokureiShihonkinGaku3.TabStop = False
        Me.lblTokureiShihonkinGaku3.Text = "29"
        Me.lblTokureiShihonkinGaku3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtTokureiShihonkinGaku
        '
        Me.txtTokureiShihonkinGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokureiShihonkinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokureiShihonkinGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokureiShihonkinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokureiShihonkinGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiShihonkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokureiShihonkinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokureiShihonkinGaku.Location = New System.Drawing.Point(290, 786)
        Me.txtTokureiShihonkinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokureiShihonkinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokureiShihonkinGaku.Name = "txtTokureiShihonkinGaku"
        Me.txtTokureiShihonkinGaku.ReadOnly = True
        Me.txtTokureiShihonkinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokureiShihonkinGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtTokureiShihonkinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiShihonkinGaku.TabIndex = 4
        Me.txtTokureiShihonkinGaku.TabStop = False
        Me.txtTokureiShihonkinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokureiShihonkinGaku.Value = Nothing
        '
        'JalnorexTransparentLabel11
        '
        Me.JalnorexTransparentLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexTransparentLabel11.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexTransparentLabel11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.JalnorexTransparentLabel11.Location = New System.Drawing.Point(557, 1033)
        Me.JalnorexTransparentLabel11.Name = "JalnorexTransparentLabel11"
        Me.JalnorexTransparentLabel11.Size = New System.Drawing.Size(24, 16)
        Me.JalnorexTransparentLabel11.TabIndex = 678
        Me.JalnorexTransparentLabel11.TabStop = False
        Me.JalnorexTransparentLabel11.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblTokHoufusoku9jyou5and39jyou
        '
        Appearance574.TextHAlignAsString = "Center"
        Appearance574.TextVAlignAsString = "Middle"
        Me.lblTokHoufusoku9jyou5and39jyou.Appearance = Appearance574
        Me.lblTokHoufusoku9jyou5and39jyou.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHoufusoku9jyou5and39jyou.JustifyFull = True
        Me.lblTokHoufusoku9jyou5and39jyou.Location = New System.Drawing.Point(460, 701)
        Me.lblTokHoufusoku9jyou5and39jyou.Name = "lblTokHoufusoku9jyou5and39jyou"
        Me.lblTokHoufusoku9jyou5and39jyou.Size = New System.Drawing.Size(314, 15)
        Me.lblTokHoufusoku9jyou5and39jyou.TabIndex = 668
        Me.lblTokHoufusoku9jyou5and39jyou.Text = "法附則第９条第４項から第７項まで及び第１７項関係"
        '
        'lblTokureiKojoGakuKoban
        '
        Me.lblTokureiKojoGakuKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKojoGakuKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKojoGakuKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiKojoGakuKoban.IsEllipse = True
        Me.lblTokureiKojoGakuKoban.Location = New System.Drawing.Point(656, 903)
        Me.lblTokureiKojoGakuKoban.Name = "lblTokureiKojoGakuKoban"
        Me.lblTokureiKojoGakuKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiKojoGakuKoban.TabIndex = 667
        Me.lblTokureiKojoGakuKoban.TabStop = False
        Me.lblTokureiKojoGakuKoban.Text = "30"
        Me.lblTokureiKojoGakuKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokureiShisanGakuKoban
        '
        Me.lblTokureiShisanGakuKoban.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiShisanGakuKoban.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiShisanGakuKoban.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiShisanGakuKoban.IsEllipse = True
        Me.lblTokureiShisanGakuKoban.Location = New System.Drawing.Point(656, 860)
        Me.lblTokureiShisanGakuKoban.Name = "lblTokureiShisanGakuKoban"
        Me.lblTokureiShisanGakuKoban.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiShisanGakuKoban.TabIndex = 666
        Me.lblTokureiShisanGakuKoban.TabStop = False
        Me.lblTokureiShisanGakuKoban.Text = "29"
        Me.lblTokureiShisanGakuKoban.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(3, 889)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine13.TabIndex = 645
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(3, 848)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(417, 1)
        Me.JalnorexLine12.TabIndex = 642
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(4, 808)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(417, 1)
        Me.JalnorexLine5.TabIndex = 583
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(4, 768)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(417, 1)
        Me.JalnorexLine53.TabIndex = 392
        Me.JalnorexLine53.TabStop = False
        '
        'lblTokureiShihonkinGaku1
        '
        Me.lblTokureiShihonkinGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiShihonkinGaku1.Location = New System.Drawing.Point(7, 773)
        Me.lblTokureiShihonkinGaku1.Name = "lblTokureiShihonkinGaku1"
        Me.lblTokureiShihonkinGaku1.Size = New System.Drawing.Size(104, 16)
        Me.lblTokureiShihonkinGaku1.TabIndex = 661
        Me.lblTokureiShihonkinGaku1.Text = "資本金の額"
        '
        'lblMaru24
        '
        Me.lblMaru24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru24.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblMaru24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaru24.Location = New System.Drawing.Point(174, 89)
        Me.lblMaru24.Name = "lblMaru24"
        Me.lblMaru24.Size = New System.Drawing.Size(24, 16)
        Me.lblMaru24.TabIndex = 655
        Me.lblMaru24.TabStop = False
        Me.lblMaru24.Text = "○"
        Me.lblMaru24.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lbl24Ban
        '
        Me.lbl24Ban.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl24Ban.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24Ban.Location = New System.Drawing.Point(140, 91)
        Me.lbl24Ban.Name = "lbl24Ban"
        Me.lbl24Ban.Size = New System.Drawing.Size(16, 8)
        Me.lbl24Ban.TabIndex = 654
        Me.lbl24Ban.Text = "29"
        '
        'txtTokureiShihonkintoGaku
        '
        Me.txtTokureiShihonkintoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokureiShihonkintoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokureiShihonkintoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokureiShihonkintoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokureiShihonkintoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiShihonkintoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokureiShihonkintoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokureiShihonkintoGaku.Location = New System.Drawing.Point(290, 906)
        Me.txtTokureiShihonkintoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokureiShihonkintoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokureiShihonkintoGaku.Name = "txtTokureiShihonkintoGaku"
        Me.txtTokureiShihonkintoGaku.ReadOnly = True
        Me.txtTokureiShihonkintoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokureiShihonkintoGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtTokureiShihonkintoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiShihonkintoGaku.TabIndex = 7
        Me.txtTokureiShihonkintoGaku.TabStop = False
        Me.txtTokureiShihonkintoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokureiShihonkintoGaku.Value = Nothing
        '
        'txtTokureiKariTotal
        '
        Me.txtTokureiKariTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokureiKariTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokureiKariTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokureiKariTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokureiKariTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiKariTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokureiKariTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokureiKariTotal.Location = New System.Drawing.Point(290, 864)
        Me.txtTokureiKariTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokureiKariTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokureiKariTotal.Name = "txtTokureiKariTotal"
        Me.txtTokureiKariTotal.ReadOnly = True
        Me.txtTokureiKariTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokureiKariTotal.Size = New System.Drawing.Size(130, 21)
        Me.txtTokureiKariTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiKariTotal.TabIndex = 6
        Me.txtTokureiKariTotal.TabStop = False
        Me.txtTokureiKariTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokureiKariTotal.Value = Nothing
        '
        'lblTokureiShihonkintoGaku4
        '
        Me.lblTokureiShihonkintoGaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiShihonkintoGaku4.Location = New System.Drawing.Point(52, 902)
        Me.lblTokureiShihonkintoGaku4.Name = "lblTokureiShihonkintoGaku4"
        Me.lblTokureiShihonkintoGaku4.Size = New System.Drawing.Size(170, 20)
        Me.lblTokureiShihonkintoGaku4.TabIndex = 647
        Me.lblTokureiShihonkintoGaku4.Text = "のいずれか大きい額"
        '
        'lblTokureiShihonkintoGakuNo
        '
        Me.lblTokureiShihonkintoGakuNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiShihonkintoGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiShihonkintoGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiShihonkintoGakuNo.IsEllipse = True
        Me.lblTokureiShihonkintoGakuNo.Location = New System.Drawing.Point(270, 903)
        Me.lblTokureiShihonkintoGakuNo.Name = "lblTokureiShihonkintoGakuNo"
        Me.lblTokureiShihonkintoGakuNo.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiShihonkintoGakuNo.TabIndex = 646
        Me.lblTokureiShihonkintoGakuNo.TabStop = False
        Me.lblTokureiShihonkintoGakuNo.Text = "23"
        Me.lblTokureiShihonkintoGakuNo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblTokureiKariTotal1
        '
        Me.lblTokureiKariTotal1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKariTotal1.Location = New System.Drawing.Point(7, 855)
        Me.lblTokureiKariTotal1.Name = "lblTokureiKariTotal1"
        Me.lblTokureiKariTotal1.Size = New System.Drawing.Size(104, 16)
        Me.lblTokureiKariTotal1.TabIndex = 644
        Me.lblTokureiKariTotal1.Text = "仮計"
        '
        'lblTokureiKariTotalNo
        '
        Me.lblTokureiKariTotalNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiKariTotalNo.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokureiKariTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokureiKariTotalNo.IsEllipse = True
        Me.lblTokureiKariTotalNo.Location = New System.Drawing.Point(270, 862)
        Me.lblTokureiKariTotalNo.Name = "lblTokureiKariTotalNo"
        Me.lblTokureiKariTotalNo.Size = New System.Drawing.Size(15, 15)
        Me.lblTokureiKariTotalNo.TabIndex = 643
        Me.lblTokureiKariTotalNo.TabStop = False
        Me.lblTokureiKariTotalNo.Text = "22"
        Me.lblTokureiKariTotalNo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtTokureiShihonJunbikinGaku
        '
        Me.txtTokureiShihonJunbikinGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokureiShihonJunbikinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokureiShihonJunbikinGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokureiShihonJunbikinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokureiShihonJunbikinGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiShihonJunbikinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokureiShihonJunbikinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokureiShihonJunbikinGaku.Location = New System.Drawing.Point(290, 826)
        Me.txtTokureiShihonJunbikinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokureiShihonJunbikinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokureiShihonJunbikinGaku.Name = "txtTokureiShihonJunbikinGaku"
        Me.txtTokureiShihonJunbikinGaku.ReadOnly = True
        Me.txtTokureiShihonJunbikinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokureiShihonJunbikinGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtTokureiShihonJunbikinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiShihonJunbikinGaku.TabIndex = 5
        Me.txtTokureiShihonJunbikinGaku.TabStop = False
        Me.txtTokureiShihonJunbikinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokureiShihonJunbikinGaku.Value = Nothing
        '
        'lblTokureiShihonJunbikinGaku
        '
        Me.lblTokureiShihonJunbikinGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokureiShihonJunbikinGaku.Location = New System.Drawing.Point(7, 823)
        Me.lblTokureiShihonJunbikinGaku.Name = "lblTokureiShihonJunbikinGaku"
        Me.lblTokureiShihonJunbikinGaku.Size = New System.Drawing.Size(147, 19)
        Me.lblTokureiShihonJunbikinGaku.TabIndex = 640
        Me.lblTokureiShihonJunbikinGaku.Text = "資本準備金の額"
        '
        'lblTokHo72jokarikei2
        '
        Me.lblTokHo72jokarikei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo72jokarikei2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokHo72jokarikei2.Location = New System.Drawing.Point(198, 749)
        Me.lblTokHo72jokarikei2.Name = "lblTokHo72jokarikei2"
        Me.lblTokHo72jokarikei2.Size = New System.Drawing.Size(69, 16)
        Me.lblTokHo72jokarikei2.TabIndex = 639
        Me.lblTokHo72jokarikei2.Text = "⑯＋⑰－⑱"
        '
        'lblForeignKojoTotalKeisan2
        '
        Me.lblForeignKojoTotalKeisan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignKojoTotalKeisan2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignKojoTotalKeisan2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignKojoTotalKeisan2.IsEllipse = True
        Me.lblForeignKojoTotalKeisan2.Location = New System.Drawing.Point(251, 1315)
        Me.lblForeignKojoTotalKeisan2.Name = "lblForeignKojoTotalKeisan2"
        Me.lblForeignKojoTotalKeisan2.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignKojoTotalKeisan2.TabIndex = 638
        Me.lblForeignKojoTotalKeisan2.TabStop = False
        Me.lblForeignKojoTotalKeisan2.Text = "37"
        Me.lblForeignKojoTotalKeisan2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignKojoTotalKeisan
        '
        Me.lblForeignKojoTotalKeisan.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignKojoTotalKeisan.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignKojoTotalKeisan.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignKojoTotalKeisan.IsEllipse = True
        Me.lblForeignKojoTotalKeisan.Location = New System.Drawing.Point(217, 1315)
        Me.lblForeignKojoTotalKeisan.Name = "lblForeignKojoTotalKeisan"
        Me.lblForeignKojoTotalKeisan.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignKojoTotalKeisan.TabIndex = 637
        Me.lblForeignKojoTotalKeisan.TabStop = False
        Me.lblForeignKojoTotalKeisan.Text = "35"
        Me.lblForeignKojoTotalKeisan.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignHikazeiJigyoKojoGakuKeisan3
        '
        Me.lblForeignHikazeiJigyoKojoGakuKeisan3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignHikazeiJigyoKojoGakuKeisan3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignHikazeiJigyoKojoGakuKeisan3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignHikazeiJigyoKojoGakuKeisan3.IsEllipse = True
        Me.lblForeignHikazeiJigyoKojoGakuKeisan3.Location = New System.Drawing.Point(251, 1276)
        Me.lblForeignHikazeiJigyoKojoGakuKeisan3.Name = "lblForeignHikazeiJigyoKojoGakuKeisan3"
        Me.lblForeignHikazeiJigyoKojoGakuKeisan3.Size = New System.Drawing.Size(15, 15)
        Me.lblForeignHikazeiJigyoKojoGakuKeisan3.TabIndex = 636
        Me.lblForeignHikazeiJigyoKojoGakuKeisan3.TabStop = False
        Me.lblForeignHikazeiJigyoKojoGakuKeisan3.Text = "42"
        Me.lblForeignHikazeiJigyoKojoGakuKeisan3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblForeignHikazeiJigyoKojoGakuKeisan2
        '
        Me.lblForeignHikazeiJigyoKojoGakuKeisan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignHikazeiJigyoKojoGakuKeisan2.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignHikazeiJigyoKojoGakuKeisan2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblForeignHikazeiJigyoKojoGakuKeisan2.IsEllipse = True
        Me.lblForeignHikazeiJigyoKojoGakuKeisan2.Location = New System.Drawing.Point(221, 1276)
        Me.lblForeignHikazeiJigyoKojoGakuKeisan2.Name = "lblForeignHikazeiJigyoKojoGakuKeisan2"
    End Sub

End Class
