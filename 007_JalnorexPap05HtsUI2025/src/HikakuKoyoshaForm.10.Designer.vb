Partial Public Class frmHtsB06x24f1
    Inherits frmHtsTreePageBase

    '初期設定
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim JalnorexLabelStyleText61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabelStyleText77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pnlTop2
        '
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuNo)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine28)
        Me.pnlTop2.Controls.Add(Me.linTop2Right)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine30)
        Me.pnlTop2.Controls.Add(Me.linTop2Top)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine7)
        Me.pnlTop2.Controls.Add(Me.txtHikakuKoyoshaJigyoNendoTo)
        Me.pnlTop2.Controls.Add(Me.txtHikakuKoyoshaJigyoNendoFrom)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine56)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine8)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine12)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine14)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine68)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine25)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine26)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine27)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine37)
        Me.pnlTop2.Controls.Add(Me.JalnorexLine39)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaShiharaiGakuNo)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaKoyoJoseiGakuNo)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaCalcKyuyoGakuYen)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaCalcKyuyoGakuNo)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaCalcChoseiKyuyoGakuNo)
        Me.pnlTop2.Controls.Add(Me.lblTitleTop2)
        Me.pnlTop2.Controls.Add(Me.lblHikakuKoyoshaZenJigyoTsukiNo)
        Me.pnlTop2.Location = New System.Drawing.Point(1, 171)
        Me.pnlTop2.Name = "pnlTop2"
        Me.pnlTop2.Size = New System.Drawing.Size(820, 313)
        Me.pnlTop2.TabIndex = 1
        '
        'linTop2Left
        '
        Me.linTop2Left.Dock = System.Windows.Forms.DockStyle.Left
        Me.linTop2Left.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineV
        Me.linTop2Left.LineWidth = 2
        Me.linTop2Left.Location = New System.Drawing.Point(0, 0)
        Me.linTop2Left.Name = "linTop2Left"
        Me.linTop2Left.Size = New System.Drawing.Size(2, 312)
        Me.linTop2Left.TabIndex = 2365
        Me.linTop2Left.TabStop = False
        '
        'lblHikakuKoyoshaCalcKyuyoGaku1
        '
        JalnorexLabelStyleText61.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaCalcKyuyoGaku1.Appearance = JalnorexLabelStyleText61
        Me.lblHikakuKoyoshaCalcKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaCalcKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaCalcKyuyoGaku1.JustifyFull = True
        Me.lblHikakuKoyoshaCalcKyuyoGaku1.Location = New System.Drawing.Point(28, 183)
        Me.lblHikakuKoyoshaCalcKyuyoGaku1.Name = "lblHikakuKoyoshaCalcKyuyoGaku1"
        Me.lblHikakuKoyoshaCalcKyuyoGaku1.Size = New System.Drawing.Size(564, 20)
        Me.lblHikakuKoyoshaCalcKyuyoGaku1.TabIndex = 2364
        Me.lblHikakuKoyoshaCalcKyuyoGaku1.Text = "比較雇用者給与等支給額"
        '
        'lblHikakuKoyoshaCalcChoseiKyuyoGaku1
        '
        JalnorexLabelStyleText62.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku1.Appearance = JalnorexLabelStyleText62
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku1.JustifyFull = True
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku1.Location = New System.Drawing.Point(28, 250)
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku1.Name = "lblHikakuKoyoshaCalcChoseiKyuyoGaku1"
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku1.Size = New System.Drawing.Size(564, 20)
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku1.TabIndex = 2363
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku1.Text = "調整比較雇用者給与等支給額"
        '
        'lblHikakuKoyoshaCalcChoseiKyuyoGaku2
        '
        JalnorexLabelStyleText63.TextHAlignAsString = "Center"
        JalnorexLabelStyleText63.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku2.Appearance = JalnorexLabelStyleText63
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku2.Location = New System.Drawing.Point(191, 270)
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku2.Name = "lblHikakuKoyoshaCalcChoseiKyuyoGaku2"
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku2.Size = New System.Drawing.Size(238, 20)
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku2.TabIndex = 2362
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku2.Text = "((7)－(8))×(10)"
        '
        'lblHikakuKoyoshaCalcKyuyoGaku2
        '
        JalnorexLabelStyleText64.TextHAlignAsString = "Center"
        JalnorexLabelStyleText64.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaCalcKyuyoGaku2.Appearance = JalnorexLabelStyleText64
        Me.lblHikakuKoyoshaCalcKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaCalcKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaCalcKyuyoGaku2.Location = New System.Drawing.Point(191, 203)
        Me.lblHikakuKoyoshaCalcKyuyoGaku2.Name = "lblHikakuKoyoshaCalcKyuyoGaku2"
        Me.lblHikakuKoyoshaCalcKyuyoGaku2.Size = New System.Drawing.Size(238, 20)
        Me.lblHikakuKoyoshaCalcKyuyoGaku2.TabIndex = 2361
        Me.lblHikakuKoyoshaCalcKyuyoGaku2.Text = "((7)－(8)＋(9))×(10)"
        '
        'lblHikakuKoyoshaCalcChoseiKyuyoGaku3
        '
        JalnorexLabelStyleText65.TextHAlignAsString = "Center"
        JalnorexLabelStyleText65.TextVAlignAsString = "Top"
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku3.Appearance = JalnorexLabelStyleText65
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku3.Location = New System.Drawing.Point(232, 290)
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku3.Name = "lblHikakuKoyoshaCalcChoseiKyuyoGaku3"
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku3.Size = New System.Drawing.Size(157, 18)
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku3.TabIndex = 2360
        Me.lblHikakuKoyoshaCalcChoseiKyuyoGaku3.Text = "(マイナスの場合は０)"
        '
        'lblHikakuKoyoshaCalcKyuyoGaku3
        '
        JalnorexLabelStyleText66.TextHAlignAsString = "Center"
        JalnorexLabelStyleText66.TextVAlignAsString = "Top"
        Me.lblHikakuKoyoshaCalcKyuyoGaku3.Appearance = JalnorexLabelStyleText66
        Me.lblHikakuKoyoshaCalcKyuyoGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaCalcKyuyoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaCalcKyuyoGaku3.Location = New System.Drawing.Point(232, 223)
        Me.lblHikakuKoyoshaCalcKyuyoGaku3.Name = "lblHikakuKoyoshaCalcKyuyoGaku3"
        Me.lblHikakuKoyoshaCalcKyuyoGaku3.Size = New System.Drawing.Size(157, 18)
        Me.lblHikakuKoyoshaCalcKyuyoGaku3.TabIndex = 2359
        Me.lblHikakuKoyoshaCalcKyuyoGaku3.Text = "(マイナスの場合は０)"
        '
        'txtHikakuKoyoshaCalcKyuyoGaku
        '
        Me.txtHikakuKoyoshaCalcKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHikakuKoyoshaCalcKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaCalcKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtHikakuKoyoshaCalcKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaCalcKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaCalcKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaCalcKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaCalcKyuyoGaku.Location = New System.Drawing.Point(667, 202)
        Me.txtHikakuKoyoshaCalcKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKoyoshaCalcKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKoyoshaCalcKyuyoGaku.Name = "txtHikakuKoyoshaCalcKyuyoGaku"
        Me.txtHikakuKoyoshaCalcKyuyoGaku.ReadOnly = True
        Me.txtHikakuKoyoshaCalcKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtHikakuKoyoshaCalcKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKoyoshaCalcKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaCalcKyuyoGaku.TabIndex = 15
        Me.txtHikakuKoyoshaCalcKyuyoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtHikakuKoyoshaCalcKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKoyoshaCalcKyuyoGaku.Value = Nothing
        '
        'txtHikakuKoyoshaCalcChoseiKyuyoGaku
        '
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.Location = New System.Drawing.Point(667, 269)
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.Name = "txtHikakuKoyoshaCalcChoseiKyuyoGaku"
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.ReadOnly = True
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.TabIndex = 16
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKoyoshaCalcChoseiKyuyoGaku.Value = Nothing
        '
        'lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuYen
        '
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        JalnorexLabelStyleText67.TextHAlignAsString = "Center"
        JalnorexLabelStyleText67.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuYen.Appearance = JalnorexLabelStyleText67
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuYen.AutoSize = True
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuYen.Location = New System.Drawing.Point(306, 118)
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuYen.Name = "lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuYen"
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuYen.TabIndex = 2356
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGakuYen.Text = "円"
        '
        'lblHikakuKoyoshaShiharaiGakuYen
        '
        Me.lblHikakuKoyoshaShiharaiGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        JalnorexLabelStyleText68.TextHAlignAsString = "Center"
        JalnorexLabelStyleText68.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaShiharaiGakuYen.Appearance = JalnorexLabelStyleText68
        Me.lblHikakuKoyoshaShiharaiGakuYen.AutoSize = True
        Me.lblHikakuKoyoshaShiharaiGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaShiharaiGakuYen.Location = New System.Drawing.Point(470, 118)
        Me.lblHikakuKoyoshaShiharaiGakuYen.Name = "lblHikakuKoyoshaShiharaiGakuYen"
        Me.lblHikakuKoyoshaShiharaiGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblHikakuKoyoshaShiharaiGakuYen.TabIndex = 2355
        Me.lblHikakuKoyoshaShiharaiGakuYen.Text = "円"
        '
        'lblHikakuKoyoshaKoyoJoseiGakuYen
        '
        Me.lblHikakuKoyoshaKoyoJoseiGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        JalnorexLabelStyleText69.TextHAlignAsString = "Center"
        JalnorexLabelStyleText69.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaKoyoJoseiGakuYen.Appearance = JalnorexLabelStyleText69
        Me.lblHikakuKoyoshaKoyoJoseiGakuYen.AutoSize = True
        Me.lblHikakuKoyoshaKoyoJoseiGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaKoyoJoseiGakuYen.Location = New System.Drawing.Point(634, 118)
        Me.lblHikakuKoyoshaKoyoJoseiGakuYen.Name = "lblHikakuKoyoshaKoyoJoseiGakuYen"
        Me.lblHikakuKoyoshaKoyoJoseiGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblHikakuKoyoshaKoyoJoseiGakuYen.TabIndex = 2354
        Me.lblHikakuKoyoshaKoyoJoseiGakuYen.Text = "円"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineH
        Me.JalnorexLine1.Location = New System.Drawing.Point(663, 60)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine1.TabIndex = 2353
        Me.JalnorexLine1.TabStop = False
        '
        'lblHikakuKoyoshaZenJigyoTsuki2
        '
        JalnorexLabelStyleText70.TextHAlignAsString = "Center"
        JalnorexLabelStyleText70.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaZenJigyoTsuki2.Appearance = JalnorexLabelStyleText70
        Me.lblHikakuKoyoshaZenJigyoTsuki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaZenJigyoTsuki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaZenJigyoTsuki2.Location = New System.Drawing.Point(660, 62)
        Me.lblHikakuKoyoshaZenJigyoTsuki2.Name = "lblHikakuKoyoshaZenJigyoTsuki2"
        Me.lblHikakuKoyoshaZenJigyoTsuki2.Size = New System.Drawing.Size(157, 20)
        Me.lblHikakuKoyoshaZenJigyoTsuki2.TabIndex = 2351
        Me.lblHikakuKoyoshaZenJigyoTsuki2.Text = "(6)の前事業年度の月数"
        '
        'lblHikakuKoyoshaZenJigyoTsuki1
        '
        JalnorexLabelStyleText71.TextHAlignAsString = "Center"
        JalnorexLabelStyleText71.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaZenJigyoTsuki1.Appearance = JalnorexLabelStyleText71
        Me.lblHikakuKoyoshaZenJigyoTsuki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaZenJigyoTsuki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaZenJigyoTsuki1.Location = New System.Drawing.Point(666, 42)
        Me.lblHikakuKoyoshaZenJigyoTsuki1.Name = "lblHikakuKoyoshaZenJigyoTsuki1"
        Me.lblHikakuKoyoshaZenJigyoTsuki1.Size = New System.Drawing.Size(145, 20)
        Me.lblHikakuKoyoshaZenJigyoTsuki1.TabIndex = 2350
        Me.lblHikakuKoyoshaZenJigyoTsuki1.Text = "適用年度の月数"
        '
        'lblHikakuKoyoshaKoyoJoseiGaku
        '
        JalnorexLabelStyleText72.TextHAlignAsString = "Center"
        JalnorexLabelStyleText72.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaKoyoJoseiGaku.Appearance = JalnorexLabelStyleText72
        Me.lblHikakuKoyoshaKoyoJoseiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKoyoJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaKoyoJoseiGaku.JustifyFull = True
        Me.lblHikakuKoyoshaKoyoJoseiGaku.Location = New System.Drawing.Point(494, 52)
        Me.lblHikakuKoyoshaKoyoJoseiGaku.Name = "lblHikakuKoyoshaKoyoJoseiGaku"
        Me.lblHikakuKoyoshaKoyoJoseiGaku.Size = New System.Drawing.Size(160, 18)
        Me.lblHikakuKoyoshaKoyoJoseiGaku.TabIndex = 2349
        Me.lblHikakuKoyoshaKoyoJoseiGaku.Text = "(8)のうち雇用安定助成金額"
        '
        'lblHikakuKoyoshaShiharaiGaku1
        '
        JalnorexLabelStyleText73.TextHAlignAsString = "Center"
        JalnorexLabelStyleText73.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaShiharaiGaku1.Appearance = JalnorexLabelStyleText73
        Me.lblHikakuKoyoshaShiharaiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaShiharaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaShiharaiGaku1.JustifyFull = True
        Me.lblHikakuKoyoshaShiharaiGaku1.Location = New System.Drawing.Point(332, 42)
        Me.lblHikakuKoyoshaShiharaiGaku1.Name = "lblHikakuKoyoshaShiharaiGaku1"
        Me.lblHikakuKoyoshaShiharaiGaku1.Size = New System.Drawing.Size(157, 18)
        Me.lblHikakuKoyoshaShiharaiGaku1.TabIndex = 2348
        Me.lblHikakuKoyoshaShiharaiGaku1.Text = "(7)の給与等に充てるため"
        '
        'lblHikakuKoyoshaShiharaiGaku2
        '
        JalnorexLabelStyleText74.TextHAlignAsString = "Center"
        JalnorexLabelStyleText74.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaShiharaiGaku2.Appearance = JalnorexLabelStyleText74
        Me.lblHikakuKoyoshaShiharaiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaShiharaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaShiharaiGaku2.JustifyFull = True
        Me.lblHikakuKoyoshaShiharaiGaku2.Location = New System.Drawing.Point(332, 62)
        Me.lblHikakuKoyoshaShiharaiGaku2.Name = "lblHikakuKoyoshaShiharaiGaku2"
        Me.lblHikakuKoyoshaShiharaiGaku2.Size = New System.Drawing.Size(157, 18)
        Me.lblHikakuKoyoshaShiharaiGaku2.TabIndex = 2347
        Me.lblHikakuKoyoshaShiharaiGaku2.Text = "他の者から支払を受ける金額"
        '
        'lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku1
        '
        JalnorexLabelStyleText75.TextHAlignAsString = "Center"
        JalnorexLabelStyleText75.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku1.Appearance = JalnorexLabelStyleText75
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku1.JustifyFull = True
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku1.Location = New System.Drawing.Point(168, 42)
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku1.Name = "lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku1"
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku1.Size = New System.Drawing.Size(157, 18)
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku1.TabIndex = 2346
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku1.Text = "国内雇用者に対する給与等"
        '
        'lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku2
        '
        JalnorexLabelStyleText76.TextHAlignAsString = "Left"
        JalnorexLabelStyleText76.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku2.Appearance = JalnorexLabelStyleText76
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku2.JustifyFull = True
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku2.Location = New System.Drawing.Point(168, 62)
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku2.Name = "lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku2"
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku2.Size = New System.Drawing.Size(57, 18)
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku2.TabIndex = 2345
        Me.lblHikakuKoyoshaKokunaiKyuyoShiharaiGaku2.Text = "の支給額"
        '
        'lblHikakuKoyoshaJigyoNendo1
        '
        JalnorexLabelStyleText77.TextHAlignAsString = "Center"
        JalnorexLabelStyleText77.TextVAlignAsString = "Middle"
        Me.lblHikakuKoyoshaJigyoNendo1.Appearance = JalnorexLabelStyleText77
        Me.lblHikakuKoyoshaJigyoNendo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuKoyoshaJigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuKoyoshaJigyoNendo1.JustifyFull = True
        Me.lblHikakuKoyoshaJigyoNendo1.Location = New System.Drawing.Point(32, 52)
        Me.lblHikakuKoyoshaJigyoNendo1.Name = "lblHikakuKoyoshaJigyoNendo1"
        Me.lblHikakuKoyoshaJigyoNendo1.Size = New System.Drawing.Size(101, 18)
        Me.lblHikakuKoyoshaJigyoNendo1.TabIndex = 2343
        Me.lblHikakuKoyoshaJigyoNendo1.Text = "前事業年度"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineH
        Me.JalnorexLine5.Location = New System.Drawing.Point(721, 147)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine5.TabIndex = 2342
        Me.JalnorexLine5.TabStop = False
        '
        'txtHikakuKoyoshaZenJigyoTsukiBunshi
        '
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.Location = New System.Drawing.Point(727, 125)
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.Name = "txtHikakuKoyoshaZenJigyoTsukiBunshi"
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.ReadOnly = True
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.Size = New System.Drawing.Size(23, 18)
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.TabIndex = 13
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.TabStop = False
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKoyoshaZenJigyoTsukiBunshi.Value = Nothing
        '
        'txtHikakuKoyoshaZenJigyoTsukiBunbo
        '
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.Location = New System.Drawing.Point(727, 151)
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.Name = "txtHikakuKoyoshaZenJigyoTsukiBunbo"
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.Size = New System.Drawing.Size(23, 18)
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.TabIndex = 14
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKoyoshaZenJigyoTsukiBunbo.Value = Nothing
        '
        'txtHikakuKoyoshaKoyoJoseiGaku
        '
        Me.txtHikakuKoyoshaKoyoJoseiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaKoyoJoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtHikakuKoyoshaKoyoJoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaKoyoJoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaKoyoJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaKoyoJoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaKoyoJoseiGaku.Location = New System.Drawing.Point(508, 152)
        Me.txtHikakuKoyoshaKoyoJoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKoyoshaKoyoJoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKoyoshaKoyoJoseiGaku.Name = "txtHikakuKoyoshaKoyoJoseiGaku"
        Me.txtHikakuKoyoshaKoyoJoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtHikakuKoyoshaKoyoJoseiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikakuKoyoshaKoyoJoseiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaKoyoJoseiGaku.TabIndex = 12
        Me.txtHikakuKoyoshaKoyoJoseiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtHikakuKoyoshaKoyoJoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuKoyoshaKoyoJoseiGaku.Value = Nothing
        '
        'txtHikakuKoyoshaKoyoJoseiGakuSoto
        '
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.Location = New System.Drawing.Point(508, 125)
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuKoyoshaKoyoJoseiGakuSoto.Name = "txtHikakuKoyoshaKoyoJoseiGakuSoto"
    End Sub

End Class
