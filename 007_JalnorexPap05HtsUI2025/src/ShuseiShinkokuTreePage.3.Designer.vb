Partial Class frmHtsB01Jiyo
    Inherits frmHtsTreePageBase

    '''<summary>
    '''外形定義
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtChihoRyuhoHojinRateJiyo
        '
        Me.txtChihoRyuhoHojinRateJiyo.Location = New System.Drawing.Point(484, 82)
        Me.txtChihoRyuhoHojinRateJiyo.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.txtChihoRyuhoHojinRateJiyo.MinValue = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.txtChihoRyuhoHojinRateJiyo.Name = "txtChihoRyuhoHojinRateJiyo"
        Me.txtChihoRyuhoHojinRateJiyo.ReadOnly = True
        Me.txtChihoRyuhoHojinRateJiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoRyuhoHojinRateJiyo.Size = New System.Drawing.Size(44, 19)
        Me.txtChihoRyuhoHojinRateJiyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoRyuhoHojinRateJiyo.TabIndex = 5
        Me.txtChihoRyuhoHojinRateJiyo.Value = Nothing
        '
        'txtChihoShotokuHojinRateJiyo
        '
        Me.txtChihoShotokuHojinRateJiyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoShotokuHojinRateJiyo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShotokuHojinRateJiyo.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtChihoShotokuHojinRateJiyo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0", "", "", "-", "", "", "")
        Me.txtChihoShotokuHojinRateJiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShotokuHojinRateJiyo.Format = New GrapeCity.Win.Input.NumberFormat("#0.0", "", "", "-", "", "", "")
        Me.txtChihoShotokuHojinRateJiyo.Location = New System.Drawing.Point(484, 23)
        Me.txtChihoShotokuHojinRateJiyo.MaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.txtChihoShotokuHojinRateJiyo.MinValue = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.txtChihoShotokuHojinRateJiyo.Name = "txtChihoShotokuHojinRateJiyo"
        Me.txtChihoShotokuHojinRateJiyo.ReadOnly = True
        Me.txtChihoShotokuHojinRateJiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoShotokuHojinRateJiyo.Size = New System.Drawing.Size(44, 19)
        Me.txtChihoShotokuHojinRateJiyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShotokuHojinRateJiyo.TabIndex = 3
        Me.txtChihoShotokuHojinRateJiyo.Value = Nothing
        '
        'linSub2Bottom
        '
        Me.linSub2Bottom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.linSub2Bottom.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.linSub2Bottom.Location = New System.Drawing.Point(1, 123)
        Me.linSub2Bottom.Name = "linSub2Bottom"
        Me.linSub2Bottom.Size = New System.Drawing.Size(823, 1)
        Me.linSub2Bottom.TabIndex = 1037
        Me.linSub2Bottom.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine3.Location = New System.Drawing.Point(672, 2)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine3.TabIndex = 1018
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine4.Location = New System.Drawing.Point(653, 2)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine4.TabIndex = 1022
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine6.Location = New System.Drawing.Point(243, 2)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine6.TabIndex = 1016
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine7.Location = New System.Drawing.Point(262, 2)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine7.TabIndex = 1017
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine8.Location = New System.Drawing.Point(411, 2)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 121)
        Me.JalnorexLine8.TabIndex = 1021
        Me.JalnorexLine8.TabStop = False
        '
        'lblNoChihoRyuhoHojinZeiJiyo
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblNoChihoRyuhoHojinZeiJiyo.Appearance = Appearance24
        Me.lblNoChihoRyuhoHojinZeiJiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoChihoRyuhoHojinZeiJiyo.Location = New System.Drawing.Point(243, 81)
        Me.lblNoChihoRyuhoHojinZeiJiyo.Name = "lblNoChihoRyuhoHojinZeiJiyo"
        Me.lblNoChihoRyuhoHojinZeiJiyo.Size = New System.Drawing.Size(21, 21)
        Me.lblNoChihoRyuhoHojinZeiJiyo.TabIndex = 7
        Me.lblNoChihoRyuhoHojinZeiJiyo.Text = "52"
        '
        'lblChihoShotokuHojinZeiJiyo2
        '
        Me.lblChihoShotokuHojinZeiJiyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShotokuHojinZeiJiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoShotokuHojinZeiJiyo2.JustifyFull = True
        Me.lblChihoShotokuHojinZeiJiyo2.Location = New System.Drawing.Point(100, 35)
        Me.lblChihoShotokuHojinZeiJiyo2.Name = "lblChihoShotokuHojinZeiJiyo2"
        Me.lblChihoShotokuHojinZeiJiyo2.Size = New System.Drawing.Size(47, 17)
        Me.lblChihoShotokuHojinZeiJiyo2.TabIndex = 1
        Me.lblChihoShotokuHojinZeiJiyo2.Text = "（28）"
        '
        'lblChihoRyuhoHojinZeiJiyo2
        '
        Me.lblChihoRyuhoHojinZeiJiyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoRyuhoHojinZeiJiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoRyuhoHojinZeiJiyo2.JustifyFull = True
        Me.lblChihoRyuhoHojinZeiJiyo2.Location = New System.Drawing.Point(100, 95)
        Me.lblChihoRyuhoHojinZeiJiyo2.Name = "lblChihoRyuhoHojinZeiJiyo2"
        Me.lblChihoRyuhoHojinZeiJiyo2.Size = New System.Drawing.Size(47, 17)
        Me.lblChihoRyuhoHojinZeiJiyo2.TabIndex = 6
        Me.lblChihoRyuhoHojinZeiJiyo2.Text = "（29）"
        '
        'lblChihoRyuhoHojinZeiJiyo1
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblChihoRyuhoHojinZeiJiyo1.Appearance = Appearance25
        Me.lblChihoRyuhoHojinZeiJiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoRyuhoHojinZeiJiyo1.JustifyFull = True
        Me.lblChihoRyuhoHojinZeiJiyo1.Location = New System.Drawing.Point(3, 76)
        Me.lblChihoRyuhoHojinZeiJiyo1.Name = "lblChihoRyuhoHojinZeiJiyo1"
        Me.lblChihoRyuhoHojinZeiJiyo1.Size = New System.Drawing.Size(240, 17)
        Me.lblChihoRyuhoHojinZeiJiyo1.TabIndex = 5
        Me.lblChihoRyuhoHojinZeiJiyo1.Text = "課税留保金額に対する法人税額"
        '
        'lblChihoShotokuHojinZeiJiyo1
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblChihoShotokuHojinZeiJiyo1.Appearance = Appearance26
        Me.lblChihoShotokuHojinZeiJiyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoShotokuHojinZeiJiyo1.JustifyFull = True
        Me.lblChihoShotokuHojinZeiJiyo1.Location = New System.Drawing.Point(2, 16)
        Me.lblChihoShotokuHojinZeiJiyo1.Name = "lblChihoShotokuHojinZeiJiyo1"
        Me.lblChihoShotokuHojinZeiJiyo1.Size = New System.Drawing.Size(240, 17)
        Me.lblChihoShotokuHojinZeiJiyo1.TabIndex = 0
        Me.lblChihoShotokuHojinZeiJiyo1.Text = "所得の金額に対する法人税額"
        '
        'lblChihoRyuhoHojinSotogakuJiyo
        '
        Me.lblChihoRyuhoHojinSotogakuJiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoRyuhoHojinSotogakuJiyo.Location = New System.Drawing.Point(412, 84)
        Me.lblChihoRyuhoHojinSotogakuJiyo.Name = "lblChihoRyuhoHojinSotogakuJiyo"
        Me.lblChihoRyuhoHojinSotogakuJiyo.Size = New System.Drawing.Size(240, 17)
        Me.lblChihoRyuhoHojinSotogakuJiyo.TabIndex = 14
        Me.lblChihoRyuhoHojinSotogakuJiyo.Text = "（52）の 　　 　％　相　当　額"
        '
        'lblChihoShotokuHojinSotogakuJiyo
        '
        Me.lblChihoShotokuHojinSotogakuJiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChihoShotokuHojinSotogakuJiyo.Location = New System.Drawing.Point(412, 25)
        Me.lblChihoShotokuHojinSotogakuJiyo.Name = "lblChihoShotokuHojinSotogakuJiyo"
        Me.lblChihoShotokuHojinSotogakuJiyo.Size = New System.Drawing.Size(240, 17)
        Me.lblChihoShotokuHojinSotogakuJiyo.TabIndex = 9
        Me.lblChihoShotokuHojinSotogakuJiyo.Text = "（51）の 　　 　％　相　当　額"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine9.Location = New System.Drawing.Point(2, 61)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine9.TabIndex = 1025
        Me.JalnorexLine9.TabStop = False
        '
        'txtChihoRyuhoHojinSotogakuJiyo
        '
        Me.txtChihoRyuhoHojinSotogakuJiyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoRyuhoHojinSotogakuJiyo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoRyuhoHojinSotogakuJiyo.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtChihoRyuhoHojinSotogakuJiyo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoRyuhoHojinSotogakuJiyo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoRyuhoHojinSotogakuJiyo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoRyuhoHojinSotogakuJiyo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoRyuhoHojinSotogakuJiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoRyuhoHojinSotogakuJiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoRyuhoHojinSotogakuJiyo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoRyuhoHojinSotogakuJiyo.Location = New System.Drawing.Point(679, 81)
        Me.txtChihoRyuhoHojinSotogakuJiyo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoRyuhoHojinSotogakuJiyo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoRyuhoHojinSotogakuJiyo.Name = "txtChihoRyuhoHojinSotogakuJiyo"
        Me.txtChihoRyuhoHojinSotogakuJiyo.ReadOnly = True
        Me.txtChihoRyuhoHojinSotogakuJiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoRyuhoHojinSotogakuJiyo.Size = New System.Drawing.Size(137, 21)
        Me.txtChihoRyuhoHojinSotogakuJiyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoRyuhoHojinSotogakuJiyo.TabIndex = 6
        Me.txtChihoRyuhoHojinSotogakuJiyo.TabStop = False
        Me.txtChihoRyuhoHojinSotogakuJiyo.Value = Nothing
        '
        'txtChihoShotokuHojinSotogakuJiyo
        '
        Me.txtChihoShotokuHojinSotogakuJiyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoShotokuHojinSotogakuJiyo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShotokuHojinSotogakuJiyo.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtChihoShotokuHojinSotogakuJiyo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoShotokuHojinSotogakuJiyo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoShotokuHojinSotogakuJiyo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoShotokuHojinSotogakuJiyo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShotokuHojinSotogakuJiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShotokuHojinSotogakuJiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShotokuHojinSotogakuJiyo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShotokuHojinSotogakuJiyo.Location = New System.Drawing.Point(679, 22)
        Me.txtChihoShotokuHojinSotogakuJiyo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoShotokuHojinSotogakuJiyo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoShotokuHojinSotogakuJiyo.Name = "txtChihoShotokuHojinSotogakuJiyo"
        Me.txtChihoShotokuHojinSotogakuJiyo.ReadOnly = True
        Me.txtChihoShotokuHojinSotogakuJiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoShotokuHojinSotogakuJiyo.Size = New System.Drawing.Size(137, 21)
        Me.txtChihoShotokuHojinSotogakuJiyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShotokuHojinSotogakuJiyo.TabIndex = 4
        Me.txtChihoShotokuHojinSotogakuJiyo.TabStop = False
        Me.txtChihoShotokuHojinSotogakuJiyo.Value = Nothing
        '
        'txtChihoRyuhoHojinZeiJiyo
        '
        Me.txtChihoRyuhoHojinZeiJiyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoRyuhoHojinZeiJiyo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoRyuhoHojinZeiJiyo.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtChihoRyuhoHojinZeiJiyo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoRyuhoHojinZeiJiyo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoRyuhoHojinZeiJiyo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoRyuhoHojinZeiJiyo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoRyuhoHojinZeiJiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoRyuhoHojinZeiJiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoRyuhoHojinZeiJiyo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoRyuhoHojinZeiJiyo.Location = New System.Drawing.Point(268, 81)
        Me.txtChihoRyuhoHojinZeiJiyo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoRyuhoHojinZeiJiyo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoRyuhoHojinZeiJiyo.Name = "txtChihoRyuhoHojinZeiJiyo"
        Me.txtChihoRyuhoHojinZeiJiyo.ReadOnly = True
        Me.txtChihoRyuhoHojinZeiJiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoRyuhoHojinZeiJiyo.Size = New System.Drawing.Size(137, 21)
        Me.txtChihoRyuhoHojinZeiJiyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoRyuhoHojinZeiJiyo.TabIndex = 2
        Me.txtChihoRyuhoHojinZeiJiyo.TabStop = False
        Me.txtChihoRyuhoHojinZeiJiyo.Value = Nothing
        '
        'txtChihoShotokuHojinZeiJiyo
        '
        Me.txtChihoShotokuHojinZeiJiyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoShotokuHojinZeiJiyo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoShotokuHojinZeiJiyo.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtChihoShotokuHojinZeiJiyo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoShotokuHojinZeiJiyo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoShotokuHojinZeiJiyo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoShotokuHojinZeiJiyo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShotokuHojinZeiJiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShotokuHojinZeiJiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoShotokuHojinZeiJiyo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoShotokuHojinZeiJiyo.Location = New System.Drawing.Point(268, 21)
        Me.txtChihoShotokuHojinZeiJiyo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoShotokuHojinZeiJiyo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoShotokuHojinZeiJiyo.Name = "txtChihoShotokuHojinZeiJiyo"
        Me.txtChihoShotokuHojinZeiJiyo.ReadOnly = True
        Me.txtChihoShotokuHojinZeiJiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoShotokuHojinZeiJiyo.Size = New System.Drawing.Size(137, 21)
        Me.txtChihoShotokuHojinZeiJiyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoShotokuHojinZeiJiyo.TabIndex = 1
        Me.txtChihoShotokuHojinZeiJiyo.TabStop = False
        Me.txtChihoShotokuHojinZeiJiyo.Value = Nothing
        '
        'lblNoChihoRyuhoHojinSotogakuJiyo
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblNoChihoRyuhoHojinSotogakuJiyo.Appearance = Appearance27
        Me.lblNoChihoRyuhoHojinSotogakuJiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoChihoRyuhoHojinSotogakuJiyo.Location = New System.Drawing.Point(653, 81)
        Me.lblNoChihoRyuhoHojinSotogakuJiyo.Name = "lblNoChihoRyuhoHojinSotogakuJiyo"
        Me.lblNoChihoRyuhoHojinSotogakuJiyo.Size = New System.Drawing.Size(21, 21)
        Me.lblNoChihoRyuhoHojinSotogakuJiyo.TabIndex = 16
        Me.lblNoChihoRyuhoHojinSotogakuJiyo.Text = "54"
        '
        'lblNoChihoShotokuHojinSotogakuJiyo
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblNoChihoShotokuHojinSotogakuJiyo.Appearance = Appearance28
        Me.lblNoChihoShotokuHojinSotogakuJiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoChihoShotokuHojinSotogakuJiyo.Location = New System.Drawing.Point(653, 23)
        Me.lblNoChihoShotokuHojinSotogakuJiyo.Name = "lblNoChihoShotokuHojinSotogakuJiyo"
        Me.lblNoChihoShotokuHojinSotogakuJiyo.Size = New System.Drawing.Size(21, 21)
        Me.lblNoChihoShotokuHojinSotogakuJiyo.TabIndex = 11
        Me.lblNoChihoShotokuHojinSotogakuJiyo.Text = "53"
        '
        'lblNoChihoShotokuHojinZeiJiyo
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblNoChihoShotokuHojinZeiJiyo.Appearance = Appearance29
        Me.lblNoChihoShotokuHojinZeiJiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNoChihoShotokuHojinZeiJiyo.Location = New System.Drawing.Point(243, 21)
        Me.lblNoChihoShotokuHojinZeiJiyo.Name = "lblNoChihoShotokuHojinZeiJiyo"
        Me.lblNoChihoShotokuHojinZeiJiyo.Size = New System.Drawing.Size(21, 22)
        Me.lblNoChihoShotokuHojinZeiJiyo.TabIndex = 2
        Me.lblNoChihoShotokuHojinZeiJiyo.Text = "51"
        '
        'linSub2Left
        '
        Me.linSub2Left.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.linSub2Left.Location = New System.Drawing.Point(1, 1)
        Me.linSub2Left.Name = "linSub2Left"
        Me.linSub2Left.Size = New System.Drawing.Size(1, 122)
        Me.linSub2Left.TabIndex = 48
        Me.linSub2Left.TabStop = False
        '
        'linSub2Right
        '
        Me.linSub2Right.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.linSub2Right.Location = New System.Drawing.Point(822, 1)
        Me.linSub2Right.Name = "linSub2Right"
        Me.linSub2Right.Size = New System.Drawing.Size(1, 122)
        Me.linSub2Right.TabIndex = 51
        Me.linSub2Right.TabStop = False
        '
        'linSub2Top
        '
        Me.linSub2Top.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.linSub2Top.Location = New System.Drawing.Point(1, 1)
        Me.linSub2Top.Name = "linSub2Top"
        Me.linSub2Top.Size = New System.Drawing.Size(821, 1)
        Me.linSub2Top.TabIndex = 49
        Me.linSub2Top.TabStop = False
        '
        'lblSub3Title
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblSub3Title.Appearance = Appearance30
        Me.lblSub3Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSub3Title.Location = New System.Drawing.Point(2, 403)
        Me.lblSub3Title.Name = "lblSub3Title"
        Me.lblSub3Title.Size = New System.Drawing.Size(818, 26)
        Me.lblSub3Title.TabIndex = 4
        Me.lblSub3Title.Text = "こ の 申 告 が 修 正 申 告 で あ る 場 合 の 計 算"
        '
        'pnlSub4
        '
        Me.pnlSub4.Controls.Add(Me.JalnorexLine58)
        Me.pnlSub4.Controls.Add(Me.txtTochiJotoZei33)
        Me.pnlSub4.Controls.Add(Me.JalnorexLine48)
        Me.pnlSub4.Controls.Add(Me.JalnorexLine47)
        Me.pnlSub4.Controls.Add(Me.lblTochiJotoZei332)
        Me.pnlSub4.Controls.Add(Me.lblTochiJotoZei331)
        Me.pnlSub4.Controls.Add(Me.JalnorexLine46)
        Me.pnlSub4.Controls.Add(Me.txtTochiJotoZei322)
        Me.pnlSub4.Controls.Add(Me.txtTochiJotoZei32)
        Me.pnlSub4.Controls.Add(Me.lblTochiJotoZei321)
        Me.pnlSub4.Controls.Add(Me.JalnorexLine44)
        Me.pnlSub4.Controls.Add(Me.JalnorexLine45)
        Me.pnlSub4.Controls.Add(Me.JalnorexLine35)
        Me.pnlSub4.Controls.Add(Me.lblSub4Title)
        Me.pnlSub4.Controls.Add(Me.JalnorexLine42)
        Me.pnlSub4.Controls.Add(Me.lblTochiJotoZei322)
        Me.pnlSub4.Controls.Add(Me.JalnorexLine43)
        Me.pnlSub4.Controls.Add(Me.lblNoTochiJotoZei322)
        Me.pnlSub4.Controls.Add(Me.lblTochiJotoZei3222)
        Me.pnlSub4.Controls.Add(Me.lblTochiJotoZei3221)
        Me.pnlSub4.Controls.Add(Me.lblNoTochiJotoZei32)
        Me.pnlSub4.Controls.Add(Me.lblNoTochiJotoZei33)
        Me.pnlSub4.Location = New System.Drawing.Point(1, 612)
        Me.pnlSub4.Name = "pnlSub4"
        Me.pnlSub4.Size = New System.Drawing.Size(822, 153)
        Me.pnlSub4.TabIndex = 5
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine58.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine58.TabIndex = 1031
        Me.JalnorexLine58.TabStop = False
        '
        'txtTochiJotoZei33
        '
        Me.txtTochiJotoZei33.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTochiJotoZei33.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTochiJotoZei33.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTochiJotoZei33.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTochiJotoZei33.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTochiJotoZei33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTochiJotoZei33.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTochiJotoZei33.Location = New System.Drawing.Point(679, 84)
        Me.txtTochiJotoZei33.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTochiJotoZei33.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTochiJotoZei33.Name = "txtTochiJotoZei33"
        Me.txtTochiJotoZei33.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTochiJotoZei33.Size = New System.Drawing.Size(137, 21)
        Me.txtTochiJotoZei33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTochiJotoZei33.TabIndex = 3
        Me.txtTochiJotoZei33.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTochiJotoZei33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTochiJotoZei33.Value = Nothing
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine48.Location = New System.Drawing.Point(672, 31)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine48.TabIndex = 1028
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine47.Location = New System.Drawing.Point(653, 31)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine47.TabIndex = 1027
        Me.JalnorexLine47.TabStop = False
        '
        'lblTochiJotoZei332
        '
        Me.lblTochiJotoZei332.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTochiJotoZei332.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTochiJotoZei332.Location = New System.Drawing.Point(464, 100)
        Me.lblTochiJotoZei332.Name = "lblTochiJotoZei332"
        Me.lblTochiJotoZei332.Size = New System.Drawing.Size(168, 17)
        Me.lblTochiJotoZei332.TabIndex = 1026
        Me.lblTochiJotoZei332.Text = "(別表三(三) 「21」)"
        '
        'lblTochiJotoZei331
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblTochiJotoZei331.Appearance = Appearance31
        Me.lblTochiJotoZei331.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTochiJotoZei331.JustifyFull = True
        Me.lblTochiJotoZei331.Location = New System.Drawing.Point(432, 73)
        Me.lblTochiJotoZei331.Name = "lblTochiJotoZei331"
        Me.lblTochiJotoZei331.Size = New System.Drawing.Size(200, 17)
        Me.lblTochiJotoZei331.TabIndex = 1025
        Me.lblTochiJotoZei331.Text = "土地譲渡税額"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine46.Location = New System.Drawing.Point(411, 31)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine46.TabIndex = 1024
        Me.JalnorexLine46.TabStop = False
        '
        'txtTochiJotoZei322
        '
        Me.txtTochiJotoZei322.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTochiJotoZei322.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTochiJotoZei322.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTochiJotoZei322.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTochiJotoZei322.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTochiJotoZei322.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTochiJotoZei322.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTochiJotoZei322.Location = New System.Drawing.Point(269, 112)
        Me.txtTochiJotoZei322.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTochiJotoZei322.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTochiJotoZei322.Name = "txtTochiJotoZei322"
    End Sub

End Class
