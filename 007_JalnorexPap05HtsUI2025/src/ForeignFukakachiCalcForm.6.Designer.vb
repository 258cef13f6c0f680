Partial Public Class frmHtsC06x05x02x02
    Inherits frmHtsTreePageBase

    '''<summary>
    '''Designer で必要です。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lblKouHo3
        '
        Me.lblKouHo3.Size = New System.Drawing.Size(16, 48)
        Me.lblKouHo3.TabIndex = 1150
        Me.lblKouHo3.Text = "掘採事業"
        '
        'lblKouHo2
        '
        Me.lblKouHo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKouHo2.Font = New System.Drawing.Font("MS UI Gothic", 8.8!)
        Me.lblKouHo2.Location = New System.Drawing.Point(17, 439)
        Me.lblKouHo2.Name = "lblKouHo2"
        Me.lblKouHo2.Size = New System.Drawing.Size(16, 11)
        Me.lblKouHo2.TabIndex = 1149
        Me.lblKouHo2.Text = "の"
        '
        'txtJunShiharaiRishiGaku
        '
        Me.txtJunShiharaiRishiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJunShiharaiRishiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJunShiharaiRishiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtJunShiharaiRishiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJunShiharaiRishiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJunShiharaiRishiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJunShiharaiRishiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJunShiharaiRishiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJunShiharaiRishiGaku.Location = New System.Drawing.Point(282, 752)
        Me.txtJunShiharaiRishiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJunShiharaiRishiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJunShiharaiRishiGaku.Name = "txtJunShiharaiRishiGaku"
        Me.txtJunShiharaiRishiGaku.ReadOnly = True
        Me.txtJunShiharaiRishiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJunShiharaiRishiGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtJunShiharaiRishiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJunShiharaiRishiGaku.TabIndex = 0
        Me.txtJunShiharaiRishiGaku.TabStop = False
        Me.txtJunShiharaiRishiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJunShiharaiRishiGaku.Value = Nothing
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine52.Location = New System.Drawing.Point(411, 718)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1, 60)
        Me.JalnorexLine52.TabIndex = 1115
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.DiagonalUp
        Me.JalnorexLine55.Location = New System.Drawing.Point(406, 749)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(405, 27)
        Me.JalnorexLine55.TabIndex = 1148
        Me.JalnorexLine55.TabStop = False
        '
        'txtKbnAnbun
        '
        Me.txtKbnAnbun.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKbnAnbun.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKbnAnbun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKbnAnbun.Location = New System.Drawing.Point(682, 199)
        Me.txtKbnAnbun.Name = "txtKbnAnbun"
        Me.txtKbnAnbun.ReadOnly = True
        Me.txtKbnAnbun.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKbnAnbun.Size = New System.Drawing.Size(128, 21)
        Me.txtKbnAnbun.TabIndex = 0
        Me.txtKbnAnbun.TabStop = False
        Me.txtKbnAnbun.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKbnAnbun.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKeisanHoho
        '
        Me.lblKeisanHoho.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanHoho.Location = New System.Drawing.Point(8, 146)
        Me.lblKeisanHoho.Name = "lblKeisanHoho"
        Me.lblKeisanHoho.Size = New System.Drawing.Size(80, 14)
        Me.lblKeisanHoho.TabIndex = 1147
        Me.lblKeisanHoho.Text = "＜計算方法＞"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine53.Location = New System.Drawing.Point(647, 718)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine53.TabIndex = 1116
        Me.JalnorexLine53.TabStop = False
        '
        'txtForeignJunShiharaiChinshakuGaku
        '
        Me.txtForeignJunShiharaiChinshakuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtForeignJunShiharaiChinshakuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignJunShiharaiChinshakuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtForeignJunShiharaiChinshakuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignJunShiharaiChinshakuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignJunShiharaiChinshakuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignJunShiharaiChinshakuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtForeignJunShiharaiChinshakuGaku.Location = New System.Drawing.Point(283, 229)
        Me.txtForeignJunShiharaiChinshakuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignJunShiharaiChinshakuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignJunShiharaiChinshakuGaku.Name = "txtForeignJunShiharaiChinshakuGaku"
        Me.txtForeignJunShiharaiChinshakuGaku.ReadOnly = True
        Me.txtForeignJunShiharaiChinshakuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignJunShiharaiChinshakuGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtForeignJunShiharaiChinshakuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignJunShiharaiChinshakuGaku.TabIndex = 6
        Me.txtForeignJunShiharaiChinshakuGaku.Value = Nothing
        '
        'txtForeignJunShiharaiRishiGaku
        '
        Me.txtForeignJunShiharaiRishiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtForeignJunShiharaiRishiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignJunShiharaiRishiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtForeignJunShiharaiRishiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignJunShiharaiRishiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignJunShiharaiRishiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignJunShiharaiRishiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtForeignJunShiharaiRishiGaku.Location = New System.Drawing.Point(283, 199)
        Me.txtForeignJunShiharaiRishiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignJunShiharaiRishiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignJunShiharaiRishiGaku.Name = "txtForeignJunShiharaiRishiGaku"
        Me.txtForeignJunShiharaiRishiGaku.ReadOnly = True
        Me.txtForeignJunShiharaiRishiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignJunShiharaiRishiGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtForeignJunShiharaiRishiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignJunShiharaiRishiGaku.TabIndex = 5
        Me.txtForeignJunShiharaiRishiGaku.Value = Nothing
        '
        'txtForeignHoshuKyuyoGaku
        '
        Me.txtForeignHoshuKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtForeignHoshuKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignHoshuKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtForeignHoshuKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignHoshuKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignHoshuKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignHoshuKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtForeignHoshuKyuyoGaku.Location = New System.Drawing.Point(283, 169)
        Me.txtForeignHoshuKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignHoshuKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignHoshuKyuyoGaku.Name = "txtForeignHoshuKyuyoGaku"
        Me.txtForeignHoshuKyuyoGaku.ReadOnly = True
        Me.txtForeignHoshuKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignHoshuKyuyoGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtForeignHoshuKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignHoshuKyuyoGaku.TabIndex = 4
        Me.txtForeignHoshuKyuyoGaku.Value = Nothing
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine50.Location = New System.Drawing.Point(247, 718)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 60)
        Me.JalnorexLine50.TabIndex = 1113
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(4, 82)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(809, 1)
        Me.JalnorexLine5.TabIndex = 7
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(648, 321)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 240)
        Me.JalnorexLine29.TabIndex = 976
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(648, 164)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 120)
        Me.JalnorexLine4.TabIndex = 51
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(249, 164)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 120)
        Me.JalnorexLine8.TabIndex = 48
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(249, 22)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 90)
        Me.JalnorexLine10.TabIndex = 14
        Me.JalnorexLine10.TabStop = False
        '
        'lbl29Maru
        '
        Me.lbl29Maru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl29Maru.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lbl29Maru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl29Maru.Location = New System.Drawing.Point(651, 448)
        Me.lbl29Maru.Name = "lbl29Maru"
        Me.lbl29Maru.Size = New System.Drawing.Size(24, 18)
        Me.lbl29Maru.TabIndex = 1055
        Me.lbl29Maru.TabStop = False
        Me.lbl29Maru.Text = "○"
        Me.lbl29Maru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lbl27Maru
        '
        Me.lbl27Maru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl27Maru.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lbl27Maru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl27Maru.Location = New System.Drawing.Point(651, 388)
        Me.lbl27Maru.Name = "lbl27Maru"
        Me.lbl27Maru.Size = New System.Drawing.Size(24, 18)
        Me.lbl27Maru.TabIndex = 1056
        Me.lbl27Maru.TabStop = False
        Me.lbl27Maru.Text = "○"
        Me.lbl27Maru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lbl32Maru
        '
        Me.lbl32Maru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl32Maru.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lbl32Maru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl32Maru.Location = New System.Drawing.Point(651, 538)
        Me.lbl32Maru.Name = "lbl32Maru"
        Me.lbl32Maru.Size = New System.Drawing.Size(24, 18)
        Me.lbl32Maru.TabIndex = 1057
        Me.lbl32Maru.TabStop = False
        Me.lbl32Maru.Text = "○"
        Me.lbl32Maru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lbl31Maru
        '
        Me.lbl31Maru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl31Maru.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lbl31Maru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl31Maru.Location = New System.Drawing.Point(651, 508)
        Me.lbl31Maru.Name = "lbl31Maru"
        Me.lbl31Maru.Size = New System.Drawing.Size(24, 18)
        Me.lbl31Maru.TabIndex = 1051
        Me.lbl31Maru.TabStop = False
        Me.lbl31Maru.Text = "○"
        Me.lbl31Maru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lbl28Maru
        '
        Me.lbl28Maru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl28Maru.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!)
        Me.lbl28Maru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl28Maru.Location = New System.Drawing.Point(651, 418)
        Me.lbl28Maru.Name = "lbl28Maru"
        Me.lbl28Maru.Size = New System.Drawing.Size(24, 18)
        Me.lbl28Maru.TabIndex = 1050
        Me.lbl28Maru.TabStop = False
        Me.lbl28Maru.Text = "○"
        Me.lbl28Maru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(648, 22)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 60)
        Me.JalnorexLine13.TabIndex = 17
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(3, 748)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine49.TabIndex = 1111
        Me.JalnorexLine49.TabStop = False
        '
        'lblJunShiharaiRishiGakuMaru
        '
        Me.lblJunShiharaiRishiGakuMaru.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJunShiharaiRishiGakuMaru.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblJunShiharaiRishiGakuMaru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJunShiharaiRishiGakuMaru.Location = New System.Drawing.Point(227, 760)
        Me.lblJunShiharaiRishiGakuMaru.Name = "lblJunShiharaiRishiGakuMaru"
        Me.lblJunShiharaiRishiGakuMaru.Size = New System.Drawing.Size(24, 16)
        Me.lblJunShiharaiRishiGakuMaru.TabIndex = 1125
        Me.lblJunShiharaiRishiGakuMaru.TabStop = False
        Me.lblJunShiharaiRishiGakuMaru.Text = "○"
        Me.lblJunShiharaiRishiGakuMaru.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txtKazeiStandardKobutsuGaku
        '
        Me.txtKazeiStandardKobutsuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardKobutsuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKazeiStandardKobutsuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiStandardKobutsuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardKobutsuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardKobutsuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiStandardKobutsuGaku.Location = New System.Drawing.Point(682, 446)
        Me.txtKazeiStandardKobutsuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardKobutsuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardKobutsuGaku.Name = "txtKazeiStandardKobutsuGaku"
        Me.txtKazeiStandardKobutsuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiStandardKobutsuGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtKazeiStandardKobutsuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardKobutsuGaku.TabIndex = 22
        Me.txtKazeiStandardKobutsuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiStandardKobutsuGaku.Value = Nothing
        '
        'txtSeisanShunyuGaku
        '
        Me.txtSeisanShunyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeisanShunyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtSeisanShunyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSeisanShunyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSeisanShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSeisanShunyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSeisanShunyuGaku.Location = New System.Drawing.Point(682, 416)
        Me.txtSeisanShunyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSeisanShunyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSeisanShunyuGaku.Name = "txtSeisanShunyuGaku"
        Me.txtSeisanShunyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSeisanShunyuGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtSeisanShunyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSeisanShunyuGaku.TabIndex = 21
        Me.txtSeisanShunyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSeisanShunyuGaku.Value = Nothing
        '
        'txtSanteiJunShiharaiChinshakuGaku
        '
        Me.txtSanteiJunShiharaiChinshakuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSanteiJunShiharaiChinshakuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtSanteiJunShiharaiChinshakuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSanteiJunShiharaiChinshakuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSanteiJunShiharaiChinshakuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSanteiJunShiharaiChinshakuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSanteiJunShiharaiChinshakuGaku.Location = New System.Drawing.Point(682, 386)
        Me.txtSanteiJunShiharaiChinshakuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSanteiJunShiharaiChinshakuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSanteiJunShiharaiChinshakuGaku.Name = "txtSanteiJunShiharaiChinshakuGaku"
        Me.txtSanteiJunShiharaiChinshakuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSanteiJunShiharaiChinshakuGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtSanteiJunShiharaiChinshakuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSanteiJunShiharaiChinshakuGaku.TabIndex = 20
        Me.txtSanteiJunShiharaiChinshakuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSanteiJunShiharaiChinshakuGaku.Value = Nothing
        '
        'txtSanteiJunShiharaiRishiGaku
        '
        Me.txtSanteiJunShiharaiRishiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSanteiJunShiharaiRishiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtSanteiJunShiharaiRishiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSanteiJunShiharaiRishiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSanteiJunShiharaiRishiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSanteiJunShiharaiRishiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSanteiJunShiharaiRishiGaku.Location = New System.Drawing.Point(682, 356)
        Me.txtSanteiJunShiharaiRishiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSanteiJunShiharaiRishiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSanteiJunShiharaiRishiGaku.Name = "txtSanteiJunShiharaiRishiGaku"
        Me.txtSanteiJunShiharaiRishiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSanteiJunShiharaiRishiGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtSanteiJunShiharaiRishiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSanteiJunShiharaiRishiGaku.TabIndex = 19
        Me.txtSanteiJunShiharaiRishiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSanteiJunShiharaiRishiGaku.Value = Nothing
        '
        'txtSanteiHoshuKyuyoGaku
        '
        Me.txtSanteiHoshuKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSanteiHoshuKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtSanteiHoshuKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSanteiHoshuKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSanteiHoshuKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSanteiHoshuKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSanteiHoshuKyuyoGaku.Location = New System.Drawing.Point(682, 326)
        Me.txtSanteiHoshuKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSanteiHoshuKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSanteiHoshuKyuyoGaku.Name = "txtSanteiHoshuKyuyoGaku"
        Me.txtSanteiHoshuKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSanteiHoshuKyuyoGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtSanteiHoshuKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSanteiHoshuKyuyoGaku.TabIndex = 18
        Me.txtSanteiHoshuKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSanteiHoshuKyuyoGaku.Value = Nothing
        '
        'txtHikazeiNogyoJunShiharaiChinshakuGaku
        '
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.Location = New System.Drawing.Point(282, 566)
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.Name = "txtHikazeiNogyoJunShiharaiChinshakuGaku"
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.TabIndex = 17
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.Value = Nothing
        '
        'txtHikazeiNogyoJunShiharaiRishiGaku
        '
        Me.txtHikazeiNogyoJunShiharaiRishiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiNogyoJunShiharaiRishiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
    End Sub

End Class
