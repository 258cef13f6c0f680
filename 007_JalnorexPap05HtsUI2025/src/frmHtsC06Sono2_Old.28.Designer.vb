Partial Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()

        '注意: 次のプロシージャは Windows フォーム デザイナーで必要です。
        'Windows フォーム デザイナーを使用して変更できます。  
        'コード エディターを使って変更しないでください。
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC06Sono2_Old))
        Dim Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine214
        '
        Me.JalnorexLine214.Location = New System.Drawing.Point(2, 1784)
        Me.JalnorexLine214.Name = "JalnorexLine214"
        Me.JalnorexLine214.Size = New System.Drawing.Size(503, 1)
        Me.JalnorexLine214.TabIndex = 3195
        Me.JalnorexLine214.TabStop = False
        '
        'picEtaxMark
        '
        Me.picEtaxMark.BorderShadowColor = System.Drawing.Color.Empty
        Me.picEtaxMark.Image = CType(resources.GetObject("picEtaxMark.Image"), Object)
        Me.picEtaxMark.Location = New System.Drawing.Point(3, 101)
        Me.picEtaxMark.Name = "picEtaxMark"
        Me.picEtaxMark.Size = New System.Drawing.Size(16, 16)
        Me.picEtaxMark.TabIndex = 3192
        '
        'txtToukiChihohoujin
        '
        Me.txtToukiChihohoujin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiChihohoujin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiChihohoujin.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtToukiChihohoujin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtToukiChihohoujin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiChihohoujin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtToukiChihohoujin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToukiChihohoujin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiChihohoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtToukiChihohoujin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToukiChihohoujin.Location = New System.Drawing.Point(140, 1736)
        Me.txtToukiChihohoujin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiChihohoujin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiChihohoujin.Name = "txtToukiChihohoujin"
        Me.txtToukiChihohoujin.ReadOnly = True
        Me.txtToukiChihohoujin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtToukiChihohoujin.Size = New System.Drawing.Size(108, 14)
        Me.txtToukiChihohoujin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiChihohoujin.TabIndex = 70
        Me.txtToukiChihohoujin.TabStop = False
        Me.txtToukiChihohoujin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToukiChihohoujin.Value = Nothing
        '
        'ItemNumberLabel26
        '
        Me.ItemNumberLabel26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel26.IsEllipse = True
        Me.ItemNumberLabel26.Location = New System.Drawing.Point(684, 1241)
        Me.ItemNumberLabel26.Name = "lblNo26"
        Me.ItemNumberLabel26.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel26.TabIndex = 3062
        Me.ItemNumberLabel26.TabStop = False
        Me.ItemNumberLabel26.Text = "27"
        Me.ItemNumberLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKakuteiToukiHojinZeiwariGaku
        '
        Me.txtKakuteiToukiHojinZeiwariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKakuteiToukiHojinZeiwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiToukiHojinZeiwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKakuteiToukiHojinZeiwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKakuteiToukiHojinZeiwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKakuteiToukiHojinZeiwariGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKakuteiToukiHojinZeiwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKakuteiToukiHojinZeiwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiHojinZeiwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKakuteiToukiHojinZeiwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKakuteiToukiHojinZeiwariGaku.Location = New System.Drawing.Point(711, 834)
        Me.txtKakuteiToukiHojinZeiwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiToukiHojinZeiwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiToukiHojinZeiwariGaku.Name = "txtKakuteiToukiHojinZeiwariGaku"
        Me.txtKakuteiToukiHojinZeiwariGaku.ReadOnly = True
        Me.txtKakuteiToukiHojinZeiwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKakuteiToukiHojinZeiwariGaku.Size = New System.Drawing.Size(108, 14)
        Me.txtKakuteiToukiHojinZeiwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiHojinZeiwariGaku.TabIndex = 25
        Me.txtKakuteiToukiHojinZeiwariGaku.TabStop = False
        Me.txtKakuteiToukiHojinZeiwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKakuteiToukiHojinZeiwariGaku.Value = Nothing
        '
        'txtKintowariKakuteiKintowariGaku
        '
        Me.txtKintowariKakuteiKintowariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintowariKakuteiKintowariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintowariKakuteiKintowariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKintowariKakuteiKintowariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKintowariKakuteiKintowariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintowariKakuteiKintowariGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKintowariKakuteiKintowariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKintowariKakuteiKintowariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariKakuteiKintowariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKintowariKakuteiKintowariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKintowariKakuteiKintowariGaku.Location = New System.Drawing.Point(711, 992)
        Me.txtKintowariKakuteiKintowariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintowariKakuteiKintowariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintowariKakuteiKintowariGaku.Name = "txtKintowariKakuteiKintowariGaku"
        Me.txtKintowariKakuteiKintowariGaku.ReadOnly = True
        Me.txtKintowariKakuteiKintowariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKintowariKakuteiKintowariGaku.Size = New System.Drawing.Size(108, 14)
        Me.txtKintowariKakuteiKintowariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariKakuteiKintowariGaku.TabIndex = 31
        Me.txtKintowariKakuteiKintowariGaku.TabStop = False
        Me.txtKintowariKakuteiKintowariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKintowariKakuteiKintowariGaku.Value = Nothing
        '
        'txtKintowariKakuteiKintowariChukanGaku
        '
        Me.txtKintowariKakuteiKintowariChukanGaku.BackColor = System.Drawing.Color.White
        Me.txtKintowariKakuteiKintowariChukanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintowariKakuteiKintowariChukanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKintowariKakuteiKintowariChukanGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKintowariKakuteiKintowariChukanGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKintowariKakuteiKintowariChukanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKintowariKakuteiKintowariChukanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariKakuteiKintowariChukanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKintowariKakuteiKintowariChukanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKintowariKakuteiKintowariChukanGaku.Location = New System.Drawing.Point(711, 977)
        Me.txtKintowariKakuteiKintowariChukanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintowariKakuteiKintowariChukanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintowariKakuteiKintowariChukanGaku.Name = "txtKintowariKakuteiKintowariChukanGaku"
        Me.txtKintowariKakuteiKintowariChukanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKintowariKakuteiKintowariChukanGaku.Size = New System.Drawing.Size(108, 14)
        Me.txtKintowariKakuteiKintowariChukanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariKakuteiKintowariChukanGaku.TabIndex = 30
        Me.txtKintowariKakuteiKintowariChukanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKintowariKakuteiKintowariChukanGaku.Value = Nothing
        '
        'txtKakuteiToukiHojinZeiwariChukanGaku
        '
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.BackColor = System.Drawing.Color.White
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Location = New System.Drawing.Point(711, 819)
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Name = "txtKakuteiToukiHojinZeiwariChukanGaku"
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Size = New System.Drawing.Size(108, 14)
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.TabIndex = 24
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Value = Nothing
        '
        'txtKakuteiToukiJigyoZeiGaku
        '
        Me.txtKakuteiToukiJigyoZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKakuteiToukiJigyoZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiToukiJigyoZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKakuteiToukiJigyoZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKakuteiToukiJigyoZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiJigyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKakuteiToukiJigyoZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKakuteiToukiJigyoZeiGaku.Location = New System.Drawing.Point(392, 1120)
        Me.txtKakuteiToukiJigyoZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiToukiJigyoZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiToukiJigyoZeiGaku.Name = "txtKakuteiToukiJigyoZeiGaku"
        Me.txtKakuteiToukiJigyoZeiGaku.ReadOnly = True
        Me.txtKakuteiToukiJigyoZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKakuteiToukiJigyoZeiGaku.Size = New System.Drawing.Size(108, 14)
        Me.txtKakuteiToukiJigyoZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiJigyoZeiGaku.TabIndex = 49
        Me.txtKakuteiToukiJigyoZeiGaku.Value = Nothing
        '
        'lblSashihiki3
        '
        Appearance.TextHAlignAsString = "Center"
        Appearance.TextVAlignAsString = "Middle"
        Me.lblSashihiki3.Appearance = Appearance
        Me.lblSashihiki3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihiki3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihiki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihiki3.Location = New System.Drawing.Point(44, 1805)
        Me.lblSashihiki3.Name = "lblSashihiki3"
        Me.lblSashihiki3.Size = New System.Drawing.Size(12, 10)
        Me.lblSashihiki3.TabIndex = 3190
        Me.lblSashihiki3.Text = "－"
        '
        'lblSashihiki4
        '
        Me.lblSashihiki4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihiki4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihiki4.IsEllipse = True
        Me.lblSashihiki4.Location = New System.Drawing.Point(60, 1803)
        Me.lblSashihiki4.Name = "lblSashihiki4"
        Me.lblSashihiki4.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihiki4.TabIndex = 3189
        Me.lblSashihiki4.TabStop = False
        Me.lblSashihiki4.Text = "74"
        Me.lblSashihiki4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihiki2
        '
        Me.lblSashihiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihiki2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihiki2.IsEllipse = True
        Me.lblSashihiki2.Location = New System.Drawing.Point(30, 1803)
        Me.lblSashihiki2.Name = "lblSashihiki2"
        Me.lblSashihiki2.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihiki2.TabIndex = 3188
        Me.lblSashihiki2.TabStop = False
        Me.lblSashihiki2.Text = "73"
        Me.lblSashihiki2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtD1ShotokuwariZeiTotal
        '
        Me.txtD1ShotokuwariZeiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariZeiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariZeiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtD1ShotokuwariZeiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariZeiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariZeiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShotokuwariZeiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariZeiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariZeiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariZeiTotal.Location = New System.Drawing.Point(392, 535)
        Me.txtD1ShotokuwariZeiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuwariZeiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuwariZeiTotal.Name = "txtD1ShotokuwariZeiTotal"
        Me.txtD1ShotokuwariZeiTotal.ReadOnly = True
        Me.txtD1ShotokuwariZeiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtD1ShotokuwariZeiTotal.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuwariZeiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariZeiTotal.TabIndex = 3179
        Me.txtD1ShotokuwariZeiTotal.TabStop = False
        Me.txtD1ShotokuwariZeiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtD1ShotokuwariZeiTotal.Value = Nothing
        '
        'lblTotalChihohojin8
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTotalChihohojin8.Appearance = Appearance6
        Me.lblTotalChihohojin8.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohojin8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihohojin8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohojin8.Location = New System.Drawing.Point(272, 1663)
        Me.lblTotalChihohojin8.Name = "lblTotalChihohojin8"
        Me.lblTotalChihohojin8.Size = New System.Drawing.Size(12, 18)
        Me.lblTotalChihohojin8.TabIndex = 3178
        Me.lblTotalChihohojin8.Text = "）"
        '
        'lblTotalChihohojin7
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblTotalChihohojin7.Appearance = Appearance7
        Me.lblTotalChihohojin7.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohojin7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihohojin7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohojin7.Location = New System.Drawing.Point(144, 1663)
        Me.lblTotalChihohojin7.Name = "lblTotalChihohojin7"
        Me.lblTotalChihohojin7.Size = New System.Drawing.Size(12, 18)
        Me.lblTotalChihohojin7.TabIndex = 3177
        Me.lblTotalChihohojin7.Text = "（"
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine74.LineWidth = 2
        Me.JalnorexLine74.Location = New System.Drawing.Point(0, 1817)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine74.TabIndex = 3103
        Me.JalnorexLine74.TabStop = False
        '
        'lblJigyoZeiTotal7
        '
        Me.lblJigyoZeiTotal7.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal7.IsEllipse = True
        Me.lblJigyoZeiTotal7.Location = New System.Drawing.Point(196, 1055)
        Me.lblJigyoZeiTotal7.Name = "lblJigyoZeiTotal7"
        Me.lblJigyoZeiTotal7.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal7.TabIndex = 3176
        Me.lblJigyoZeiTotal7.TabStop = False
        Me.lblJigyoZeiTotal7.Text = "39"
        Me.lblJigyoZeiTotal7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNofuHojinZeiwariGaku
        '
        Me.txtNofuHojinZeiwariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuHojinZeiwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuHojinZeiwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtNofuHojinZeiwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuHojinZeiwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuHojinZeiwariGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofuHojinZeiwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuHojinZeiwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuHojinZeiwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuHojinZeiwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuHojinZeiwariGaku.Location = New System.Drawing.Point(711, 887)
        Me.txtNofuHojinZeiwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuHojinZeiwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuHojinZeiwariGaku.Name = "txtNofuHojinZeiwariGaku"
        Me.txtNofuHojinZeiwariGaku.ReadOnly = True
        Me.txtNofuHojinZeiwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtNofuHojinZeiwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtNofuHojinZeiwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuHojinZeiwariGaku.TabIndex = 3174
        Me.txtNofuHojinZeiwariGaku.TabStop = False
        Me.txtNofuHojinZeiwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNofuHojinZeiwariGaku.Value = Nothing
        '
        'txtKasoKeiriHojinZeiwariKojoGaku
        '
        Me.txtKasoKeiriHojinZeiwariKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtKasoKeiriHojinZeiwariKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasoKeiriHojinZeiwariKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasoKeiriHojinZeiwariKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKasoKeiriHojinZeiwariKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriHojinZeiwariKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Location = New System.Drawing.Point(711, 758)
        Me.txtKasoKeiriHojinZeiwariKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasoKeiriHojinZeiwariKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Name = "txtKasoKeiriHojinZeiwariKojoGaku"
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriHojinZeiwariKojoGaku.TabIndex = 23
        Me.txtKasoKeiriHojinZeiwariKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Value = Nothing
        '
        'txtForeignHojinKojoGaku
        '
        Me.txtForeignHojinKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtForeignHojinKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignHojinKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtForeignHojinKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignHojinKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignHojinKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtForeignHojinKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignHojinKojoGaku.Location = New System.Drawing.Point(711, 726)
        Me.txtForeignHojinKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignHojinKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignHojinKojoGaku.Name = "txtForeignHojinKojoGaku"
        Me.txtForeignHojinKojoGaku.ReadOnly = True
        Me.txtForeignHojinKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtForeignHojinKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtForeignHojinKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignHojinKojoGaku.TabIndex = 22
        Me.txtForeignHojinKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtForeignHojinKojoGaku.Value = Nothing
        '
        'txtSozeiHojinZeiwariKojoGaku
        '
        Me.txtSozeiHojinZeiwariKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtSozeiHojinZeiwariKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeiHojinZeiwariKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtSozeiHojinZeiwariKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSozeiHojinZeiwariKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSozeiHojinZeiwariKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiHojinZeiwariKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiHojinZeiwariKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeiHojinZeiwariKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiHojinZeiwariKojoGaku.Location = New System.Drawing.Point(711, 855)
        Me.txtSozeiHojinZeiwariKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSozeiHojinZeiwariKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSozeiHojinZeiwariKojoGaku.Name = "txtSozeiHojinZeiwariKojoGaku"
        Me.txtSozeiHojinZeiwariKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtSozeiHojinZeiwariKojoGaku.Size = New System.Drawing.Size(108, 20)
    End Sub

#End Region
End Class
