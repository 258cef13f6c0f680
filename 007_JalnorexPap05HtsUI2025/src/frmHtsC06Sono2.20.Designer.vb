Partial Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblTotalChihohojin5
        '
        Appearance143.TextHAlignAsString = "Center"
        Appearance143.TextVAlignAsString = "Middle"
        Me.lblTotalChihohojin5.Appearance = Appearance143
        Me.lblTotalChihohojin5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohojin5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihohojin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohojin5.Location = New System.Drawing.Point(228, 1663)
        Me.lblTotalChihohojin5.Name = "lblTotalChihohojin5"
        Me.lblTotalChihohojin5.Size = New System.Drawing.Size(12, 18)
        Me.lblTotalChihohojin5.TabIndex = 2868
        Me.lblTotalChihohojin5.Text = "＋"
        '
        'lblTotalChihohojin3
        '
        Appearance146.TextHAlignAsString = "Center"
        Appearance146.TextVAlignAsString = "Middle"
        Me.lblTotalChihohojin3.Appearance = Appearance146
        Me.lblTotalChihohojin3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohojin3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihohojin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohojin3.Location = New System.Drawing.Point(185, 1663)
        Me.lblTotalChihohojin3.Name = "lblTotalChihohojin3"
        Me.lblTotalChihohojin3.Size = New System.Drawing.Size(12, 18)
        Me.lblTotalChihohojin3.TabIndex = 2873
        Me.lblTotalChihohojin3.Text = "＋"
        '
        'JalnorexLine196
        '
        Me.JalnorexLine196.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine196.Location = New System.Drawing.Point(358, 1655)
        Me.JalnorexLine196.Name = "JalnorexLine196"
        Me.JalnorexLine196.Size = New System.Drawing.Size(1, 130)
        Me.JalnorexLine196.TabIndex = 2874
        Me.JalnorexLine196.TabStop = False
        '
        'JalnorexLine197
        '
        Me.JalnorexLine197.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine197.Location = New System.Drawing.Point(2, 1719)
        Me.JalnorexLine197.Name = "JalnorexLine197"
        Me.JalnorexLine197.Size = New System.Drawing.Size(503, 1)
        Me.JalnorexLine197.TabIndex = 2875
        Me.JalnorexLine197.TabStop = False
        '
        'JalnorexLine198
        '
        Me.JalnorexLine198.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine198.Location = New System.Drawing.Point(2, 1751)
        Me.JalnorexLine198.Name = "JalnorexLine198"
        Me.JalnorexLine198.Size = New System.Drawing.Size(503, 1)
        Me.JalnorexLine198.TabIndex = 2876
        Me.JalnorexLine198.TabStop = False
        '
        'ItemNumberLabel66
        '
        Me.ItemNumberLabel66.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel66.IsEllipse = True
        Me.ItemNumberLabel66.Location = New System.Drawing.Point(159, 1630)
        Me.ItemNumberLabel66.Name = "ItemNumberLabel66"
        Me.ItemNumberLabel66.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel66.TabIndex = 2877
        Me.ItemNumberLabel66.TabStop = False
        Me.ItemNumberLabel66.Text = "67"
        Me.ItemNumberLabel66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotalChihohoujin
        '
        Me.txtTotalChihohoujin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalChihohoujin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalChihohoujin.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueOrNull
        Me.txtTotalChihohoujin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalChihohoujin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalChihohoujin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalChihohoujin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalChihohoujin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalChihohoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalChihohoujin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalChihohoujin.Location = New System.Drawing.Point(392, 1662)
        Me.txtTotalChihohoujin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalChihohoujin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalChihohoujin.Name = "txtTotalChihohoujin"
        Me.txtTotalChihohoujin.ReadOnly = True
        Me.txtTotalChihohoujin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalChihohoujin.Size = New System.Drawing.Size(108, 20)
        Me.txtTotalChihohoujin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalChihohoujin.TabIndex = 2878
        Me.txtTotalChihohoujin.TabStop = False
        Me.txtTotalChihohoujin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalChihohoujin.Value = Nothing
        '
        'JalnorexLine229
        '
        Me.JalnorexLine229.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine229.Location = New System.Drawing.Point(253, 1688)
        Me.JalnorexLine229.Name = "JalnorexLine229"
        Me.JalnorexLine229.Size = New System.Drawing.Size(1, 131)
        Me.JalnorexLine229.TabIndex = 2879
        Me.JalnorexLine229.TabStop = False
        '
        'JalnorexLine199
        '
        Me.JalnorexLine199.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine199.Location = New System.Drawing.Point(134, 1688)
        Me.JalnorexLine199.Name = "JalnorexLine199"
        Me.JalnorexLine199.Size = New System.Drawing.Size(1, 131)
        Me.JalnorexLine199.TabIndex = 2880
        Me.JalnorexLine199.TabStop = False
        '
        'JalnorexLine200
        '
        Me.JalnorexLine200.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine200.Location = New System.Drawing.Point(106, 1688)
        Me.JalnorexLine200.Name = "JalnorexLine200"
        Me.JalnorexLine200.Size = New System.Drawing.Size(1, 129)
        Me.JalnorexLine200.TabIndex = 2881
        Me.JalnorexLine200.TabStop = False
        '
        'ItemNumberLabel67
        '
        Me.ItemNumberLabel67.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel67.IsEllipse = True
        Me.ItemNumberLabel67.Location = New System.Drawing.Point(363, 1662)
        Me.ItemNumberLabel67.Name = "ItemNumberLabel67"
        Me.ItemNumberLabel67.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel67.TabIndex = 2886
        Me.ItemNumberLabel67.TabStop = False
        Me.ItemNumberLabel67.Text = "68"
        Me.ItemNumberLabel67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKasoukeiriKojogaku
        '
        Me.txtKasoukeiriKojogaku.BackColor = System.Drawing.Color.White
        Me.txtKasoukeiriKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasoukeiriKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueOrNull
        Me.txtKasoukeiriKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasoukeiriKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKasoukeiriKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoukeiriKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoukeiriKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasoukeiriKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoukeiriKojogaku.Location = New System.Drawing.Point(140, 1694)
        Me.txtKasoukeiriKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasoukeiriKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasoukeiriKojogaku.Name = "txtKasoukeiriKojogaku"
        Me.txtKasoukeiriKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKasoukeiriKojogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKasoukeiriKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoukeiriKojogaku.TabIndex = 68
        Me.txtKasoukeiriKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasoukeiriKojogaku.Value = Nothing
        '
        'lblSashihikiTokubetsuZeiGaku2
        '
        Me.lblSashihikiTokubetsuZeiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiTokubetsuZeiGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiTokubetsuZeiGaku2.IsEllipse = True
        Me.lblSashihikiTokubetsuZeiGaku2.Location = New System.Drawing.Point(277, 1704)
        Me.lblSashihikiTokubetsuZeiGaku2.Name = "lblSashihikiTokubetsuZeiGaku2"
        Me.lblSashihikiTokubetsuZeiGaku2.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiTokubetsuZeiGaku2.TabIndex = 2889
        Me.lblSashihikiTokubetsuZeiGaku2.TabStop = False
        Me.lblSashihikiTokubetsuZeiGaku2.Text = "68"
        Me.lblSashihikiTokubetsuZeiGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiTokubetsuZeiGaku3
        '
        Appearance147.TextHAlignAsString = "Center"
        Appearance147.TextVAlignAsString = "Middle"
        Me.lblSashihikiTokubetsuZeiGaku3.Appearance = Appearance147
        Me.lblSashihikiTokubetsuZeiGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiTokubetsuZeiGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiTokubetsuZeiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiTokubetsuZeiGaku3.Location = New System.Drawing.Point(294, 1705)
        Me.lblSashihikiTokubetsuZeiGaku3.Name = "lblSashihikiTokubetsuZeiGaku3"
        Me.lblSashihikiTokubetsuZeiGaku3.Size = New System.Drawing.Size(12, 10)
        Me.lblSashihikiTokubetsuZeiGaku3.TabIndex = 2890
        Me.lblSashihikiTokubetsuZeiGaku3.Text = "－"
        '
        'lblSashihikiTokubetsuZeiGaku4
        '
        Me.lblSashihikiTokubetsuZeiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiTokubetsuZeiGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiTokubetsuZeiGaku4.IsEllipse = True
        Me.lblSashihikiTokubetsuZeiGaku4.Location = New System.Drawing.Point(310, 1704)
        Me.lblSashihikiTokubetsuZeiGaku4.Name = "lblSashihikiTokubetsuZeiGaku4"
        Me.lblSashihikiTokubetsuZeiGaku4.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiTokubetsuZeiGaku4.TabIndex = 2891
        Me.lblSashihikiTokubetsuZeiGaku4.TabStop = False
        Me.lblSashihikiTokubetsuZeiGaku4.Text = "69"
        Me.lblSashihikiTokubetsuZeiGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel68
        '
        Me.ItemNumberLabel68.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel68.IsEllipse = True
        Me.ItemNumberLabel68.Location = New System.Drawing.Point(110, 1694)
        Me.ItemNumberLabel68.Name = "ItemNumberLabel68"
        Me.ItemNumberLabel68.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel68.TabIndex = 2907
        Me.ItemNumberLabel68.TabStop = False
        Me.ItemNumberLabel68.Text = "69"
        Me.ItemNumberLabel68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel69
        '
        Me.ItemNumberLabel69.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel69.IsEllipse = True
        Me.ItemNumberLabel69.Location = New System.Drawing.Point(363, 1694)
        Me.ItemNumberLabel69.Name = "ItemNumberLabel69"
        Me.ItemNumberLabel69.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel69.TabIndex = 2908
        Me.ItemNumberLabel69.TabStop = False
        Me.ItemNumberLabel69.Text = "70"
        Me.ItemNumberLabel69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel70
        '
        Me.ItemNumberLabel70.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel70.IsEllipse = True
        Me.ItemNumberLabel70.Location = New System.Drawing.Point(110, 1726)
        Me.ItemNumberLabel70.Name = "ItemNumberLabel70"
        Me.ItemNumberLabel70.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel70.TabIndex = 2909
        Me.ItemNumberLabel70.TabStop = False
        Me.ItemNumberLabel70.Text = "71"
        Me.ItemNumberLabel70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel71
        '
        Me.ItemNumberLabel71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel71.IsEllipse = True
        Me.ItemNumberLabel71.Location = New System.Drawing.Point(363, 1726)
        Me.ItemNumberLabel71.Name = "ItemNumberLabel71"
        Me.ItemNumberLabel71.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel71.TabIndex = 2910
        Me.ItemNumberLabel71.TabStop = False
        Me.ItemNumberLabel71.Text = "72"
        Me.ItemNumberLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel72
        '
        Me.ItemNumberLabel72.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel72.IsEllipse = True
        Me.ItemNumberLabel72.Location = New System.Drawing.Point(110, 1758)
        Me.ItemNumberLabel72.Name = "ItemNumberLabel72"
        Me.ItemNumberLabel72.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel72.TabIndex = 2911
        Me.ItemNumberLabel72.TabStop = False
        Me.ItemNumberLabel72.Text = "73"
        Me.ItemNumberLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel73
        '
        Me.ItemNumberLabel73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel73.IsEllipse = True
        Me.ItemNumberLabel73.Location = New System.Drawing.Point(363, 1758)
        Me.ItemNumberLabel73.Name = "ItemNumberLabel73"
        Me.ItemNumberLabel73.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel73.TabIndex = 2912
        Me.ItemNumberLabel73.TabStop = False
        Me.ItemNumberLabel73.Text = "74"
        Me.ItemNumberLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTokiChihohojinUp
        '
        Me.txtTokiChihohojinUp.BackColor = System.Drawing.Color.White
        Me.txtTokiChihohojinUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiChihohojinUp.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueOrNull
        Me.txtTokiChihohojinUp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiChihohojinUp.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokiChihohojinUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiChihohojinUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiChihohojinUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtTokiChihohojinUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiChihohojinUp.Location = New System.Drawing.Point(140, 1721)
        Me.txtTokiChihohojinUp.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiChihohojinUp.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiChihohojinUp.Name = "txtTokiChihohojinUp"
        Me.txtTokiChihohojinUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiChihohojinUp.Size = New System.Drawing.Size(108, 14)
        Me.txtTokiChihohojinUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiChihohojinUp.TabIndex = 69
        Me.txtTokiChihohojinUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiChihohojinUp.Value = Nothing
        '
        'txtSozeiJoyakuKoujogaku
        '
        Me.txtSozeiJoyakuKoujogaku.BackColor = System.Drawing.Color.White
        Me.txtSozeiJoyakuKoujogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeiJoyakuKoujogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueOrNull
        Me.txtSozeiJoyakuKoujogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSozeiJoyakuKoujogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSozeiJoyakuKoujogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiJoyakuKoujogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiJoyakuKoujogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeiJoyakuKoujogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiJoyakuKoujogaku.Location = New System.Drawing.Point(392, 1726)
        Me.txtSozeiJoyakuKoujogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSozeiJoyakuKoujogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSozeiJoyakuKoujogaku.Name = "txtSozeiJoyakuKoujogaku"
        Me.txtSozeiJoyakuKoujogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSozeiJoyakuKoujogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtSozeiJoyakuKoujogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiJoyakuKoujogaku.TabIndex = 71
        Me.txtSozeiJoyakuKoujogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSozeiJoyakuKoujogaku.Value = Nothing
        '
        'txtNofusubekiTokubetsuzeigaku
        '
        Me.txtNofusubekiTokubetsuzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofusubekiTokubetsuzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofusubekiTokubetsuzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueOrNull
        Me.txtNofusubekiTokubetsuzeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofusubekiTokubetsuzeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofusubekiTokubetsuzeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofusubekiTokubetsuzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofusubekiTokubetsuzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofusubekiTokubetsuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofusubekiTokubetsuzeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofusubekiTokubetsuzeigaku.Location = New System.Drawing.Point(140, 1758)
        Me.txtNofusubekiTokubetsuzeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofusubekiTokubetsuzeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofusubekiTokubetsuzeigaku.Name = "txtNofusubekiTokubetsuzeigaku"
        Me.txtNofusubekiTokubetsuzeigaku.ReadOnly = True
        Me.txtNofusubekiTokubetsuzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNofusubekiTokubetsuzeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtNofusubekiTokubetsuzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofusubekiTokubetsuzeigaku.TabIndex = 2916
        Me.txtNofusubekiTokubetsuzeigaku.TabStop = False
        Me.txtNofusubekiTokubetsuzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofusubekiTokubetsuzeigaku.Value = Nothing
        '
        'txtMikomiNofuGaku
        '
        Me.txtMikomiNofuGaku.BackColor = System.Drawing.Color.White
        Me.txtMikomiNofuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMikomiNofuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueOrNull
        Me.txtMikomiNofuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMikomiNofuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtMikomiNofuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMikomiNofuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtMikomiNofuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMikomiNofuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMikomiNofuGaku.Location = New System.Drawing.Point(392, 1758)
        Me.txtMikomiNofuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMikomiNofuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMikomiNofuGaku.Name = "txtMikomiNofuGaku"
        Me.txtMikomiNofuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMikomiNofuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtMikomiNofuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtMikomiNofuGaku.TabIndex = 72
        Me.txtMikomiNofuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMikomiNofuGaku.Value = Nothing
        '
        'txtSashihiki
        '
        Me.txtSashihiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihiki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihiki.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueOrNull
        Me.txtSashihiki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihiki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihiki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihiki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihiki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihiki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihiki.Location = New System.Drawing.Point(140, 1791)
        Me.txtSashihiki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihiki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihiki.Name = "txtSashihiki"
        Me.txtSashihiki.ReadOnly = True
        Me.txtSashihiki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihiki.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihiki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihiki.TabIndex = 2918
        Me.txtSashihiki.TabStop = False
        Me.txtSashihiki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihiki.Value = Nothing
        '
        'txtSashihikiTokubetsuZeiGaku
        '
        Me.txtSashihikiTokubetsuZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTokubetsuZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiTokubetsuZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValueOrNull
        Me.txtSashihikiTokubetsuZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiTokubetsuZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTokubetsuZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiTokubetsuZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiTokubetsuZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTokubetsuZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiTokubetsuZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiTokubetsuZeiGaku.Location = New System.Drawing.Point(392, 1694)
        Me.txtSashihikiTokubetsuZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiTokubetsuZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiTokubetsuZeiGaku.Name = "txtSashihikiTokubetsuZeiGaku"
        Me.txtSashihikiTokubetsuZeiGaku.ReadOnly = True
        Me.txtSashihikiTokubetsuZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiTokubetsuZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihikiTokubetsuZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTokubetsuZeiGaku.TabIndex = 2919
        Me.txtSashihikiTokubetsuZeiGaku.TabStop = False
        Me.txtSashihikiTokubetsuZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiTokubetsuZeiGaku.Value = Nothing
        '
        'lblMikomiNofuGaku1
        '
        Me.lblMikomiNofuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMikomiNofuGaku1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMikomiNofuGaku1.IsEllipse = True
        Me.lblMikomiNofuGaku1.Location = New System.Drawing.Point(257, 1758)
        Me.lblMikomiNofuGaku1.Name = "lblMikomiNofuGaku1"
        Me.lblMikomiNofuGaku1.Size = New System.Drawing.Size(20, 20)
        Me.lblMikomiNofuGaku1.TabIndex = 2932
        Me.lblMikomiNofuGaku1.TabStop = False
        Me.lblMikomiNofuGaku1.Text = "73"
        Me.lblMikomiNofuGaku1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WithholdingLabel1
        '
        Appearance148.TextVAlignAsString = "Middle"
        Me.WithholdingLabel1.Appearance = Appearance148
        Me.WithholdingLabel1.BackColorInternal = System.Drawing.Color.Transparent
        Me.WithholdingLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.WithholdingLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.WithholdingLabel1.JustifyFull = True
        Me.WithholdingLabel1.Location = New System.Drawing.Point(23, 1788)
        Me.WithholdingLabel1.Name = "WithholdingLabel1"
        Me.WithholdingLabel1.Size = New System.Drawing.Size(58, 14)
        Me.WithholdingLabel1.TabIndex = 2933
        Me.WithholdingLabel1.Text = "差　引"
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine82.Location = New System.Drawing.Point(507, 1299)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(318, 3)
        Me.JalnorexLine82.TabIndex = 2939
        Me.JalnorexLine82.TabStop = False
        '
        'ItemNumberLabel77
        '
        Me.ItemNumberLabel77.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel77.IsEllipse = True
        Me.ItemNumberLabel77.Location = New System.Drawing.Point(684, 1338)
        Me.ItemNumberLabel77.Name = "ItemNumberLabel77"
        Me.ItemNumberLabel77.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel77.TabIndex = 2940
        Me.ItemNumberLabel77.TabStop = False
        Me.ItemNumberLabel77.Text = "78"
        Me.ItemNumberLabel77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtShotokuGaku
        '
        Me.txtShotokuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
