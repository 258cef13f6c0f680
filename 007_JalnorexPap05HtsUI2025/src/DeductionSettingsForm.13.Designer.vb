Partial Class frmHtsC06x05x06x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '継続雇用者給与等支給増加割合の計算
        appearance190.TextHAlignAsString = "Center"
        appearance190.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyosha.Appearance = appearance190
        Me.lblKeizokuKoyosha.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyosha.JustifyFull = True
        Me.lblKeizokuKoyosha.Location = New System.Drawing.Point(110, 1)
        Me.lblKeizokuKoyosha.Name = "lblKeizokuKoyosha"
        Me.lblKeizokuKoyosha.Size = New System.Drawing.Size(600, 26)
        Me.lblKeizokuKoyosha.TabIndex = 2264
        Me.lblKeizokuKoyosha.Text = "継続雇用者給与等支給増加割合の計算"
        'JalnorexLine23
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine23.Location = New System.Drawing.Point(0, 152)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine23.TabIndex = 2257
        Me.JalnorexLine23.TabStop = False
        '
        'txtKeizokuKoyoshaKyuyoShikyuZokaGaku
        '
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Location = New System.Drawing.Point(686, 49)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Name = "txtKeizokuKoyoshaKyuyoShikyuZokaGaku"
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.ReadOnly = True
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.TabIndex = 3
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.TabStop = False
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Value = Nothing
        '継続雇用者比較給与等支給額
        appearance191.TextHAlignAsString = "Center"
        appearance191.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.Appearance = appearance191
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.Location = New System.Drawing.Point(2, 122)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.Name = "lblKeizokuKoyoshaHikakkuKyuyoGaku2"
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.Size = New System.Drawing.Size(246, 16)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.TabIndex = 1327
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku2.Text = "(   の2)又は(   の3)"
        '継続雇用者給与等支給増加額
        appearance192.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.Appearance = appearance192
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.JustifyFull = True
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.Location = New System.Drawing.Point(412, 36)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaGaku1"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.TabIndex = 1326
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.Text = "継続雇用者給与等支給増加額"
        '継続雇用者比較給与等支給額
        appearance193.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku1.Appearance = appearance193
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku1.JustifyFull = True
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku1.Location = New System.Drawing.Point(2, 102)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku1.Name = "lblKeizokuKoyoshaHikakkuKyuyoGaku1"
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku1.TabIndex = 1322
        Me.lblKeizokuKoyoshaHikakkuKyuyoGaku1.Text = "継続雇用者比較給与等支給額"
        '継続雇用者給与等支給増加額
        appearance194.TextHAlignAsString = "Center"
        appearance194.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.Appearance = appearance194
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.Location = New System.Drawing.Point(412, 53)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaGaku2"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.Size = New System.Drawing.Size(246, 16)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.TabIndex = 1321
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.Text = "④－⑤"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(680, 27)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 125)
        Me.JalnorexLine10.TabIndex = 1319
        Me.JalnorexLine10.TabStop = False
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo
        '
        appearance195.TextHAlignAsString = "Center"
        appearance195.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo.Appearance = appearance195
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo.Location = New System.Drawing.Point(660, 29)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo.TabIndex = 1317
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGakuNo.Text = "⑥"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(658, 27)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 125)
        Me.JalnorexLine9.TabIndex = 1313
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.Location = New System.Drawing.Point(410, 27)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 125)
        Me.JalnorexLine2.TabIndex = 1310
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(270, 27)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 125)
        Me.JalnorexLine7.TabIndex = 1237
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 89)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine12.TabIndex = 1246
        Me.JalnorexLine12.TabStop = False
        '
        'txtKeizokuKoyoshaHikakkuKyuyoGaku
        '
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.Location = New System.Drawing.Point(278, 110)
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.Name = "txtKeizokuKoyoshaHikakkuKyuyoGaku"
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.ReadOnly = True
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.TabIndex = 2
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.TabStop = False
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKeizokuKoyoshaHikakkuKyuyoGaku.Value = Nothing
        '
        'lblKeizokuKoyoshaKyuyoGakuYen
        '
        Me.lblKeizokuKoyoshaKyuyoGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance196.TextHAlignAsString = "Center"
        appearance196.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoGakuYen.Appearance = appearance196
        Me.lblKeizokuKoyoshaKyuyoGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoGakuYen.Location = New System.Drawing.Point(393, 30)
        Me.lblKeizokuKoyoshaKyuyoGakuYen.Name = "lblKeizokuKoyoshaKyuyoGakuYen"
        Me.lblKeizokuKoyoshaKyuyoGakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblKeizokuKoyoshaKyuyoGakuYen.TabIndex = 0
        Me.lblKeizokuKoyoshaKyuyoGakuYen.Text = "円"
        'lblKeizokuKoyoshaHikakkuKyuyoGakuNo
        '
        appearance197.TextHAlignAsString = "Center"
        appearance197.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikakkuKyuyoGakuNo.Appearance = appearance197
        Me.lblKeizokuKoyoshaHikakkuKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakkuKyuyoGakuNo.Location = New System.Drawing.Point(250, 90)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGakuNo.Name = "lblKeizokuKoyoshaHikakkuKyuyoGakuNo"
        Me.lblKeizokuKoyoshaHikakkuKyuyoGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKeizokuKoyoshaHikakkuKyuyoGakuNo.TabIndex = 0
        Me.lblKeizokuKoyoshaHikakkuKyuyoGakuNo.Text = "⑤"
        'lblKeizokuKoyoshaKyuyoGakuNo
        '
        appearance198.TextHAlignAsString = "Center"
        appearance198.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoGakuNo.Appearance = appearance198
        Me.lblKeizokuKoyoshaKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoGakuNo.Location = New System.Drawing.Point(250, 29)
        Me.lblKeizokuKoyoshaKyuyoGakuNo.Name = "lblKeizokuKoyoshaKyuyoGakuNo"
        Me.lblKeizokuKoyoshaKyuyoGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKeizokuKoyoshaKyuyoGakuNo.TabIndex = 0
        Me.lblKeizokuKoyoshaKyuyoGakuNo.Text = "④"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 27)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine13.TabIndex = 1247
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(248, 27)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 125)
        Me.JalnorexLine8.TabIndex = 1238
        Me.JalnorexLine8.TabStop = False
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance208.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = appearance208
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 516)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 0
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
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'JalnorexLabel1
        '
        Me.JalnorexLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.JalnorexLabel1.Location = New System.Drawing.Point(8, 28)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(460, 20)
        Me.JalnorexLabel1.TabIndex = 10
        Me.JalnorexLabel1.Text = "給与等の支給額が増加した場合の付加価値額の控除に関する明細書"
        '事業区分
        appearance199.TextHAlignAsString = "Left"
        appearance199.TextVAlignAsString = "Middle"
        Me.lblJigyoYoshikiKbn.Appearance = appearance199
        Me.lblJigyoYoshikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoYoshikiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblJigyoYoshikiKbn.Location = New System.Drawing.Point(473, 28)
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
        Me.cboJigyoYoshikiKbn.Location = New System.Drawing.Point(547, 28)
        Me.cboJigyoYoshikiKbn.MaxDropDownItems = 15
        Me.cboJigyoYoshikiKbn.Name = "cboJigyoYoshikiKbn"
        Me.cboJigyoYoshikiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboJigyoYoshikiKbn.Size = New System.Drawing.Size(154, 20)
        Me.cboJigyoYoshikiKbn.TabIndex = 0
        Me.cboJigyoYoshikiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboJigyoYoshikiKbn.Value = ""
        '
        'DeductionSettingsForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblJigyoYoshikiKbn)
        Me.Controls.Add(Me.cboJigyoYoshikiKbn)
        Me.Controls.Add(Me.JalnorexLabel1)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsC06x05x06x03"
        Me.ReportClassName = New String() {"HtsC06x05x06x03Edit"}
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLabel1, 0)
        Me.Controls.SetChildIndex(Me.cboJigyoYoshikiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoYoshikiKbn, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMiddle5.ResumeLayout(False)
        Me.pnlMiddle5.PerformLayout()
        CType(Me.txtTokuteiSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoNendoSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKoyoAnteiJoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoNendoKoyoAnteiJoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoKoyoAnteiJoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoKoyoshaKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKikanJigyoNendoTsukisuBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKikanJigyoNendoTsukisuBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKyuyoTashaShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKoyoshaKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoKyuyoTashaShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMiddle4.ResumeLayout(False)
        Me.pnlMiddle4.PerformLayout()
        CType(Me.txtHikakuKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoshaHikakuKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikakuJigyoTsukisuBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikakuJigyoTsukisuBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikakuKoyoAnteiJoseiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikakuKoyoAnteiJoseiKingakuSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikakuKyuyoShiharaiKinGakuSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikakuKyuyoShiharaiKinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikakuKokunaiKyuyoShikyuGakuSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikakuKokunaiKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMiddle3.ResumeLayout(False)
        Me.pnlMiddle3.PerformLayout()
        CType(Me.txtKoyoshaKyuyotouShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoAnteiJoseiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKoyoshaKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokunaiKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoShiharaiKinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMiddle2.ResumeLayout(False)
        CType(Me.txtKoyoshaKyuyoShikyuZokaRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiHikakuKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoNewKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoshaKyuyoShikyuZokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoshaHikakkuKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        CType(Me.txtKimatsuJughoinSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoKahiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMultiStakeHolderKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonkinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.txtFukakachiKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoAnteiKojogakuChoseiRateBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoAnteiKojogakuChoseiRateBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoyoAnteiKoyoAnteiKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoshuKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMiddle6.ResumeLayout(False)
        CType(Me.txtHikazeiKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiShunyukazeiJyugyoshasu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiShotokukazeiJyugyoshasu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiJyugyoshasu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiShunyukazeiJigyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiShotokukazeiJigyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRodoshaHakenKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRodoshaHakenShogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRodoshaHakenHoshuKyuyogakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRodoshaHakenHoshuKyuyogaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMiddle1.ResumeLayout(False)
        CType(Me.txtKeizokuKoyoshaKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoshaHikakkuKyuyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.cboJigyoYoshikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
